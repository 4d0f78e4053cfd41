' Menu handlers read arqaula.aul from the folder in dir, pass its whole text to Navigate on a new
' texto form, show that form modally, then close this one.
Imports System.IO
Imports RichTextBoxPrintCtrl
Imports CloudToolkitN6
Imports mRibbon
Imports System.Drawing.Text
Imports Qios.DevSuite.Components
Imports Qios.DevSuite.Components.BlendsCLR20
Public Class outrotexto

    Dim iDSelect As String = ""
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default texto and procuraAula instances are hidden at load, while the handlers below
        ' open a new texto.
        texto.Hide()
        procuraAula.Hide()

    End Sub

    Private Sub OpçõesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim end1 As String = dir & "\arqaula.aul"
        ' The whole file becomes the Navigate target, so it should hold one address or path; a
        ' missing file throws here.
        Dim leitura As New StreamReader(end1)
        Dim texto1 As New texto
        texto1.textos.Navigate(leitura.ReadToEnd)

        leitura.Close()

        texto1.ShowDialog()
        Close()

    End Sub


    Private Sub QMainMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QMainMenu2.Click

    End Sub

    Private Sub limpar1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles limpar1.MenuItemActivated
        Dim end1 As String = dir & "\arqaula.aul"
        Dim leitura As New StreamReader(end1)
        Dim texto1 As New texto
        texto1.textos.Navigate(leitura.ReadToEnd)

        leitura.Close()

        ' ShowDialog blocks until texto is dismissed, so this form closes only afterwards.
        texto1.ShowDialog()
        Close()
    End Sub
End Class
