Imports MySqlConnector
Imports Xunit

' Module state (the shared ADODB connection, Module1, the settings) is global, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The database that db/start.sh creates, read back with parameterised SQL.</summary>
Module Db
    Public Const ConnectionString As String = "Server=127.0.0.1;Port=3306;Database=colorbank;User ID=colorbank;Password=colorbank"

    ''' <summary>Runs sql with its values bound to @p0, @p1, ... and returns the rows.</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using conn As New MySqlConnection(ConnectionString)
            conn.Open()
            Using cmd As New MySqlCommand(sql, conn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim table As New DataTable()
                Using reader = cmd.ExecuteReader()
                    table.Load(reader)
                End Using
                Return table
            End Using
        End Using
    End Function

    ''' <summary>A value no earlier run has used, so rows left by other runs never match.</summary>
    Public Function Unique(ByVal prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function
End Module
