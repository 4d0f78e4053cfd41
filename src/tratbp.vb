''' <summary>
''' Opens a detail view of one acupuncture point when the user clicks one of this form's link
''' labels. Every handler follows the same sequence. It calls LiberarImagensPontos, writes the
''' meridian and point captions into Pontos, and assigns the dermatome, nerve, surface and needle
''' images. It then loads the point's text from an RTF file and opens Pontos modally. Images come
''' either from compiled resources (My.Resources) or from JPG files in the imagem folder under dir,
''' and every text comes from the config folder under dir. Several labels repeat identical
''' assignments, so changing one point's content means editing each handler that shows it.
''' </summary>
Public Class tratbp

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows point BP2. LinkLabel21 and LinkLabel12 repeat these exact assignments, so a change to
    ''' BP2's captions, figures or RTF file must be made in all three handlers.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Every handler in this class calls LiberarImagensPontos before assigning any new image,
        ' so whatever it does to Pontos acts on the previously shown point and not on the one
        ' being prepared.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP2 - Dadu"
        ' BP1 through BP5 all share these dermatome and nerve resources. Being compiled into the
        ' program, they need no file on disk, unlike the needle image loaded two lines below.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        ' Image.FromFile throws if the JPG is missing or unreadable. With no handler here, the
        ' exception leaves this method before ShowDialog, so no dialog opens. Image.FromFile also
        ' keeps the file open until the returned Image is disposed. The path joins dir with
        ' forward slashes while the RTF path uses backslashes; Windows file APIs accept both, so
        ' with dir = C:\App the result is C:\App/imagem/<name>.JPG.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-4.JPG")
        ' LoadFile with RichTextBoxStreamType.RichText requires a valid RTF document. A missing
        ' file or plain-text content makes it throw, again before the dialog is shown, leaving the
        ' captions and images already assigned on Pontos.
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp2.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks until Pontos is closed, so this handler, like every other one here,
        ' returns only after the user dismisses the point view.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lung point P8. Unlike the spleen points, its surface figure is a disk JPG rather than a
    ''' resource, so this handler depends on two image files plus P8.rtf being present.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P8 - Jingqu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p26-4.JPG")
        ' The config file names differ in case across handlers (P8.rtf here, bp1.rtf elsewhere).
        ' On a default Windows file system the lookup does not depend on case.
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "P8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Heart point C8 follows the same layout: surface and needle figures come from disk, and
    ''' dermatome and nerve figures come from resources.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C8 - Shaofu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC8
        Pontos.FIGURANERVO.Image = My.Resources.C8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p100-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "C8.rtf", RichTextBoxStreamType.RichText)

        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' LinkLabel23 and LinkLabel11 both show BP3 with identical assignments, so the two must be
    ''' kept in step.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP3 - Taibai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second copy of the BP3 content shown by LinkLabel23_LinkClicked.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP3 - Taibai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Through its Handles clause this one method serves both LinkLabel6 and LinkLabel2.
    ''' LinkLabel15 and LinkLabel13 carry separate copies of the same BP1 assignments, so four
    ''' labels end on the same screen and all four must change together.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked, LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP1 - Yinbai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp1.rtf", RichTextBoxStreamType.RichText)

        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' BP5 is shown by LinkLabel5, LinkLabel20 and LinkLabel10 through three identical handlers.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP5 - Shangqiu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        ' Unlike the BP1 to BP3 handlers, BP5 reads its needle image from a different atlas JPG,
        ' and that file must exist in the imagem folder.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p82-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Separate copy of the BP1 content also bound to LinkLabel6 and LinkLabel2.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP1 - Yinbai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third handler copy of BP1, identical to LinkLabel15_LinkClicked.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP1 - Yinbai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copy of the BP2 content first shown in LinkLabel3_LinkClicked.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP2 - Dadu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third copy of BP2. All three must stay in step, since nothing shares the values between
    ''' them.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP2 - Dadu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p80-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copy of the BP5 content from LinkLabel5_LinkClicked.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP5 - Shangqiu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p82-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third copy of BP5, identical to the two handlers above it.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP5 - Shangqiu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p82-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' BP21 switches to the BP14-to-BP21 dermatome and nerve resources. Only the surface figure,
    ''' bpmeridiano, is shared with the lower spleen points.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP21 - Dabao"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoBP14ateBP21
        Pontos.FIGURANERVO.Image = My.Resources.BP14ateBP21
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p92-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp21.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' BP4 is reached only through LinkLabel22. It shares the BP1-to-BP6 resources but has its own
    ''' needle image and bp4.rtf.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP4 - Gongsun"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p82-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' BP9 uses the BP6-to-BP9 dermatome and nerve resources, the same pair LinkLabel16 uses for
    ''' BP8.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP9 - Yinlingquan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Dermatomobp6atebp9
        Pontos.FIGURANERVO.Image = My.Resources.bp6atebp9
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p84-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Here qualponto is set before qualmeridiano. The order has no visible effect because both
    ''' labels are assigned before ShowDialog displays the form. LinkLabel8 repeats this F1 content
    ''' exactly.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: F1 - Dadun"
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF1F2F3F4
        Pontos.FIGURANERVO.Image = My.Resources.F1F2F3F4
        ' Both liver-point figures that are not resources come from disk, so F1 needs two JPG
        ' files plus f1.rtf.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p244-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p246-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "f1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copy of the F1 content from LinkLabel4_LinkClicked; any change must be made in both.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: F1 - Dadun"
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF1F2F3F4
        Pontos.FIGURANERVO.Image = My.Resources.F1F2F3F4
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p244-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p246-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "f1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' F13 uses the F13/F14 dermatome and nerve resources, and both its surface and needle images
    ''' come from disk.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.qualponto.Text = "PONTO: F13 - Zhangmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF13F14
        Pontos.FIGURANERVO.Image = My.Resources.F13F14
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p244-4.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p254-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "f13.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Bladder point B20 takes its dermatome and nerve figures from the B30-to-B11 resources.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B20 - Pishu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' This surface figure is loaded from meridianoB11aoB49.JPG, the only disk image in this
        ' class not named after the atlas pages, so it must also be present in the imagem folder.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/" & "meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p132-5.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "b20.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' BP8 shares the BP6-to-BP9 resources with BP9 but loads its own needle image and bp8.rtf.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP8 - Diji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Dermatomobp6atebp9
        Pontos.FIGURANERVO.Image = My.Resources.bp6atebp9
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/" & "atlas_gráfico_de_acupunturaseirin-p84-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\" & "bp8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
End Class
