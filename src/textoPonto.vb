Imports System.Data.OleDb
Public Class textoPonto

    Private iDSelect As String = ""                       'guarda o id da tabela de pontos
    ''' <summary>
    ''' Character offset where the next printed page starts. BeginPrint resets it, and each
    ''' PrintPage advances it.
    ''' </summary>
    Private checkPrint As Integer                         'int para a impressao
    Private dir As String = Environment.CurrentDirectory  'pegando diretorio do programa
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The path is cleared before the modal chooser opens, so the text box loads a file only when
    ''' file_name1 is non-empty after the dialog returns. A path left from an earlier choice is
    ''' never reloaded.
    ''' </summary>
    Private Sub SobreMedicinaOcidentalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        file_name1 = ""
        Dim formEscolher As New escolher()
        formEscolher.ShowDialog()

        If file_name1 <> "" Then

            ' The file is read as RTF, so a file that is not valid rich text makes LoadFile throw.
            textor.LoadFile(file_name1, RichTextBoxStreamType.RichText)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the handler above, using the EscolherMateria chooser.
    ''' </summary>
    Private Sub SobreMedicinaTradicionalChinesaEAfinsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        file_name1 = ""
        Dim formEscolherMateria As New EscolherMateria()
        formEscolherMateria.ShowDialog()

        If file_name1 <> "" Then

            textor.LoadFile(file_name1, RichTextBoxStreamType.RichText)
        End If

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub OiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' RichTextBox only accepts zoom factors below 64, so stepping only from values under 63
        ' keeps the result legal. At 62.5 the next step gives 63.5, and at 63 nothing changes.
        If textor.ZoomFactor < 63 Then
            textor.ZoomFactor += 1
        End If
    End Sub

    Private Sub DiminuirZoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Steps down by one unless the factor is exactly 1, so 3 goes to 2 and then stops at 1.
        If textor.ZoomFactor <> 1 Then
            textor.ZoomFactor -= 1
        End If
    End Sub

    Private Sub ZoomNormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        textor.ZoomFactor = 1
    End Sub


    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Starting again from the first character makes every preview or print begin at the top of
        ' the text, even after an earlier run finished at the end.
        checkPrint = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The returned offset becomes the start of the next page, and another PrintPage follows
        ' while it is below TextLength. For 5000 characters at 1800 per page, the offsets 1800,
        ' 3600 and 5000 give three pages.
        checkPrint = textor.Print(checkPrint, textor.TextLength, e)
        If checkPrint < textor.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' Sizes the form and the text box from the primary monitor, then maximizes the form. On a
    ''' 1920x1080 screen the text box gets 1915x1024 and the form 1918x1060.
    ''' </summary>
    Private Sub aumenta()

        Dim altura As String
        Dim largura As String
        Dim ajusteRtb As Double
        Dim ajustealturaRtb As Double
        Dim ajustelado As Double
        Dim ajustealtura As Double
        Dim tamanhoform As String = Me.Size.Width.ToString
        Dim tamanhoform2 As String = Me.Size.Height.ToString

        Dim screenheight As String = System.Windows.Forms.SystemInformation.PrimaryMonitorSize.Height.ToString
        Dim screenwidth As String = System.Windows.Forms.SystemInformation.PrimaryMonitorSize.Width.ToString

        ajusteRtb = CDbl(screenwidth) - 5

        ajustealturaRtb = CDbl(screenheight) - 56


        ajustelado = CDbl(screenwidth) - 2

        ajustealtura = CDbl(screenheight) - 20

        textor.Height = CInt(ajustealturaRtb)
        textor.Width = CInt(ajusteRtb)

        Me.Height = CInt(ajustealtura)
        Me.Width = CInt(ajustelado)
        ' Each assignment replaces the previous one, so CenterScreen is the value that remains.
        Me.StartPosition = FormStartPosition.CenterParent
        Me.StartPosition = FormStartPosition.WindowsDefaultBounds
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub MaximizarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        aumenta()


    End Sub

    Private Sub QMainMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QMainMenu2.Click

    End Sub

    Private Sub zoomMais_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles zoomMais.MenuItemActivated

        ' Uses the same upper bound as the tool strip handler, keeping the factor under the
        ' RichTextBox limit of 64.
        If textor.ZoomFactor < 63 Then
            textor.ZoomFactor += 1
        End If

    End Sub

    Private Sub ZoomNormal_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles ZoomNormal.MenuItemActivated
        textor.ZoomFactor = 1
    End Sub

    Private Sub ZoomMenos_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles ZoomMenos.MenuItemActivated
        If textor.ZoomFactor > 1 Then
            ' Math.Max clamps the result at 1, so 1.5 goes to 1 rather than 0.5. The factor never
            ' drops below 1 through this item.
            textor.ZoomFactor = Math.Max(1.0F, textor.ZoomFactor - 1)
        End If

    End Sub

    Private Sub maximiza_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles maximiza.MenuItemActivated
        ' Shares the sizing logic in aumenta with the tool strip maximize handler.
        aumenta()

    End Sub

    Private Sub sair1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles sair1.MenuItemActivated
        Me.Close()
    End Sub
End Class
