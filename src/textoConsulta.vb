''' <summary>
''' A consultation form that shows text in the textor control, points the user to Ctrl+C in its
''' status bar, copies the current selection through a menu item, and closes from the sair1 menu.
''' </summary>
Public Class textoConsulta


    Dim iDSelect As String = ""
    Private checkPrint As Integer
    Dim dir As String = System.Environment.CurrentDirectory
    Public NOMECOMBO As String = ""
#Region "Eventos da Containner"
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tooltip labels Status as the text's name, and the status text is then set to the
        ' copy hint.
        Me.Balao.SetToolTip(Me.Status, "Nome do Texto")
        Me.Status.Text = "Use as teclas [Ctrl]+C para copiar o texto selecionado"

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()
    End Sub


#End Region

    Private Sub ToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Copies textor's current selection, the same action the Ctrl+C hint in the status bar
        ' describes.
        Me.textor.Copy()

    End Sub

    Private Sub QMainMenu2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QMainMenu2.Click

    End Sub

    Private Sub sair1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles sair1.MenuItemActivated
        Me.Close()
    End Sub

End Class
