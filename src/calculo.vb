''' <summary>
''' Opened by usuario for the maker's own activation-code tool. This copy holds no such tool: the
''' form computes no code and only closes.
''' </summary>
Public Class calculo

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
