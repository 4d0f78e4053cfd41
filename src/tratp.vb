''' <summary>
''' Maps each link label on this form to one acupuncture point and opens the shared Pontos dialog
''' filled with that point's material. Every handler follows the same sequence. It calls
''' LiberarImagensPontos, sets the meridian and point captions, and assigns the dermatome, nerve,
''' surface and needle pictures from compiled resources or from image files under the folder held in
''' dir. It then loads the point's RTF text from the config folder under dir and shows Pontos
''' modally. The Pontos instance and dir are the only state the handlers share. Because one dialog
''' instance serves every click, each handler must set all six display items itself or the previous
''' point's content would remain visible.
''' </summary>
Public Class tratp

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

#Region ""
    ''' <summary>
    ''' Opens lung point P9. The caption and the RTF file follow the point code: "P9" gives "PONTO:
    ''' P9 - Taiyuan" and dir &amp; "\config\P9.rtf". LinkLabel23, LinkLabel21 and LinkLabel11 run
    ''' this exact body, so any change to what P9 shows must be made in all four handlers.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Keep this call first in each handler, so it runs while the Pontos controls still hold
        ' the previous point's pictures and before any new ones are assigned.
        LiberarImagensPontos()
        ' The captions are literal Portuguese text shown as written. Every handler in this region
        ' repeats the same meridian string, so renaming the meridian means editing each copy.
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.qualponto.Text = "PONTO: P9 - Taiyuan"
        ' Reading an image property of My.Resources returns a new Bitmap each time, so every click
        ' builds fresh picture objects for these two boxes. P7, P8 and P9 all assign
        ' DERMATOMOP7P8P9 and P6P7P8P9.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        ' Image.FromFile reads the file at click time, relative to dir, and keeps it open while
        ' the Image object lives. A missing file raises FileNotFoundException and an unreadable
        ' one OutOfMemoryException. Nothing here catches either, so the handler stops before the
        ' dialog opens.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        ' The needle picture is the only atlas page that varies within the neighbouring points: P9
        ' uses p26-2, P8 uses p26-4 and P7 uses p26-6. The surface page p20-1 is the same for
        ' every lung point.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-2.JPG")
        ' LoadFile with RichText replaces the whole content of rtbdoc with the file's RTF. A
        ' missing or non-RTF file raises an exception before ShowDialog. The backslash here and
        ' the forward slashes in the image paths both resolve on Windows, so all files sit under
        ' the same dir folder.
        Pontos.rtbdoc.LoadFile(dir & "\config\P9.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks this handler until the user closes Pontos. A modal form closed this
        ' way is hidden, not disposed, so the next click finds the same controls still holding
        ' this point's text and pictures.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens lung point P10. LinkLabel2 and LinkLabel12 contain this identical body. The surface
    ''' picture is set before the point caption here, unlike the P9 handlers. The order does not
    ''' matter, because nothing is displayed until ShowDialog runs.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P10 - Yuji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP10P11
        Pontos.FIGURANERVO.Image = My.Resources.P10P11
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p28-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same P10 content as LinkLabel6, down to the needle page p28-4 and P10.rtf.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P10 - Yuji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP10P11
        Pontos.FIGURANERVO.Image = My.Resources.P10P11
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p28-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third copy of the P10 body. All three P10 handlers must stay in step when its pictures or
    ''' text change.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P10 - Yuji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP10P11
        Pontos.FIGURANERVO.Image = My.Resources.P10P11
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p28-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Repeats the P9 body from LinkLabel3 line for line.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.qualponto.Text = "PONTO: P9 - Taiyuan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Another P9 copy. The order of caption, dermatome, surface and nerve matches the other P9
    ''' handlers.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.qualponto.Text = "PONTO: P9 - Taiyuan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fourth P9 copy, loading the same P9.rtf and p26-2 needle page.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.qualponto.Text = "PONTO: P9 - Taiyuan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens lung point P5. LinkLabel20 and LinkLabel9 repeat it exactly. P5 shares DERMATOMOP5P6
    ''' and p5p6 with P6, so only the caption, the needle page (p24-6 here, p24-4 for P6) and the
    ''' RTF file tell the two apart.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P5 - Chize"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP5P6
        Pontos.FIGURANERVO.Image = My.Resources.p5p6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p24-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same P5 content as LinkLabel5.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P5 - Chize"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP5P6
        Pontos.FIGURANERVO.Image = My.Resources.p5p6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p24-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third P5 copy, loading P5.rtf.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P5 - Chize"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP5P6
        Pontos.FIGURANERVO.Image = My.Resources.p5p6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p24-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens lung point P1, with the P1P2 resource pair and needle page p22-4. LinkLabel15 runs
    ''' this same body.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P1 - Zongfu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP1P2
        Pontos.FIGURANERVO.Image = My.Resources.P1P2
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p22-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same P1 content as LinkLabel17.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P1 - Zongfu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP1P2
        Pontos.FIGURANERVO.Image = My.Resources.P1P2
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p22-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens lung point P6. Its nerve picture comes from p5p6, the same resource the P5 handlers
    ''' use, while P7 to P9 use P6P7P8P9.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P6 - Kongzui"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP5P6
        Pontos.FIGURANERVO.Image = My.Resources.p5p6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p24-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens lung point P7 with needle page p26-6. LinkLabel22 repeats this body.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P7 - Lieque"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same P7 content as LinkLabel14.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P7 - Lieque"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens lung point P11. It reuses the P10 dermatome and nerve resources and differs from P10
    ''' only in its caption, its needle page p28-2 and P11.rtf.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P11 - Shaoshang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP10P11
        Pontos.FIGURANERVO.Image = My.Resources.P10P11
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p28-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P11.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens lung point P8. It shares the P7 to P9 resources, so its caption, needle page p26-4 and
    ''' P8.rtf are what distinguish it on screen.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P8 - Jingqu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

#End Region

#Region ""
    ''' <summary>
    ''' Opens spleen point BP3. Unlike the lung handlers, its surface picture comes from the
    ''' bpmeridiano resource, so only the needle image and the RTF are read from dir at click time.
    ''' The lowercase file name bp3.rtf still matches on Windows, where file names are
    ''' case-insensitive.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        ' This caption leaves out the Chinese organ name that the other meridian captions include,
        ' so the dialog shows a shorter meridian line for this point.
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP3 - Taibai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p80-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\bp3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
#End Region

#Region ""
    ''' <summary>
    ''' Opens heart point C8. The surface picture is atlas page p94-2 and the needle picture is
    ''' p100-4, both read from files. LinkLabel8 runs this identical body.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C8 - Shaofu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC8
        Pontos.FIGURANERVO.Image = My.Resources.C8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p100-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\C8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same C8 content as LinkLabel4, so both labels open the same dialog state.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C8 - Shaofu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC8
        Pontos.FIGURANERVO.Image = My.Resources.C8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p100-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\C8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

#End Region

#Region ""
    ''' <summary>
    ''' Opens bladder point B13. Its surface picture is meridianoB11aoB49.JPG rather than an atlas
    ''' page, and its dermatome and nerve pictures come from the B30aB11 resource pair. Its RTF name
    ''' b13.rtf is lowercase.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B13 - Feishu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-8.JPG")
        ' Each point's text lives in its own RTF under dir's config folder. Adding a point means
        ' adding a file there as well as a handler.
        Pontos.rtbdoc.LoadFile(dir & "\config\b13.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

#End Region

#Region ""
    ''' <summary>
    ''' Opens kidney point R10. It sets the same six items as every other handler, only in a
    ''' different order: point caption before meridian, needle before nerve. That is harmless
    ''' because nothing is shown until ShowDialog.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: R10 - Yingu"
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMAROMOR9R10
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p174-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R9R10
        ' The surface picture for this meridian is atlas page p166-2, while the needle picture
        ' above uses p174-6. Both are read from disk when the link is clicked.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        ' The lowercase r10.rtf, like bp3.rtf and b13.rtf, resolves regardless of case on Windows.
        Pontos.rtbdoc.LoadFile(dir & "\config\r10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


#End Region

End Class
