''' <summary>
''' Closes this window when its saida control is clicked.
''' </summary>
Public Class ajuda1
    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        Me.Close()
    End Sub
End Class
