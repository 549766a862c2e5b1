' Stand-in for the COM library ADODB, which does not exist off Windows. It holds only the
' members that RealColorDBFunc calls on ADODB.Connection, and hands the real work to
' MySqlConnector, so the connection string is a MySqlConnector one
' (Server=...;Port=...;Database=...;User ID=...;Password=...).
Imports MySqlConnector

Public Class Connection
    Private conn As MySqlConnection

    ''' <summary>Like ADODB, opening a connection that is already open is an error.</summary>
    Public Sub Open(ByVal ConnectionString As String)
        If conn IsNot Nothing Then
            Throw New InvalidOperationException("The connection is already open.")
        End If
        Dim c As New MySqlConnection(ConnectionString)
        c.Open()
        conn = c
    End Sub

    Public Sub Execute(ByVal CommandText As String)
        ' On a closed connection conn is Nothing, and MySqlCommand throws as ADODB does.
        Using cmd As New MySqlCommand(CommandText, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Close()
        If conn Is Nothing Then
            Throw New InvalidOperationException("The connection is already closed.")
        End If
        conn.Dispose()
        conn = Nothing
    End Sub
End Class
