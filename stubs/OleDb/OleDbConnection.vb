' Stand-in for System.Data.OleDb.OleDbConnection (Jet 4.0 provider). The file named by
' "Data source=" in the connection string is opened as an SQLite database through
' Mono.Data.Sqlite; when it is missing it is created from the schema abcd1.sql beside it.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Unlike the real class, this stub is neither IDisposable nor constructible from a connection
    ''' string.
    ''' </summary>
    Public Class OleDbConnection

        Public Property ConnectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim arquivo As String = ""
            For Each parte As String In ConnectionString.Split(";"c)
                Dim i As Integer = parte.IndexOf("="c)
                If i > 0 AndAlso parte.Substring(0, i).Trim().ToLowerInvariant() = "data source" Then
                    arquivo = parte.Substring(i + 1).Trim().Replace("\"c, Path.DirectorySeparatorChar)
                End If
            Next
            If arquivo = "" Then Throw New InvalidOperationException("The connection string names no data source.")
            Dim esquema As String = Nothing
            ' The Jet provider fails on a missing file; this stub creates it from abcd1.sql
            ' instead.
            If Not File.Exists(arquivo) Then
                esquema = File.ReadAllText(Path.Combine(Path.GetDirectoryName(arquivo), "abcd1.sql"))
            End If
            JetTexto.Registrar()
            Dim conexao As New SqliteConnection("Data Source=" & arquivo)
            conexao.Open()
            If esquema IsNot Nothing Then
                Using criar As New SqliteCommand(esquema, conexao)
                    criar.ExecuteNonQuery()
                End Using
            End If
            Sqlite = conexao
        End Sub

        Public Sub Close()
            If Sqlite Is Nothing Then Return
            Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

    End Class

End Namespace
