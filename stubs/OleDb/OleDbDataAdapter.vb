' Stand-in for System.Data.OleDb.OleDbDataAdapter: Fill puts the SelectCommand's result into
' one DataTable, named through TableMappings("Table").
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter

        Public Property SelectCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New DataTableMappingCollection()

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            ' Like the real adapter, a closed connection is opened for the read and closed again.
            Dim fechada As Boolean = SelectCommand.Connection IsNot Nothing AndAlso SelectCommand.Connection.State = ConnectionState.Closed
            If fechada Then SelectCommand.Connection.Open()
            Dim leitor As OleDbDataReader
            Try
                leitor = SelectCommand.ExecuteReader()
            Finally
                If fechada Then SelectCommand.Connection.Close()
            End Try
            Dim nome As String = "Table"
            If TableMappings.Contains("Table") Then nome = TableMappings("Table").DataSetTable
            Dim tabela As New DataTable(nome)
            For i As Integer = 0 To leitor.Nomes.Count - 1
                tabela.Columns.Add(leitor.Nomes(i), leitor.Tipos(i))
            Next
            For Each valores As Object() In leitor.Linhas
                tabela.Rows.Add(valores)
            Next
            dataSet.Tables.Add(tabela)
            Return tabela.Rows.Count
        End Function

        Public Sub Dispose()
        End Sub

    End Class

End Namespace
