''' <summary>
''' Reads or changes the program's database on a connection of the tests' own (oDB is left as the jobs leave it),
''' of the program's OleDb types (late bound: System.Data has the same names); ? is bound by position.
''' </summary>
Friend Module Db
    ''' <summary>The rows that a SELECT gives (another statement runs and gives none).</summary>
    Function Rows(sql As String, ParamArray values As Object()) As DataRowCollection
        Dim connection As Object = Activator.CreateInstance(oDB.GetType())
        connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data source=" & dirr & "\abcd1.mdb"
        Dim command As Object = connection.CreateCommand()
        command.CommandText = sql
        For Each v In values
            command.Parameters.AddWithValue("?", v)
        Next
        Dim adapter As Object = Activator.CreateInstance(oDB.GetType().Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"))
        adapter.SelectCommand = command
        Dim data As New DataSet()
        adapter.Fill(data)              ' opens the closed connection for the statement and closes it again
        Return data.Tables(0).Rows
    End Function

    ''' <summary>Runs an INSERT, UPDATE or DELETE.</summary>
    Sub Run(sql As String, ParamArray values As Object())
        Rows(sql, values)
    End Sub
End Module
