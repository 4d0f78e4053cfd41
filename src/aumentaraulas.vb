''' <summary>
''' Lets the user enter a new number of classes and either confirm or cancel it. Key presses in
''' TextBox1 are limited to digits and control keys. On confirm, the entry is accepted only if it is
''' numeric and strictly greater than the current count shown in TextBox4. In that case both numbers
''' go into maisaula and atualico and the form closes. Cancel sets voltei to "S" and closes without
''' touching those values.
''' </summary>
Public Class aumentaraulas
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Any key that is neither a digit nor a control key such as Backspace is discarded by
        ' marking it handled.
        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If TextBox1.Text = "" Then
            TextBox1.Focus()
            Exit Sub
        End If

        If CDbl(TextBox1.Text) <= CDbl(TextBox4.Text) Then
            MsgBox("Informe a quantidade novamente", MsgBoxStyle.Information, "FENLALOR - Diminuir quantidade de aulas")
            TextBox1.Focus()
            Exit Sub
        End If

        maisaula = CDbl(TextBox1.Text)
        atualico = CDbl(TextBox4.Text)
        Me.Close()
        Exit Sub
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        voltei = "S"
        Me.Close()
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click

        If TextBox1.Text = "" Then
            TextBox1.Focus()
            Exit Sub
        End If

        ' OrElse skips CDbl on non-numeric text; an entry of 12 with TextBox4 at 12 is rejected
        ' because it must exceed the current count.
        If Not IsNumeric(TextBox1.Text) OrElse CDbl(TextBox1.Text) <= CDbl(TextBox4.Text) Then
            MsgBox("Informe a quantidade novamente", MsgBoxStyle.Information, "FENLALOR - Diminuir quantidade de aulas")
            TextBox1.Focus()
            Exit Sub
        End If

        maisaula = CDbl(TextBox1.Text)
        atualico = CDbl(TextBox4.Text)
        Me.Close()
        Exit Sub

    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click

        ' "S" records that the form was left without confirming.
        voltei = "S"
        Me.Close()
        Exit Sub

    End Sub


End Class
