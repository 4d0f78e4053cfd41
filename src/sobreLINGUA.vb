''' <summary>
''' Shows content in the RichTextBox sinais and lets its menu items close the form, raise the zoom
''' one step at a time up to 63, reset it to 1, lower it one step clamped at 1, or size the form and
''' box to the primary monitor and then maximize the window. The resize logic lives only in aumenta,
''' which is shared by the menu item and Button1_Click.
''' </summary>
Public Class sobreLINGUA
    Private iDSelect As String = ""
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()

    End Sub
    Private Sub sai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the primary monitor size as strings and converts them back with CDbl before
    ''' subtracting fixed margins.
    ''' </summary>
    Private Sub aumenta()
        Dim altura As String
        Dim largura As String
        Dim larg, alt As Double
        Dim ala, lar As String

        '' Busca a resolução da tela
        ala = Size.Width.ToString()
        lar = Size.Height.ToString()
        altura = SystemInformation.PrimaryMonitorSize.Height.ToString
        largura = SystemInformation.PrimaryMonitorSize.Width.ToString

        ' The box is made 5 px narrower and 56 px shorter than the monitor, while the form is made
        ' 2 px narrower and 20 px shorter; on a 1920x1080 monitor the box becomes 1915x1024 and
        ' the form 1918x1060.
        larg = CDbl(largura) - 5
        alt = CDbl(altura) - 56

        Dim larg2 As Double
        Dim alt2 As Double
        larg2 = CDbl(largura) - 2
        alt2 = CDbl(altura) - 20

        sinais.Height = CInt(alt)
        sinais.Width = CInt(larg)
        Me.Height = CInt(alt2)
        Me.Width = CInt(larg2)

        ' Each assignment replaces the last, so only CenterScreen remains in effect.
        StartPosition = FormStartPosition.CenterParent
        StartPosition = FormStartPosition.WindowsDefaultBounds
        StartPosition = FormStartPosition.CenterScreen

        WindowState = FormWindowState.Maximized
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call aumenta()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Steps of 1 from 1 stop at 63, because RichTextBox rejects a ZoomFactor of 64 or more.
        If Not sinais.ZoomFactor >= 63 Then
            sinais.ZoomFactor += 1
        End If
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Me.Close()
    End Sub

    Private Sub OiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OiToolStripMenuItem.Click
        If Not sinais.ZoomFactor >= 63 Then
            sinais.ZoomFactor += 1
        End If
    End Sub

    Private Sub ZoomNormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomNormalToolStripMenuItem.Click
        ' A factor of 1 shows the text at normal size.
        sinais.ZoomFactor = 1
    End Sub

    Private Sub DiminuirZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiminuirZoomToolStripMenuItem.Click
        ' Each step is clamped at 1, so even a fractional factor stays above zero, which
        ' RichTextBox would reject.
        If sinais.ZoomFactor > 1 Then
            sinais.ZoomFactor = Math.Max(1.0F, sinais.ZoomFactor - 1)
        End If
    End Sub

    Private Sub MaximizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaximizarToolStripMenuItem.Click
        Call aumenta()
    End Sub
End Class
