''' <summary>
''' Form whose Button1 closes it and whose Button2 shows a dialog for choosing an .rtf or .txt file.
''' </summary>
Public Class iridologia

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next

        Dim tmp As New OpenFileDialog()

        tmp.Title = "Abrir Arquivo"
        tmp.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt"

        ' The chosen path is read only when the user confirms with OK.
        If tmp.ShowDialog(Me) = DialogResult.OK Then
            Dim File As String = tmp.FileName
        End If

    End Sub
End Class
