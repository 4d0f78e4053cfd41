''' <summary>
''' Fills one shared detail form, Pontos, with an acupuncture point's record when one of this
''' screen's link labels is clicked. Each handler does the same steps in nearly the same order. It
''' calls LiberarImagensPontos, writes the meridian and point captions, assigns a dermatome and a
''' nerve picture from My.Resources, loads a surface and a needle image from files under dir, loads
''' the point's RTF text into rtbdoc, then displays Pontos. Pontos is used through its default
''' instance, so every handler writes into the same form object and a later click overwrites what an
''' earlier one showed. Several labels repeat a point: B67 has four handlers, B54 three, and E36 and
''' B65 two each.
''' </summary>
Public Class tratB

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows point B67 non-modally. LiberarImagensPontos runs before any control of Pontos is
    ''' touched, so whatever it does acts on the previous point's content, not the new one.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        LiberarImagensPontos()
        ' Each handler writes the full caption strings, so no text from the previously shown point
        ' survives in qualmeridiano or qualponto.
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B67 - Zhiyin"
        ' The two My.Resources pictures are embedded in the assembly, so unlike the file-based
        ' images below these assignments cannot fail because of a missing file on disk.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB67
        Pontos.FIGURANERVO.Image = My.Resources.B67
        ' Paths are built by plain concatenation of dir with a fragment that starts with a
        ' separator. FromFile throws if the file is missing or is not an image. When that happens
        ' the fields set above already hold the new point, the rest keep the previous one, and
        ' Show is never reached.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        ' Image.FromFile keeps the source file open for as long as the returned Image lives, so
        ' this JPG stays locked while Pontos displays it.
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p164-2.JPG")
        ' LoadFile replaces the whole content of rtbdoc. With RichText it throws if the file is
        ' missing or is not valid RTF, which again skips Show while both images already show B67.
        ' These RTF paths use backslashes while the image paths use forward slashes, and Windows
        ' file APIs accept either.
        Pontos.rtbdoc.LoadFile(dir + "\config\b67.rtf", RichTextBoxStreamType.RichText)
        ' If Pontos is already open non-modally it stays open and now shows B67. If it was closed
        ' after an earlier Show, that closed form was disposed and the default instance is
        ' recreated on first access in this handler, so all the fields above went into the new
        ' form.
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Identical to the LinkLabel3 handler. A change to B67's data must be made in all four B67
    ''' handlers (LinkLabel3, LinkLabel21, LinkLabel10 and LinkLabel14) to keep them consistent.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B67 - Zhiyin"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB67
        Pontos.FIGURANERVO.Image = My.Resources.B67
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p164-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b67.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Third copy of the B67 handler, with the same captions, images, RTF and non-modal Show.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B67 - Zhiyin"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB67
        Pontos.FIGURANERVO.Image = My.Resources.B67
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p164-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b67.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows IG1. Here the surface image is loaded before the point caption is written. If that
    ''' file fails to load, the form is left with the IG1 meridian caption but the previous point's
    ''' caption, pictures and text.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG1 - Shangyang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p32-8.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\ig1.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows B54 non-modally. LinkLabel2 and LinkLabel11 repeat these steps exactly, so edits to
    ''' B54 belong in all three.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B54 - Zhibian"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB54B53B52B51B50
        Pontos.FIGURANERVO.Image = My.Resources.B54B53B52B51B50
        ' meridianoB51ateB59.JPG is also the surface image of the B58 handler. Only the needle
        ' image and the RTF are specific to B54.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB51ateB59.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p146-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b54.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Same steps as the LinkLabel6 handler for B54.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B54 - Zhibian"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB54B53B52B51B50
        Pontos.FIGURANERVO.Image = My.Resources.B54B53B52B51B50
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB51ateB59.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p146-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b54.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()
    End Sub

    ''' <summary>
    ''' Third B54 handler. The blank line before Show changes nothing about its behaviour.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B54 - Zhibian"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB54B53B52B51B50
        Pontos.FIGURANERVO.Image = My.Resources.B54B53B52B51B50
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB51ateB59.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p146-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b54.rtf", RichTextBoxStreamType.RichText)

        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows E36. The LinkLabel8 handler repeats it exactly, so both must change together.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E36 - Zusanli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE40E39E38E37E36E35
        Pontos.FIGURANERVO.Image = My.Resources.E40E39E38E37E36E35
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p70-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\e36.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Duplicate of the LinkLabel4 handler for E36.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E36 - Zusanli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE40E39E38E37E36E35
        Pontos.FIGURANERVO.Image = My.Resources.E40E39E38E37E36E35
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p70-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\e36.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows B28 non-modally. It uses its own needle image and b28.rtf together with a surface
    ''' image and a resource pair that no other handler in this class uses.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B28 - Pangguangshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p138-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b28.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows B63. The dermatome and nerve resources here are the same pair used for B60, B64, B65
    ''' and B66. meridianoB60aoB67.JPG is shared with those points and with B67, so only the needle
    ''' image and RTF tell them apart.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B63 - Jinmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p160-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b63.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows VC3. Unlike the other handlers, the RTF is loaded before the surface image. A missing
    ''' surface file therefore leaves rtbdoc holding VC3 text while FIGURASUPERFICIAL still shows
    ''' the previous point.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.qualponto.Text = "PONTO: VC3 - Zhongji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p280-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\vC3.rtf", RichTextBoxStreamType.RichText)
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        ' ShowDialog blocks this screen until Pontos closes. If Pontos is already visible from a
        ' non-modal Show in another handler, LiberarImagensPontos has hidden it.
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows B1 and, like VC3, does not return until Pontos is closed. Closing a form shown with
    ''' ShowDialog hides it rather than disposing it, so the next click reuses the same default
    ''' instance instead of a fresh one.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B1 - Jingmingg"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB1B2B3B4B5B6
        Pontos.FIGURANERVO.Image = My.Resources.B1B2B3B4B5B6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB1aob10.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p120-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b1.rtf", RichTextBoxStreamType.RichText)
        ' Modal like the VC3 handler, with Pontos hidden first when it is already open.
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Fourth copy of the B67 handler, shown non-modally like the other three.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B67 - Zhiyin"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOB67
        Pontos.FIGURANERVO.Image = My.Resources.B67
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p164-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b67.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows B64 with the shared B60-group resources and surface image. Its needle image and
    ''' b64.rtf are what set it apart.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B64 - Jinggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p162-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b64.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows B58. Its dermatome and nerve resources form a pair no other handler here uses, while
    ''' its surface image is the one shared with B54.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B58 - Feiyang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB57B58B59
        Pontos.FIGURANERVO.Image = My.Resources.B57B58B59
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB51ateB59.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p158-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b58.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub

    ''' <summary>
    ''' Shows B65. LinkLabel13 repeats it exactly, so edits to B65 belong in both.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B65 - Shugu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p162-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b65.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()
    End Sub

    ''' <summary>
    ''' Duplicate of the LinkLabel20 handler for B65.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B65 - Shugu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p162-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b65.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()
    End Sub

    ''' <summary>
    ''' Shows B60. Only the needle image and b60.rtf separate it from the B63, B64, B65 and B66
    ''' handlers.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B60 - Kunlun"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p158-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b60.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()
    End Sub

    ''' <summary>
    ''' Shows B66 with the same shared B60-group resources. It is non-modal like most handlers, so
    ''' this screen stays usable while Pontos is open and a further click refills the same form.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B66 - Zutonggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p162-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b66.rtf", RichTextBoxStreamType.RichText)
        Pontos.Show()

    End Sub
End Class
