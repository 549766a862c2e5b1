' Stand-in for the QUASAZO_SERVICE web service, which can't be had here. It answers the client's
' document/literal wrapped SOAP requests (namespace http://tempuri.org/) over HttpListener:
' queryExce and queryExceRow run their SQL on MariaDB; every other operation echoes what it
' received in the type that the client's method of that name returns.
' Arguments: [url] [MariaDB connection string]; without them, the library's URL setting and the
' environment variable COLORBANK_DB.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Xml
Imports System.Xml.Serialization
Imports ColorBankFormula.QUASAZO_WebMethod
Imports MySqlConnector

Public Module StandIn
    Private Const Soap As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const Tempuri As String = "http://tempuri.org/"
    Private connectionString As String

    Public Sub Main(ByVal args() As String)
        Dim url = If(args.Length > 0, args(0), ColorBankFormula.QUASAZO_WebMethod.My.MySettings.Default.ColorBankFormula_QUASAZO_WebMethod_QUASAZO_SERVICE)
        Start(url, If(args.Length > 1, args(1), Environment.GetEnvironmentVariable("COLORBANK_DB")))
        Console.WriteLine("QUASAZO_SERVICE stand-in listening at " & url)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Listens at url on a background thread, one request at a time.</summary>
    Public Function Start(ByVal url As String, ByVal dbConnectionString As String) As HttpListener
        connectionString = dbConnectionString
        Dim listener As New HttpListener()
        listener.Prefixes.Add(url.Substring(0, url.LastIndexOf("/"c) + 1))
        listener.Start()
        Dim worker As New Threading.Thread(
            Sub()
                While listener.IsListening
                    Dim context As HttpListenerContext
                    Try
                        context = listener.GetContext()
                    Catch ex As HttpListenerException
                        Exit While
                    End Try
                    Answer(context)
                End While
            End Sub)
        worker.IsBackground = True
        worker.Start()
        Return listener
    End Function

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As New XmlDocument()
        request.Load(context.Request.InputStream)
        Dim call_ = CType(request.GetElementsByTagName("Body", Soap)(0), XmlElement).FirstChild
        Dim operation = call_.LocalName
        Dim reply As New MemoryStream()
        Dim status = 200
        Using w = XmlWriter.Create(reply, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", Soap)
            w.WriteStartElement("Body", Soap)
            Try
                Dim method = GetType(QUASAZO_SERVICE).GetMethod(operation)
                Dim values = method.GetParameters().Select(Function(p) Received(call_, p.Name)).ToArray()
                Dim result = Run(operation, method, values)
                w.WriteStartElement(operation & "Response", Tempuri)
                Dim root As New XmlRootAttribute(operation & "Result") With {.Namespace = Tempuri}
                Dim serializer As New XmlSerializer(method.ReturnType, root)
                serializer.Serialize(w, result)
                w.WriteEndElement()
            Catch ex As Exception
                status = 500
                w.WriteStartElement("Fault", Soap)
                w.WriteElementString("faultcode", "soap:Server")
                w.WriteElementString("faultstring", ex.Message)
                ' A fault of the body carries a detail element; without one it reads as a header fault.
                w.WriteElementString("detail", "")
                w.WriteEndElement()
            End Try
        End Using
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(reply.ToArray(), 0, CInt(reply.Length))
        context.Response.Close()
    End Sub

    ''' <summary>The text of a parameter's element; a string array's items joined with commas.</summary>
    Private Function Received(ByVal call_ As XmlNode, ByVal name As String) As String
        For Each node As XmlNode In call_.ChildNodes
            If node.LocalName = name Then
                Dim items = node.ChildNodes.OfType(Of XmlElement)().Select(Function(e) e.InnerText).ToArray()
                Return If(items.Length > 0, String.Join(",", items), node.InnerText)
            End If
        Next
        Return Nothing
    End Function

    Private Function Run(ByVal operation As String, ByVal method As MethodInfo, ByVal values() As String) As Object
        If operation = "queryExce" OrElse operation = "queryExceRow" Then
            Using conn As New MySqlConnection(connectionString)
                conn.Open()
                Dim command As New MySqlCommand(values.Last(), conn)
                If operation = "queryExceRow" Then Return command.ExecuteNonQuery()
                Dim data As New DataSet()
                Call New MySqlDataAdapter(command).Fill(data, values(0))
                Return data
            End Using
        End If
        Dim parameters = method.GetParameters()
        If method.ReturnType Is GetType(Integer) Then Return parameters.Length
        ' Mono can't read back a table without columns, so the first column names the operation.
        Dim srcTable = Array.FindIndex(parameters, Function(p) p.Name = "srcTable")
        Dim table As New DataTable(If(srcTable >= 0, values(srcTable), operation))
        table.Columns.Add("operation")
        For Each p In parameters
            table.Columns.Add(p.Name)
        Next
        table.Rows.Add(New Object() {operation}.Concat(values).ToArray())
        If method.ReturnType Is GetType(DataTable) Then Return table
        Dim echo As New DataSet()
        echo.Tables.Add(table)
        Return echo
    End Function
End Module
