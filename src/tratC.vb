''' <summary>
''' Acts as a menu of links for acupuncture points. Each link fills the shared Pontos dialog with a
''' meridian title, a point label, a surface-map image, dermatome and nerve images, a needling image
''' and an RTF description, then shows it modally. Every LinkClicked handler follows one order: call
''' LiberarImagensPontos, overwrite the seven Pontos fields, load the RTF, then call ShowDialog,
''' which blocks until the dialog closes. Pontos is reached through its form name and the same
''' instance is reused between clicks, so each handler must set every field or the previous point's
''' data would stay visible. Several links open the same point with identical code.
''' </summary>
Public Class tratC

    ''' <summary>
    ''' There is no Handles clause here, so this declaration by itself binds the method to no event.
    ''' </summary>
    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' faz nada
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' This call runs before any image is replaced. Image.FromFile keeps its source file open
        ' until the Image is disposed, and setting PictureBox.Image does not dispose the previous
        ' one. Any release of the old images therefore has to happen at this point, not after the
        ' new ones are assigned.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        ' The path is built by plain string concatenation onto dir, with no separator check.
        ' Windows accepts the forward slash used here as well as the backslash used for the RTF
        ' path. A missing file throws FileNotFoundException, which ends the handler before
        ' ShowDialog.
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C9 - Shaochong"
        ' The dermatome and nerve pictures are compiled-in resources, so unlike the surface and
        ' needling images they need no file under dir.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC9
        Pontos.FIGURANERVO.Image = My.Resources.C9
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-2.JPG")

        ' LoadFile with RichText expects a valid RTF stream. A missing file or non-RTF content
        ' throws at this point, leaving Pontos partly refilled and not shown.
        Pontos.rtbdoc.LoadFile(dir + "\config\C9.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog is modal, so this handler does not return until the user closes Pontos.
        ' Closing a dialog shown this way hides it rather than disposing it, so the next click can
        ' refill the same instance.
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        ' This handler sets the same C9 values as the LinkLabel3 handler. All four C9 links must
        ' be changed together whenever a path, resource or text changes.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C9 - Shaochong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC9
        Pontos.FIGURANERVO.Image = My.Resources.C9
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-2.JPG")

        Pontos.rtbdoc.LoadFile(dir + "\config\C9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        ' This is a third entry point to C9, and every assignment matches the two handlers above.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C9 - Shaochong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC9
        Pontos.FIGURANERVO.Image = My.Resources.C9
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-2.JPG")

        Pontos.rtbdoc.LoadFile(dir + "\config\C9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the fourth C9 link, with the same content. Only the missing blank line before
    ''' LoadFile differs, and the order of steps is unchanged.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C9 - Shaochong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC9
        Pontos.FIGURANERVO.Image = My.Resources.C9
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' C8 keeps the heart meridian title and the surface map used for C9. Its point label,
    ''' dermatome and nerve resources, needling page and RTF file are its own.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C8 - Shaofu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC8
        Pontos.FIGURANERVO.Image = My.Resources.C8
        ' The needling picture is the only file-based image that changes between C9 and C8.
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' C7 is reachable through this link and three more below. All four assign the same values and
    ''' must stay in step.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C7 - Shenmen"
        ' C4, C5, C6 and C7 share one combined dermatome resource and one nerve resource.
        ' Replacing DERMATOMOC4C5C6C7 or C4C5C6C7 changes what all of those points display.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the second C7 link, with content identical to the handler above.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C7 - Shenmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the third C7 link, with the same values.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C7 - Shenmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the fourth C7 link, with the same values.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C7 - Shenmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p100-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' C4 reuses the combined C4 to C7 resources. Only its point label, needling page and RTF file
    ''' set it apart from C5, C6 and C7.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C4 - Lingdao"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p98-8.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' C3 uses the combined C2C3 dermatome and nerve resources. Two more links below display the
    ''' same C3 content.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C3 - Shaohai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC2C3
        Pontos.FIGURANERVO.Image = My.Resources.C2C3
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p96-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the second C3 link, identical to the one above.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C3 - Shaohai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC2C3
        Pontos.FIGURANERVO.Image = My.Resources.C2C3
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p96-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the third C3 link, identical to the two above.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C3 - Shaohai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC2C3
        Pontos.FIGURANERVO.Image = My.Resources.C2C3
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p96-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler switches to the liver meridian, so the title and surface map differ from the
    ''' heart handlers. Because Pontos persists between clicks, both must be overwritten here.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.qualponto.Text = "PONTO: F1 - Dadun"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF1F2F3F4
        Pontos.FIGURANERVO.Image = My.Resources.F1F2F3F4
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p244-2.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p246-6.JPG")
        ' The lower-case name f1.rtf finds the same file as an upper-case spelling would on the
        ' usual case-insensitive Windows file system.
        Pontos.rtbdoc.LoadFile(dir + "\config\f1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


    ''' <summary>
    ''' The assignments here run in a different order from the heart handlers. That is harmless
    ''' because nothing shows Pontos until ShowDialog. Only the LiberarImagensPontos call must stay
    ''' first and ShowDialog last.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: R10 - Yingu"
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        ' DERMAROMOR9R10 is used as spelled. A My.Resources property name that does not match a
        ' resource stops the project from compiling.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMAROMOR9R10
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p174-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R9R10
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\r10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Here the surface map comes from My.Resources.bpmeridiano instead of a file. Only the
    ''' needling image and the RTF depend on dir in this handler.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP3 - Taibai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p80-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\bp3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler repeats the R10 content of the LinkLabel4 handler, and both must be kept
    ''' identical.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: R10 - Yingu"
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMAROMOR9R10
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p174-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R9R10
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\r10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' The point label is set before the meridian title here, and the order has no effect.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B15 - Xinshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' This surface image does not follow the atlas page naming of the other handlers, but it
        ' is still loaded from the imagem folder under dir.
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p128-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b15.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' The conception vessel title carries no hand or foot suffix, unlike the other meridian
    ''' strings. It is shown exactly as written.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC14 - Juque"
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        ' The VC2 to VC22 dermatome and nerve resources cover a range of points. Changing them
        ' affects any handler that uses them for another point in that range.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p288-4.JPG")

        Pontos.rtbdoc.LoadFile(dir + "\config\vc14.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


    ''' <summary>
    ''' C6 uses the combined C4 to C7 resources. Its needling page and RTF file are the parts
    ''' specific to it.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.qualponto.Text = "PONTO: C6 - Yinxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p98-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' C1 has its own dermatome and nerve resources, dermatomoC1 and C1, instead of a shared
    ''' combined pair.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C1 - Jiquan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoC1
        Pontos.FIGURANERVO.Image = My.Resources.C1
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p96-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' C5 again draws on the combined C4 to C7 resources. The needling page and RTF file are the
    ''' only values that set it apart from C4, C6 and C7.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C5 - Tongli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p98-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
End Class
