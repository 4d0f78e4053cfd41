''' <summary>
''' Opens the Pontos detail window for one acupuncture point each time a link on this form is
''' clicked. Each handler fills that window with the meridian and point captions, four pictures and
''' an RTF description, then shows it modally. Every handler follows the same sequence: call
''' LiberarImagensPontos, assign the same seven controls on Pontos, and call ShowDialog last, so the
''' window opens only after all content is in place. The dermatome and nerve pictures come from
''' embedded resources shared by a range of points, while the needle picture, the surface picture
''' and the text are read from under dir at click time. Several links lead to the same point and
''' repeat identical code, so content for such a point has to be kept in step across all of its
''' handlers.
''' </summary>
Public Class tratTA

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' LiberarImagensPontos runs before any control is reassigned, so whatever it does with the
        ' previous point's content happens while that content is still attached to Pontos. Pontos
        ' is reused across clicks, and a form shown with ShowDialog is hidden rather than disposed
        ' when it is closed.
        LiberarImagensPontos()

        ' This handler, LinkLabel21 and LinkLabel13 show the same point, TA3, with identical
        ' assignments. Any change to TA3's captions, pictures or files must be repeated in all
        ' three.
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        Pontos.qualponto.Text = "PONTO: TA3 - Zhongzhu"
        ' Resource images are read from the assembly rather than from disk, so they do not depend
        ' on dir. This dermatome and nerve pair is shared by TA1 through TA4.
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        ' Image.FromFile throws if the file is missing or is not a readable image. When it throws,
        ' ShowDialog is never reached and the window does not open for this point. It also keeps
        ' the file open while the Image is alive. The path is dir followed by a separator and a
        ' relative part, so dir must name the folder that holds imagem and config.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        ' LoadFile with RichText replaces the whole content of the box. It throws if the file is
        ' missing or is not RTF, and because the pictures above are already assigned, a failure
        ' leaves Pontos holding TA3's images. With dir set to C:\Acu this reads
        ' C:\Acu\config\ta3.rtf. Windows accepts both this backslash and the forward slashes used
        ' in the image paths.
        Pontos.rtbdoc.LoadFile(dir & "\config\ta3.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog is modal: the handler does not return until the user closes Pontos, and the
        ' other windows of the application take no input meanwhile.
        Pontos.ShowDialog()

    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        ' Same point and same content as LinkLabel3 (TA3).
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        Pontos.qualponto.Text = "PONTO: TA3 - Zhongzhu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        Pontos.qualponto.Text = "PONTO: TA3 - Zhongzhu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        ' Among TA1 to TA4, the needle picture is one of the few things that differs: p196-2 here,
        ' p196-4 for TA2, p196-6 for TA1 and p198-6 for TA4. All four share the p194-4 surface
        ' picture and the same resource pair.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' TA2 differs from the TA3 handlers only in the point caption, the needle picture and
        ' ta2.rtf. LinkLabel2 and LinkLabel9 repeat this exact code.
        Pontos.qualponto.Text = "PONTO: TA2 - Yemen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        ' The nerve picture is assigned before the needle picture here, unlike the TA3 handlers.
        ' Nothing is displayed until ShowDialog, so this order does not change what the user sees.
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-4.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' Same point and content as LinkLabel6 (TA2).
        Pontos.qualponto.Text = "PONTO: TA2 - Yemen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-4.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' Third link for TA2, identical to LinkLabel6 and LinkLabel2.
        Pontos.qualponto.Text = "PONTO: TA2 - Yemen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-4.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()

        ' VB41 is the only gallbladder-meridian point in this class. Its dermatome and nerve
        ' pictures are the resources covering VB44 through VB40.
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        ' The surface picture is loaded before the point caption is set. If this load throws, the
        ' meridian caption has already changed but the point caption still holds whatever it held
        ' before.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.qualponto.Text = "PONTO: VB41 - Zulinqi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p240-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        ' B66 is shown by this link and by LinkLabel8 with identical code. Its surface picture is
        ' meridianoB60aoB67 rather than an atlas page.
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B66 - Zutonggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        ' This file and the needle page below must both exist under dir\imagem. Otherwise the
        ' exception leaves the handler before the text is loaded and before the window opens.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p162-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b66.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        ' Same point and content as LinkLabel4 (B66).
        Pontos.qualponto.Text = "PONTO: B66 - Zutonggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p162-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b66.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' TA10 is reachable from LinkLabel5, LinkLabel11 and LinkLabel20, all with the same
        ' assignments. Its dermatome and nerve resources cover TA10 through TA14.
        Pontos.qualponto.Text = "PONTO: TA10 - Tianjing"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA10ateTA14
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p202-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA10ateTA14
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' Same point and content as LinkLabel5 (TA10).
        Pontos.qualponto.Text = "PONTO: TA10 - Tianjing"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA10ateTA14
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p202-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA10ateTA14
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        ' E36 is the only stomach-meridian point in this class. Its resource pair covers E40 down
        ' to E35, and both of its disk pictures come from atlas pages that no other handler here
        ' uses.
        Pontos.qualponto.Text = "PONTO: E36 - Zusanli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE40E39E38E37E36E35
        Pontos.FIGURANERVO.Image = My.Resources.E40E39E38E37E36E35
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p70-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e36.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        ' B22 uses the B30-to-B11 resource pair and meridianoB11aoB49 as its surface picture,
        ' while B66 uses the B60-to-B67 set. The point caption is set before the meridian caption,
        ' which has no visible effect before ShowDialog.
        Pontos.qualponto.Text = "PONTO: B22 - Sanjiaoshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p134-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b22.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC5 - Shimen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        ' VC5 is the only point in this class on the Conception Vessel. Its resources cover VC2
        ' through VC22.
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p282-4.JPG")
        ' Here the RTF is loaded before the surface picture. If the picture file that follows is
        ' missing, rtbdoc already holds VC5's text when the exception leaves the handler.
        Pontos.rtbdoc.LoadFile(dir & "\config\vC5.rtf", RichTextBoxStreamType.RichText)
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' TA5, TA6 and TA7 share the TA5-to-TA9 resource pair and the p194-4 surface picture. Only
        ' the needle picture (p198-4, p198-2 and p200-6) and the RTF name differ between them.
        Pontos.qualponto.Text = "PONTO: TA7 - Huizong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA5TA6TA7TA8TA9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p200-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA5TA6TA7TA8TA9
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' TA1 is shown by this link and by LinkLabel10 with identical code. It uses needle picture
        ' p196-6 and ta1.rtf.
        Pontos.qualponto.Text = "PONTO: TA1 - Guanchong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-6.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' Same point and content as LinkLabel15 (TA1).
        Pontos.qualponto.Text = "PONTO: TA1 - Guanchong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p196-6.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' TA23 is the only handler that uses surface picture p194-2 instead of p194-4. It pairs
        ' that picture with the TA17-to-TA23 resources.
        Pontos.qualponto.Text = "PONTO: TA23 - Sizhukong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA17aoTA23
        Pontos.FIGURANERVO.Image = My.Resources.TA17aoTA23
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p210-2.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta23.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        Pontos.qualponto.Text = "PONTO: TA5 - Waiguan"
        ' The needle picture is loaded first in this handler. Order matters only for which
        ' controls have already changed if a file load throws.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p198-4.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA5TA6TA7TA8TA9
        Pontos.FIGURANERVO.Image = My.Resources.TA5TA6TA7TA8TA9
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' TA4 shares the TA1-to-TA4 resource pair and surface picture with TA1 to TA3. Its own
        ' parts are needle picture p198-6 and ta4.rtf.
        Pontos.qualponto.Text = "PONTO: TA4 - Yangchi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoTA1TA2TA3TA4
        Pontos.FIGURANERVO.Image = My.Resources.TA1TA2TA3TA4
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p198-6.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' Third link for TA10, identical to LinkLabel5 and LinkLabel11.
        Pontos.qualponto.Text = "PONTO: TA10 - Tianjing"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA10ateTA14
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p202-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA10ateTA14
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        ' TA6 uses the TA5-to-TA9 resource pair like TA5 and TA7. Its needle picture is p198-2 and
        ' its text is ta6.rtf.
        Pontos.qualponto.Text = "PONTO: TA6 - Zhigou"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA5TA6TA7TA8TA9
        Pontos.FIGURANERVO.Image = My.Resources.TA5TA6TA7TA8TA9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p198-2.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ta6.rtf", RichTextBoxStreamType.RichText)
        ' As in every handler, ShowDialog comes last. A failed file load above therefore keeps the
        ' window from opening for TA6, instead of showing it with a mix of old and new content.
        Pontos.ShowDialog()
    End Sub

End Class
