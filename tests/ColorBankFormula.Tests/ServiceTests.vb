Imports System.ComponentModel
Imports System.Reflection
Imports System.Web.Services.Protocols
Imports ColorBankFormula.QUASAZO_WebMethod
Imports Xunit

''' <summary>Runs the web-service stand-in at the library's default address for the tests below.</summary>
Public Class StandInFixture
    Implements IDisposable

    Private ReadOnly listener As Net.HttpListener = QUASAZO_SERVICE_StandIn.StandIn.Start("http://localhost:8089/QUASAZO_SERVICE.asmx", Db.ConnectionString)

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub
End Class

Public Class ServiceTests
    Implements IClassFixture(Of StandInFixture)

    ''' <summary>The echoed operations: every SOAP method but the two that run SQL.</summary>
    Private Shared ReadOnly Operations As MethodInfo() = GetType(QUASAZO_SERVICE).GetMethods().Where(
        Function(m) m.IsDefined(GetType(SoapDocumentMethodAttribute), False) AndAlso Not m.Name.StartsWith("queryExce")).ToArray()

    ''' <summary>A distinct value for each parameter of op, in its declared type.</summary>
    Private Shared Function Arguments(ByVal op As MethodInfo) As Object()
        ' Integers become 100+i, string arrays become {operation, parameter}, and strings become
        ' "operation.parameter". For example, an Integer second parameter gets 101. Because the
        ' values are distinct, a value sent under the wrong name fails the echo check.
        Return op.GetParameters().Select(
            Function(p, i) As Object
                If p.ParameterType Is GetType(Integer) Then Return 100 + i
                If p.ParameterType Is GetType(String()) Then Return New String() {op.Name, p.Name}
                Return op.Name & "." & p.Name
            End Function).ToArray()
    End Function

    Private Shared Sub AssertEcho(ByVal op As MethodInfo, ByVal args() As Object, ByVal result As Object)
        Assert.IsType(op.ReturnType, result)
        Dim parameters = op.GetParameters()
        If op.ReturnType Is GetType(Integer) Then
            Assert.Equal(parameters.Length, CInt(result))
            Return
        End If
        Dim table = If(TypeOf result Is DataSet, CType(result, DataSet).Tables(0), CType(result, DataTable))
        Dim srcTable = Array.FindIndex(parameters, Function(p) p.Name = "srcTable")
        Assert.Equal(If(srcTable >= 0, CStr(args(srcTable)), op.Name), table.TableName)
        Assert.Equal(op.Name, table.Rows(0)("operation"))
        For i = 0 To parameters.Length - 1
            Dim sent = If(TypeOf args(i) Is String(), String.Join(",", CType(args(i), String())), CStr(args(i)))
            Assert.Equal(sent, table.Rows(0)(parameters(i).Name))
        Next
    End Sub

    <Fact>
    Public Sub EveryOperationSendsEachValueUnderItsParameterName()
        Dim client As New QUASAZO_SERVICE()
        ' The count of 70 fails if a SOAP method is added or removed without the test noticing.
        Assert.Equal(70, Operations.Length)
        For Each op In Operations
            Dim args = Arguments(op)
            AssertEcho(op, args, op.Invoke(client, args))
        Next
    End Sub

    ''' <summary>Catches one Completed event; its parameter type fits every operation's handler.</summary>
    Private Class Completion
        ''' <summary>
        ''' Because OnCompleted takes the base AsyncCompletedEventArgs, CreateDelegate can bind it
        ''' to each operation's Completed event type through parameter contravariance.
        ''' </summary>
        Public Args As AsyncCompletedEventArgs
        Public ReadOnly Done As New Threading.ManualResetEventSlim()

        Public Sub OnCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
            Args = e
            Done.Set()
        End Sub
    End Class

    <Fact>
    Public Sub EveryAsyncOperationRaisesItsOwnCompletedEventWithResultAndUserState()
        Dim client As New QUASAZO_SERVICE()
        For Each op In Operations
            Dim args = Arguments(op)
            Dim completion As New Completion()
            Dim completed = GetType(QUASAZO_SERVICE).GetEvent(op.Name & "Completed")
            completed.AddEventHandler(client, [Delegate].CreateDelegate(completed.EventHandlerType, completion, GetType(Completion).GetMethod("OnCompleted")))
            Dim state As New Object()
            ' Single picks the overload with one extra parameter, which is the userState one. It
            ' throws if there is no such overload or more than one.
            Dim async = GetType(QUASAZO_SERVICE).GetMethods().Single(Function(m) m.Name = op.Name & "Async" AndAlso m.GetParameters().Length = args.Length + 1)
            async.Invoke(client, args.Concat({state}).ToArray())
            ' Passing op.Name as the message names the operation that timed out.
            Assert.True(completion.Done.Wait(10000), op.Name)
            Assert.Equal(op.Name & "CompletedEventArgs", completion.Args.GetType().Name)
            ' Assert.Same requires the identical state object, not an equal copy.
            Assert.Same(state, completion.Args.UserState)
            ' Each event args class has its own typed Result property, so it is read by
            ' reflection.
            AssertEcho(op, args, completion.Args.GetType().GetProperty("Result").GetValue(completion.Args))
        Next
    End Sub

    <Fact>
    Public Sub ServerErrorArrivesAsErrorAndResultThrows()
        Dim client As New QUASAZO_SERVICE()
        Dim got As queryExceCompletedEventArgs = Nothing
        Dim done As New Threading.ManualResetEventSlim()
        AddHandler client.queryExceCompleted, Sub(sender, e)
                                                   got = e
                                                   done.Set()
                                               End Sub
        client.queryExceAsync("t", "select * from no_such_table", "state")
        Assert.True(done.Wait(10000))
        Assert.IsType(Of SoapException)(got.Error)
        Assert.Equal("state", got.UserState)
        ' When Error is set, reading Result throws a TargetInvocationException that wraps it.
        Assert.Throws(Of TargetInvocationException)(Function() got.Result)
    End Sub

    <Fact>
    Public Sub QueryExceRowWritesAndQueryExceReadsMariaDb()
        Dim client As New QUASAZO_SERVICE()
        Dim code = Db.Unique("svc-")
        Assert.Equal(1, client.queryExceRow("insert into SOLRELIO_AUTO_REALCOLOR_FI_TBL values('" & code & "', 'P', 'G', 1, 2.5, 'cb', now())"))
        ' The first argument becomes the name of the table in the returned DataSet.
        Dim table = client.queryExce("fi", "select code, fi from SOLRELIO_AUTO_REALCOLOR_FI_TBL where code='" & code & "'").Tables(0)
        Assert.Equal("fi", table.TableName)
        Assert.Equal(code, table.Rows(0)("code"))
        Assert.Equal(2.5, CDbl(table.Rows(0)("fi")))
    End Sub

    <Fact>
    Public Sub RdataTempInsertStoresRowUnderIdTextAndMacAddress()
        ' A unique IDTEXT makes exactly one row match. The setting is global, which is one reason
        ' the tests run one at a time.
        QUASAZO_WebMethod.My.MySettings.Default.IDTEXT = Db.Unique("id-")
        Dim rdata = RealColorDBFuncTests.Reflectances(0)
        RealColorDBFunc.RdataTempInsert(rdata)
        Dim rows = Db.Query("select * from SOLRELIO_AUTO_REALCOLOR_RDATA_TEMP_TBL where userid=@p0", QUASAZO_WebMethod.My.MySettings.Default.IDTEXT).Rows
        Assert.Equal(1, rows.Count)
        ' The stored r_mac must equal what getMacAddress returns on this machine.
        Assert.Equal(RealColorDBFunc.getMacAddress(), rows(0)("r_mac"))
        RealColorDBFuncTests.AssertReflectances(rows(0), rdata)
    End Sub
End Class
