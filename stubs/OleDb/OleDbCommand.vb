' Stand-in for System.Data.OleDb.OleDbCommand. The SQL goes to SQLite as written, except for
' Jet's "DELETE * FROM", and the ? markers are bound by position whatever the parameter names.
' Readers are read to the end at once.
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection()
        Friend Connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using comando As SqliteCommand = ParaSqlite()
                Return comando.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Using comando As SqliteCommand = ParaSqlite()
                Using leitor As SqliteDataReader = comando.ExecuteReader()
                    Return New OleDbDataReader(leitor)
                End Using
            End Using
        End Function

        ' Each SQLite command is released as soon as it has run, so there is nothing left to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Function ParaSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("ExecuteReader/ExecuteNonQuery: the connection is not open.")
            End If
            Dim sql As String = Regex.Replace(CommandText, "^(\s*DELETE)\s+\*\s+(FROM\b)", "$1 $2", RegexOptions.IgnoreCase)
            Dim comando As New SqliteCommand(Connection.Sqlite)
            If Parameters.Count > 0 Then
                ' OleDb binds by position: the n-th ? outside a '...' literal takes the n-th parameter.
                Dim novo As New StringBuilder()
                Dim emTexto As Boolean = False
                Dim n As Integer = 0
                For Each c As Char In sql
                    If c = "'"c Then emTexto = Not emTexto
                    If c = "?"c AndAlso Not emTexto Then
                        n += 1
                        novo.Append("@p" & n)
                    Else
                        novo.Append(c)
                    End If
                Next
                sql = novo.ToString()
                For i As Integer = 0 To Parameters.Count - 1
                    Dim valor As Object = Parameters(i).Value
                    ' A date is stored as the culture text that the code writes into its own SQL.
                    If TypeOf valor Is Date Then valor = CStr(valor)
                    If valor Is Nothing Then valor = DBNull.Value
                    comando.Parameters.Add(New SqliteParameter("@p" & (i + 1), valor))
                Next
            End If
            comando.CommandText = sql
            Return comando
        End Function

    End Class

End Namespace
