''' <summary>
''' Fills the shared Pontos form with one acupuncture point and shows it modally whenever one of
''' this form's link labels is clicked. Each handler writes the meridian and point captions, sets
''' the dermatome and nerve pictures from My.Resources, reads two JPG figures from the imagem folder
''' under dir, and loads an RTF text from the config folder. The order is fixed:
''' LiberarImagensPontos first, then the seven assignments, then ShowDialog last. Pontos is
''' referenced by its type name, so it is the one default instance, and its content carries over
''' between clicks until the next handler replaces it. Several labels open the same point with
''' identical content.
''' </summary>
Public Class tratID
    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' LiberarImagensPontos runs before any new picture is assigned, so whatever it does acts
        ' on the pictures Pontos still holds from the previous point.
        LiberarImagensPontos()
        ' The captions are fixed literals shown exactly as written. They are in Portuguese, like
        ' the rest of the displayed content.
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID3 - Houxi"
        ' The dermatome and nerve pictures are embedded in the assembly through My.Resources.
        ' Unlike the two Image.FromFile figures below, they do not depend on files being present
        ' under dir.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        ' Image.FromFile throws if the file is missing or not a readable image. Nothing here
        ' catches it, so the dialog does not open. Assignments made earlier in the handler stay on
        ' Pontos. GDI+ keeps the file open while the image is in use. Each path starts with its
        ' own separator, so dir is joined without adding a separator.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-2.JPG")
        ' LoadFile with RichText throws if the file is missing or is not valid RTF. It runs after
        ' all four pictures are set, so on failure Pontos keeps the new images with the previous
        ' point's text, and the dialog does not open. This path uses backslashes while the image
        ' paths use forward slashes; Windows file APIs accept both.
        Pontos.rtbdoc.LoadFile(dir + "\config\id3.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks this handler until the user closes Pontos. A form closed after
        ' ShowDialog is hidden, not disposed, so the same default instance can be refilled and
        ' shown again on the next click.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point ID3 with the same captions, resources, files and RTF as the LinkLabel3 handler.
    ''' A change to ID3's content has to be made in all three ID3 handlers (LinkLabel3, 13 and 21).
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID3 - Houxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third handler for ID3, identical to the LinkLabel3 and LinkLabel13 handlers.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID3 - Houxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point VB41 on the gallbladder meridian. Here the superficial figure is read before the point
    ''' caption is set. If the p212-2 file fails, Pontos is left with the new meridian caption but
    ''' the previous point's caption.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB41 - Zulinqi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p240-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\vb41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID2 uses the same dermatome and nerve resources and the same p102-3 superficial figure
    ''' as the ID1 to ID6 handlers. Only the needle figure (p104-4) and the RTF file set it apart
    ''' from ID3.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID2 - Qiangu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second handler for ID2, identical to the LinkLabel6 handler.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID2 - Qiangu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third handler for ID2. It must stay in step with the LinkLabel6 and LinkLabel2 handlers.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID2 - Qiangu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point B66 on the bladder meridian. It uses the resources named for the B60 to B66 group and
    ''' the meridianoB60aoB67 figure instead of a numbered atlas page.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B66 - Zutonggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p162-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b66.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second handler for B66, identical to the LinkLabel4 handler.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B66 - Zutonggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p162-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b66.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID8 has its own dermatome and nerve resources rather than the ID1 to ID6 pair. It
    ''' still uses the same p102-3 superficial figure as the other small intestine points.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID8 - Xiaohai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID8
        Pontos.FIGURANERVO.Image = My.Resources.ID8
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p108-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second handler for ID8, identical to the LinkLabel5 handler.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID8 - Xiaohai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID8
        Pontos.FIGURANERVO.Image = My.Resources.ID8
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p108-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third handler for ID8. It must stay in step with the LinkLabel5 and LinkLabel20 handlers.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID8 - Xiaohai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID8
        Pontos.FIGURANERVO.Image = My.Resources.ID8
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p108-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point E36 on the stomach meridian. It uses the resources named for the E35 to E40 group, and
    ''' its superficial figure comes from page p46-2 rather than p102.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E36 - Zusanli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE40E39E38E37E36E35
        Pontos.FIGURANERVO.Image = My.Resources.E40E39E38E37E36E35
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p70-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\e36.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point B27 sets the point caption before the meridian caption. All seven controls are still
    ''' set before ShowDialog, so the order only matters if a later step throws. It uses the B11 to
    ''' B30 group resources and the meridianoB11aoB49 figure.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B27 - Xiaochangshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p136-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b27.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point VC4 reads its superficial figure last, after the RTF. If the RTF load throws,
    ''' FIGURASUPERFICIAL keeps whatever it held after LiberarImagensPontos, while the captions,
    ''' resources and needle figure already show VC4. The file name vC4.rtf differs only in case,
    ''' which Windows paths ignore.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC4 - Guanyuan"
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p282-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\vC4.rtf", RichTextBoxStreamType.RichText)
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID6 shares everything with the other ID1 to ID6 handlers except the p106-2 needle
    ''' figure and the id6.rtf text.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID6 - Yanglao"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p106-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID1. The LinkLabel10 handler below is identical, so both must be changed together.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID1 - Shaoze"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID18 uses the ID17 to ID19 group resources and a different superficial figure
    ''' (p102-2). It is the only small intestine handler here that does not read p102-3.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID18 - Quanliao"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID17ID18ID19
        Pontos.FIGURANERVO.Image = My.Resources.ID17ID18ID19
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p114-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id18.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID4 differs from the other ID1 to ID6 handlers only in the p106-6 needle figure and
    ''' the id4.rtf text.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID4 - Wangu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p106-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID7 uses its own dermatomoID7 and ID7 resources. The resource name starts in lower
    ''' case, unlike DERMATOMOID8, so the exact casing must be kept when referring to it.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID7 - Zhizheng"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoID7
        Pontos.FIGURANERVO.Image = My.Resources.ID7
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p108-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Point ID5 differs from the other ID1 to ID6 handlers only in the p106-4 needle figure and
    ''' the id5.rtf text.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID5 - Yanggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p106-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second handler for ID1, identical to the LinkLabel15 handler, including the p104-6 needle
    ''' figure and the id1.rtf text.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID1 - Shaoze"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p104-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
End Class
