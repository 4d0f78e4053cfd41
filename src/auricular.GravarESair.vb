' Replaces the stored auricular points for the current nome and busca values with the rows listed
' in pontoauricular, then closes the connection and the form. The old rows are deleted first, and
' a failed delete shows its message and stops before any insert.
Imports System.Data.OleDb
Partial Public Class auricular
    Inherits System.Windows.Forms.Form

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        '10-02-14
        oDB.Close()
        AbrirBanco()
        Dim ii As Integer
        Dim cmd As OleDbCommand
        Dim Strsql As String
        Dim presc, radio As String
        Try
            Strsql = "DELETE * FROM auricula  WHERE nome = ? AND busca = ?"
            cmd = New OleDbCommand(Strsql, oDB)
            ' OleDb binds "?" placeholders by position, so nome must come before busca, and
            ' Nothing becomes an empty string.
            cmd.Parameters.AddWithValue("?", If(coisona, ""))
            cmd.Parameters.AddWithValue("?", If(tudu1, ""))
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            oDB.Close()
            Exit Sub
        End Try
        For ii = 0 To pontoauricular.Items.Count - 1
            'Agora Grava
            Strsql = ""
            presc = pontoauricular.Items(ii).SubItems.Item(0).Text
            ' Every list item needs at least two subitems, or Item(1) throws.
            radio = pontoauricular.Items(ii).SubItems.Item(1).Text

            Strsql = Strsql & " INSERT INTO auricula(nome,          "
            Strsql = Strsql & "codpac, data, busca, ponto, radio  )        "
            ' Doubling single quotes keeps a value such as O'Neil from ending the literal early,
            ' since it becomes O''Neil.
            Strsql = Strsql & " VALUES ('" & Replace(coisona, "'", "''") & "',     "
            Strsql = Strsql & "         '" & Replace(codigu1, "'", "''") & "',   "
            ' The date is written as text in the current culture's format.
            Strsql = Strsql & "         '" & CStr(Date.Now) & "',   "
            Strsql = Strsql & "         '" & Replace(tudu1, "'", "''") & "',   "
            Strsql = Strsql & "         '" & Replace(presc, "'", "''") & "',   "
            Strsql = Strsql & "         '" & Replace(radio, "'", "''") & "')   "
            ExecutarComando(Strsql)
        Next ii
        oDB.Close()
        Close()
    End Sub

End Class
