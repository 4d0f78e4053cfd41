''' <summary>
''' Opens a detail dialog for an acupuncture point when one of this form's link labels is clicked.
''' Every handler follows the same order: call LiberarImagensPontos, then set the meridian and point
''' captions, the dermatome, nerve, surface and needle images, and the rich-text notes on the shared
''' Pontos object, then show it modally. Dermatome and nerve images come from embedded resources.
''' Surface and needle images are read from the imagem folder, and the notes from an .rtf file in
''' the config folder, each under the dir prefix. Several labels open the same point with identical
''' content, so each link maps to a point, not to a unique handler.
''' </summary>
Public Class tratVB

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Opens point VB43 of the gallbladder meridian. Clicking LinkLabel3 shows the caption "PONTO:
    ''' VB43 - Xiaxi" and loads dir &amp; "\config\vb43.rtf". Because the same Pontos object serves
    ''' every handler, all seven of its display members are overwritten here; any member left unset
    ''' would still show the previous point's content.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Runs before any new content is assigned, so whatever it does to Pontos happens while the
        ' previous point's images are still attached.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB43 - Xiaxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        ' Image.FromFile throws if the file is missing or is not a readable image. The assignments
        ' above it have already been made, and ShowDialog below is never reached. GDI+ also keeps
        ' the file open for as long as the returned Image lives.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p242-4.JPG")
        ' LoadFile replaces the box's whole content and expects real RTF, because the stream type
        ' is RichText. A missing file or a non-RTF file raises an exception here, before the
        ' dialog opens.
        Pontos.rtbdoc.LoadFile(dir & "\config\vb43.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks this handler until the user closes Pontos. Its DialogResult is
        ' discarded, so nothing follows the close.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point VB44. It uses the same dermatome, nerve and surface images as VB43, since the
    ''' resources cover VB44 to VB40. Only the caption, the needle page (p242-2 instead of p242-4)
    ''' and the vb44.rtf notes differ.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB44 - Zuquiaoyin"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p242-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb44.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows exactly what LinkLabel3 shows for VB43, with the same captions, the same images and
    ''' vb43.rtf.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB43 - Xiaxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p242-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb43.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' A third link to VB43, identical in content and order to LinkLabel3 and LinkLabel21.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB43 - Xiaxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p242-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb43.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the same VB44 content as LinkLabel6: needle page p242-2 and vb44.rtf.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB44 - Zuquiaoyin"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p242-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb44.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Another VB44 link, with the same seven assignments as LinkLabel6 and LinkLabel2.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB44 - Zuquiaoyin"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p242-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb44.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens bladder point B66. Its dermatome and nerve resources cover B66 to B60. The surface
    ''' image is the meridianoB60aoB67 file rather than an atlas page, and the notes come from
    ''' b66.rtf.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B66 - Zutonggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p162-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b66.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens large-intestine point IG1, using resources that cover IG1 to IG5 and the notes in
    ''' ig1.rtf.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        ' This handler loads the surface image before setting the point caption. If that file
        ' fails to load, the meridian caption is already new but qualponto still shows the
        ' previous point.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG1 - Shangyang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-8.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same IG1 content and the same assignment order as LinkLabel4.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG1 - Shangyang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-8.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens small-intestine point ID5. The dermatome and nerve resources cover ID1 to ID6, the
    ''' surface page is p102-3, the needle page is p106-4, and the notes are in id5.rtf.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID5 - Yanggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p106-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\id5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


    ''' <summary>
    ''' Opens VB38. It switches to the VB34-to-VB39 dermatome and nerve resources but keeps surface
    ''' page p212-2, with needle page p238-4 and vb38.rtf.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB38 - Yangfu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p238-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb38.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same VB38 content as LinkLabel5.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB38 - Yangfu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p238-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb38.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


    ''' <summary>
    ''' A third VB38 link, identical to LinkLabel5 and LinkLabel20.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB38 - Yangfu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p238-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb38.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens bladder point B19, with resources covering B30 to B11 and the meridianoB11aoB49
    ''' surface file. The point caption and dermatome image are set before the meridian caption. If
    ''' a later step throws, the dialog is not shown, but that ordering decides which members
    ''' already hold B19 content.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B19 - Danshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p132-7.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b19.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens VB24, the only point here that uses the VB22-to-VB29 resources. Its surface image
    ''' comes from a meridian file rather than an atlas page, and its notes from vb24.rtf.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB24 - Riyue"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB22ateVB29
        Pontos.FIGURANERVO.Image = My.Resources.VB22ateVB29
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/MERIDIAONOVB21AOVB30.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p228-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb24.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens VB36. Unlike VB37 and VB38 from the same resource group, it loads surface page p212-4.
    ''' Its needle page is p236-2.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VB36 - Waiqiu"
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-4.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p236-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb36.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens VB1, using the VB1-to-VB7 resources, surface page p212-3, needle page p214-6 and the
    ''' notes in vb1.rtf.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB1 - Tongziliao"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-3.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB1ateVB7
        Pontos.FIGURANERVO.Image = My.Resources.VB1ateVB7
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p214-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens VB41, with the VB44-to-VB40 resources, needle page p240-4 and vb41.rtf.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB41 - Zulinqi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p240-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same VB41 content and assignment order as LinkLabel14.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB41 - Zulinqi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p240-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens VB40, the last point of the VB44-to-VB40 group. It sets the point caption first, and
    ''' uses needle page p240-6 and vb40.rtf.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VB40 - Qiuxu"
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p240-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb40.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens VB37, with the VB34-to-VB39 resources, surface page p212-2, needle page p238-6 and
    ''' vb37.rtf.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB37 - Guangming"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p238-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb37.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens VB34. Like VB36, it uses surface page p212-4 with the VB34-to-VB39 resources, together
    ''' with needle page p236-6 and vb34.rtf.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-4.JPG")
        Pontos.qualponto.Text = "PONTO: VB34 - Yanglingquan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p236-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb34.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
End Class
