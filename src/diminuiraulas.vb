''' <summary>
''' Dialog that asks for a lesson count below the current one, which is shown read-only in
''' TextBox4. The counterpart of aumentaraulas: OK leaves the new count in disminui, "Sair sem
''' alterar" sets voltei = "S"; CadastroAula then removes the lessons above disminui.
''' </summary>
Public Class diminuiraulas
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If TextBox1.Text = "" Then
            TextBox1.Focus()
            Exit Sub
        End If

        If Not IsNumeric(TextBox1.Text) OrElse CDbl(TextBox1.Text) >= CDbl(TextBox4.Text) Then
            MsgBox("Informe a quantidade novamente", MsgBoxStyle.Information, "FENLALOR - Diminuir quantidade de aulas")
            TextBox1.Focus()
            Exit Sub
        End If

        disminui = CDbl(TextBox1.Text)
        Me.Close()
        Exit Sub

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        voltei = "S"
        Me.Close()
        Exit Sub

    End Sub
End Class
