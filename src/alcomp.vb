Public Class alcomp
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Pressing Enter anywhere on the form moves focus to the next control: the keystroke is marked
    ''' handled so Enter itself is dropped, and a Tab is sent in its place.
    ''' </summary>
    Private Sub alcomp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub alcomp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The time field uses the same Enter-to-Tab rule, so Enter moves on to the next field.
    ''' </summary>
    Private Sub horaagenda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles horaagenda.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub horaagenda_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles horaagenda.MaskInputRejected

    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oDB.Close()
        AbrirBanco()

        Dim sSQL As String = ""
        ' Builds one UPDATE that writes the edited time and description to the appointment row
        ' whose code is in ccc.
        sSQL &= " UPDATE compromisso "
        ' Each single quote is doubled so it stays inside the SQL string literal, e.g. O'Neil
        ' becomes O''Neil.
        sSQL &= "   SET  hora =   '" & Replace(horaagenda.Text, "'", "''") & "',   "
        sSQL &= "        descricao =   '" & Replace(compromissoagenda.Text, "'", "''") & "'   "
        ' Val reads only leading digits, e.g. "12abc" gives 12, and empty or non-numeric text
        ' gives 0.
        sSQL &= " WHERE codigo = " & Val(ccc.Text) & ""
        ExecutarComando(sSQL)

        oDB.Close()
        Me.Close()
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        ' Closing first, then reopening, means the update always runs on a connection freshly
        ' opened by AbrirBanco.
        oDB.Close()
        AbrirBanco()

        Dim sSQL As String = ""
        sSQL &= " UPDATE compromisso "
        sSQL &= "   SET  hora =   '" & Replace(horaagenda.Text, "'", "''") & "',   "
        sSQL &= "        descricao =   '" & Replace(compromissoagenda.Text, "'", "''") & "'   "
        sSQL &= " WHERE codigo = " & Val(ccc.Text) & ""
        ExecutarComando(sSQL)

        oDB.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form without writing any edits.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Me.Close()
    End Sub
End Class
