' Holds the patient form's button fields, a reset routine that blanks the entry fields, empties
' the descricao list and disables three buttons, and Enter-key handlers that move focus to the
' next control by sending Tab, upper-casing two text boxes first.
Imports System.Drawing.Printing
Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    Public WithEvents Button1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents CloudStartMenuButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton9 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton6 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton8 As ComponentFactory.Krypton.Toolkit.KryptonButton

    Private Sub Limpar()
        ' Only direct children of the form are visited, so text boxes inside panels or group boxes
        ' keep their text; focus ends on TextBox1.
        For Each myControl As Control In Me.Controls
            If TypeOf myControl Is TextBox Then myControl.Text = ""
            TextBox1.Focus()


        Next
        MaskedTextBox1.Text = ""
        MaskedTextBox2.Text = ""
        MaskedTextBox3.Text = ""
        MaskedTextBox4.Text = ""

        ' The buttons are disabled and also greyed by hand, so they look inactive whatever the
        ' theme's disabled colour is.
        Button6.Enabled = False
        Button6.ForeColor = Color.Gray


        Button4.ForeColor = Color.Gray
        Button5.ForeColor = Color.Gray


        descricao.Items.Clear()


        Button4.Enabled = False
        Button5.Enabled = False

    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()

    End Sub

    Private Sub Paciente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Keys.Return converts to the carriage-return character 13; marking it handled stops the
        ' default Enter behaviour before Tab moves focus along the tab order.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' The text is upper-cased only when Enter is pressed, so leaving the box by mouse or Tab
        ' keeps it as typed.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Dim s As String
            s = Me.TextBox1.Text
            TextBox1.Text = s.ToUpper()
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Dim s As String
            s = Me.TextBox7.Text
            TextBox7.Text = s.ToUpper()
            e.Handled = True
            SendKeys.Send("{TAB}")

        End If

    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Limpar()
    End Sub


    ''' <summary>
    ''' This is Nothing until a PrintDocument is assigned to it.
    ''' </summary>
    Private WithEvents docExemplo As PrintDocument


End Class
