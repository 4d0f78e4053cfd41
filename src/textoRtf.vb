''' <summary>
''' Shows a rich-text document in textor, loads an RTF file the user picks, and lets the user zoom
''' it, enlarge the window to the screen, and preview or print it. Each file menu handler clears the
''' shared file_name1, opens a chooser dialog modally, and loads whatever path file_name1 holds once
''' the dialog closes. Printing runs through PrintDocument1: BeginPrint resets the checkPrint
''' cursor, and each PrintPage call continues from that cursor, so BeginPrint must run before the
''' first page. The zoom handlers move textor.ZoomFactor in whole steps, and aumenta sizes the text
''' box and the form from the primary monitor before maximizing.
''' </summary>
Public Class textoRtf

    Dim iDSelect As String = ""
    ''' <summary>
    ''' Character position where the next printed page starts. BeginPrint sets it to 0 and PrintPage
    ''' moves it forward.
    ''' </summary>
    Dim checkPrint As Integer
    Dim dir As String = Environment.CurrentDirectory
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Balao.SetToolTip(Status, "Nome do Texto")
        faixa.BackColor = Color.Tomato
    End Sub

    'PEÇO O NOME DO ARQUIVO A SER SALVO
    Private Sub SobreMedicinaOcidentalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Cleared first so that, if the dialog closes with no path set, the previous file is not
        ' loaded again. LoadFile runs only when a path is present after the modal dialog returns.
        file_name1 = ""

        Dim abrirou1 As New escolher
        abrirou1.ShowDialog()

        If file_name1 <> "" Then
            textor.LoadFile(file_name1, RichTextBoxStreamType.RichText) 'CARREGO O RTF PARA IMPRESSAO
            faixa.Text = ""
        End If
    End Sub

    Private Sub SobreMedicinaTradicionalChinesaEAfinsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same flow as the handler above, but with the EscolherMateria chooser.
        file_name1 = ""

        Dim abrirou3 As New EscolherMateria
        abrirou3.ShowDialog()

        If file_name1 <> "" Then
            textor.LoadFile(file_name1, RichTextBoxStreamType.RichText) 'CARREGO O RTF PARA IMPRESSAO
            faixa.Text = ""
        End If
    End Sub


    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Close()
    End Sub

    Private Sub OiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' ZoomFactor must stay below 64, so adding 1 is allowed only while it is under 63. For
        ' example, 62.5 becomes 63.5, but 63 stays as it is.
        If Me.textor.ZoomFactor < 63 Then
            textor.ZoomFactor += 1
        End If
    End Sub

    Private Sub DiminuirZoomToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Steps down by one unless the zoom is already at normal size.
        If textor.ZoomFactor <> 1 Then
            textor.ZoomFactor -= 1
        End If
    End Sub

    Private Sub ZoomNormalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        textor.ZoomFactor = 1
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        PrintPreviewDialog1.ShowDialog()

    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0

    End Sub
    ' The PrintPage event is raised for each page to be printed.
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Prints from checkPrint to the end of the text onto this page, then keeps the returned
        ' position as the start of the next page. For example, with 5000 characters, if the first
        ' page returns 2100, the second page starts at 2100.
        checkPrint = textor.Print(checkPrint, textor.TextLength, e)

        ' Check For More Pages
        If checkPrint < textor.TextLength Then
            ' Another page is requested only while the position is still short of TextLength, so
            ' the job ends once the whole text is printed.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    Private Sub aumenta()

        Dim altura As String = Me.Size.Width.ToString
        Dim largura As String = Me.Size.Height.ToString
        Dim sizealtura As String
        sizealtura = SystemInformation.PrimaryMonitorSize.Height.ToString
        Dim sizelargura As String
        sizelargura = SystemInformation.PrimaryMonitorSize.Width.ToString
        Dim larguraTexto As Double
        ' Sizes come from the primary monitor, not from the form. For example, a 1920x1080 screen
        ' gives textor 1915x1024 and the form 1918x1060.
        larguraTexto = CDbl(sizelargura) - 5
        Dim alturaTexto As Double
        alturaTexto = CDbl(sizealtura) - 56
        Dim largua As Double
        largua = CDbl(sizelargura) - 2
        Dim altura2 As Double
        altura2 = CDbl(sizealtura) - 20
        textor.Height = CInt(alturaTexto)
        textor.Width = CInt(larguraTexto)
        Me.Height = CInt(altura2)
        Me.Width = CInt(largua)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.StartPosition = FormStartPosition.WindowsDefaultBounds
        ' Only this last StartPosition assignment stays in effect.
        Me.StartPosition = FormStartPosition.CenterScreen

        ' Maximizing comes after the explicit sizing, so the window ends up filling the screen
        ' whatever form size was computed.
        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub MaximizarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        aumenta()

    End Sub


    Private Sub QMainMenu2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QMainMenu2.Click

    End Sub

    Private Sub TextoFENLALOR_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles TextoFENLALOR.MenuItemActivated
        ' Same clear, choose and load flow, using the escolher chooser.
        file_name1 = ""

        Dim abrirou1 As New escolher
        abrirou1.ShowDialog()

        If file_name1 <> "" Then
            textor.LoadFile(file_name1, RichTextBoxStreamType.RichText) 'CARREGO O RTF PARA IMPRESSAO
            faixa.Text = ""
        End If
    End Sub

    Private Sub textoCadastrado_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles textoCadastrado.MenuItemActivated
        ' Same flow, using the EscolherMateria chooser.
        file_name1 = ""

        Dim abrirou3 As New EscolherMateria
        abrirou3.ShowDialog()

        If file_name1 <> "" Then
            textor.LoadFile(file_name1, RichTextBoxStreamType.RichText) 'CARREGO O RTF PARA IMPRESSAO
            faixa.Text = ""
        End If
    End Sub

    Private Sub zoomMais_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles zoomMais.MenuItemActivated
        ' Keeps the zoom below the 64 limit, as in the other zoom-in handler.
        If Me.textor.ZoomFactor < 63 Then
            textor.ZoomFactor += 1
        End If
    End Sub

    Private Sub ZoomNormal_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles ZoomNormal.MenuItemActivated
        textor.ZoomFactor = 1
    End Sub

    Private Sub ZoomMenos_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles ZoomMenos.MenuItemActivated
        ' Each step is clamped at 1, so zoom-out never drops below normal size, even from a
        ' fractional factor.
        If textor.ZoomFactor > 1 Then
            textor.ZoomFactor = Math.Max(1.0F, textor.ZoomFactor - 1)
        End If
    End Sub

    Private Sub imprimirVer_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles imprimirVer.MenuItemActivated
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub maximiza_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles maximiza.MenuItemActivated
        aumenta()
    End Sub

    Private Sub sair1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles sair1.MenuItemActivated
        Me.Close()
    End Sub
End Class
