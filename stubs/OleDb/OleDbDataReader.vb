' Stand-in for System.Data.OleDb.OleDbDataReader: the whole result, read by column name
' (case ignored). As with OleDb, reading a column when there is no current row throws.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Implements IDisposable

        Friend Nomes As New List(Of String)
        Friend Tipos As New List(Of Type)
        Friend Linhas As New List(Of Object())
        Private atual As Integer = -1

        Friend Sub New(ByVal leitor As SqliteDataReader)
            For i As Integer = 0 To leitor.FieldCount - 1
                Nomes.Add(leitor.GetName(i))
                Tipos.Add(leitor.GetFieldType(i))
            Next
            While leitor.Read()
                Dim valores(leitor.FieldCount - 1) As Object
                leitor.GetValues(valores)
                Linhas.Add(valores)
            End While
        End Sub

        Public Function Read() As Boolean
            If atual < Linhas.Count Then atual += 1
            Return atual < Linhas.Count
        End Function

        ' The result is already read in full, so there is nothing to release.
        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Dim coluna As Integer = Nomes.FindIndex(Function(x) String.Equals(x, name, StringComparison.OrdinalIgnoreCase))
                If coluna < 0 Then Throw New IndexOutOfRangeException(name)
                If atual < 0 OrElse atual >= Linhas.Count Then
                    Throw New InvalidOperationException("No data exists for the row/column.")
                End If
                Return Linhas(atual)(coluna)
            End Get
        End Property

    End Class

End Namespace
