''' <summary>
''' Shows the client's data inside the intake forms. The callers fill every field from t1..t10,
''' m1..m4 and c1 (the Paciente fields) before ShowDialog; nothing is edited or saved here.
''' </summary>
Public Class dadosP

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub dadosP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = System.Convert.ToChar(Keys.Escape) Then
            Me.Close()
        End If
    End Sub
End Class
