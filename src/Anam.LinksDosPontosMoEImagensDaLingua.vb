' Anam is a Windows Forms form, and this part of it holds two groups of UI handlers and a few
' small input helpers. Each link handler fills the shared Pontos dialog with one point's data and
' shows it modally. That data is a point label, a meridian caption, two pictures from embedded
' resources, two pictures loaded from files under dir\imagem and an RTF document from dir\config.
' Each check-box handler puts one embedded image into PictureBox8, so the box shows the image for
' whichever check box changed last. Every link handler calls LiberarImagensPontos before it
' touches Pontos. Two key-press handlers queue a Backspace after Enter, and the form's mouse
' handlers call LimparClipboard.
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PictureBox8 is the one picture box that all the check-box handlers below write to. Each
    ''' assignment replaces the image the previous handler set, and no handler here reads the image
    ''' back.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Each link handler below follows the same pattern and sets the same seven Pontos members:
    ''' qualponto, qualmeridiano, FIGURADERMATOMO, FIGURANERVO, FIGURASUPERFICIAL, agulha and
    ''' rtbdoc. Pontos is reused from one click to the next, so any member a new handler did not set
    ''' would still show the previous point's content.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' LiberarImagensPontos runs before any new image is assigned, so whatever it does to the
        ' pictures from the previous point happens first.
        LiberarImagensPontos()


        Pontos.qualponto.Text = "PONTO: B21 - Weishu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' The path mixes separators. If dir is C:\App, this becomes
        ' C:\App/imagem/meridianoB11aoB49.JPG, which Windows file APIs accept. Image.FromFile
        ' throws FileNotFoundException if the file is absent. The exception leaves the handler, so
        ' the dialog is not shown and the members already set keep their new values.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p132-3.JPG")
        ' RichTextBox.LoadFile replaces the whole content of rtbdoc. It throws if the file is
        ' missing or is not valid RTF for the RichText stream type, and then ShowDialog below is
        ' never reached.
        Pontos.rtbdoc.LoadFile(dir & "\config\b21.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog is modal, so this handler does not return until the Pontos dialog closes.
        ' Pontos must be fully filled before this call, because nothing in this file updates it
        ' while the dialog is open.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' B19 uses the same dermatome resource, nerve resource and superficial file as B21 and B28.
    ''' Only the label, the needle picture and the RTF file differ.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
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
    ''' B28 follows the same pattern as B21 and B19. It differs only in the label, the atlas page
    ''' for the needle picture and the RTF file.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: B28 - Pangguangshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p138-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b28.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub
    ''' <summary>
    ''' The member assignments are in a different order here, but this does not change the result.
    ''' Nothing is displayed until ShowDialog, so only the final values matter.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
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
    ''' VC17, VC14, VC5, VC4, VC12 and VC3 all load the same superficial file, p278-2, and the same
    ''' two VC2ateVC22 resources. They differ in the label, the needle page and the RTF file.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: VC17 - Shanzhong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p290-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vc17.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' VC14 sets the same members as VC17 but with its own needle page, p288-4, and its own RTF
    ''' file, vc14.rtf.
    ''' </summary>
    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: VC14 - Juque"
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p288-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vc14.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' F13 and F14 share the dermatome resource, the nerve resource and the superficial page
    ''' p244-4. Only the label, the needle page and the RTF file differ.
    ''' </summary>
    Private Sub LinkLabel46_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: F13 - Zhangmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF13F14
        Pontos.FIGURANERVO.Image = My.Resources.F13F14
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-4.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p254-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\f13.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' F14 has the same layout as F13, with needle page p254-2 and f14.rtf.
    ''' </summary>
    Private Sub LinkLabel47_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: F14 - Qimen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF13F14
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.FIGURANERVO.Image = My.Resources.F13F14
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-4.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p254-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\f14.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()


    End Sub
    ''' <summary>
    ''' VB25 and VB24 share MERIDIAONOVB21AOVB30.JPG and the two VB22ateVB29 resources. That file
    ''' name is used exactly as it appears on disk.
    ''' </summary>
    Private Sub LinkLabel48_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB25 - Jingmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB22ateVB29
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/MERIDIAONOVB21AOVB30.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB22ateVB29
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p230-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' E25 is the only point in this file on the stomach meridian. It uses the E13ateE30 resources
    ''' and the superficial page p46-2do1ate31.
    ''' </summary>
    Private Sub LinkLabel49_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: E25 - Tianshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE13AOE30
        Pontos.FIGURANERVO.Image = My.Resources.E13ateE30
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2do1ate31.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p64-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub


    ''' <summary>
    ''' In VC5, VC4, VC12 and VC3 the superficial picture is assigned after LoadFile rather than
    ''' before it.
    ''' </summary>
    Private Sub LinkLabel50_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: VC5 - Shimen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p282-4.JPG")
        ' The name vC5.rtf uses mixed case. Windows file systems are case-insensitive by default,
        ' so the same file as vc5.rtf is opened.
        Pontos.rtbdoc.LoadFile(dir & "\config\vC5.rtf", RichTextBoxStreamType.RichText)
        ' If LoadFile above throws, this line does not run. FIGURASUPERFICIAL then keeps the image
        ' from whichever point was shown before.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' VC4 uses the same order as VC5, with LoadFile before the superficial picture, so a failed
    ''' RTF load leaves the previous superficial image in place.
    ''' </summary>
    Private Sub LinkLabel51_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()


        Pontos.qualponto.Text = "PONTO: VC4 - Guanyuan"
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p282-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vC4.rtf", RichTextBoxStreamType.RichText)
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' VC12 uses needle page p286-2 and vC12.rtf. Everything else matches the other VC handlers.
    ''' </summary>
    Private Sub LinkLabel52_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC12 - Zhongwan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p286-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vC12.rtf", RichTextBoxStreamType.RichText)
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' VB24 differs from VB25 only in the label, needle page p228-2 and vb24.rtf.
    ''' </summary>
    Private Sub LinkLabel53_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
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
    ''' VC3 is the last of the six VC handlers, with needle page p280-2 and vC3.rtf.
    ''' </summary>
    Private Sub LinkLabel54_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: VC3 - Zhongji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p280-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vC3.rtf", RichTextBoxStreamType.RichText)
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub




    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub CheckBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)




    End Sub
    Private Sub CheckBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a box is ticked and when it is unticked. This handler does
    ''' not test Checked, so unticking CheckBox3 also shows PDVD_042.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_042
    End Sub



    ''' <summary>
    ''' PictureBox8 shows l37 on every change of CheckBox36, whether the box is being ticked or
    ''' unticked.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        PictureBox8.Image = My.Resources.l37
    End Sub

    ''' <summary>
    ''' When a mouse click toggles a CheckBox, CheckedChanged is raised before Click. So if this
    ''' handler is attached as well, image017 replaces the l37 set by CheckBox36_CheckedChanged_1.
    ''' </summary>
    Private Sub CheckBox36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.image017
    End Sub

    ''' <summary>
    ''' Character 13 is the carriage return that Enter produces. The box takes it in, and the queued
    ''' Backspace takes the line break out again.
    ''' </summary>
    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' e.Handled is left False, so the carriage return still reaches the box before the
            ' queued Backspace. Setting e.Handled to True here would make that Backspace delete a
            ' character the user had typed.
            SendKeys.Send("{BACKSPACE}")
        End If
    End Sub
    ''' <summary>
    ''' Like the other check-box handlers, this one shows palidaumida5 on every change of CheckBox4,
    ''' whether it is ticked or unticked.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        PictureBox8.Image = My.Resources.palidaumida5
    End Sub

    ''' <summary>
    ''' CheckBox21 maps to a98. No other handler in this file uses that resource.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged

        PictureBox8.Image = My.Resources.a98

    End Sub

    ''' <summary>
    ''' Nine handlers in this file assign My.Resources.branco: CheckBox23, 30, 25, 62, 31, 48, 39,
    ''' 46 and 55. A change in any of them shows that same image.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        PictureBox8.Image = My.Resources.branco

    End Sub


    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco

    End Sub

    ''' <summary>
    ''' CheckBox20 and CheckBox32 both assign PDVD_149, so PictureBox8 cannot show which of the two
    ''' boxes changed.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_149
    End Sub

    Private Sub CheckBox24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_094
    End Sub

    Private Sub CheckBox32_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_149
    End Sub

    ''' <summary>
    ''' CheckBox35 and CheckBox50 both assign PDVD_138. These and PDVD_149 are the only resource
    ''' names that more than one non-branco handler uses.
    ''' </summary>
    Private Sub CheckBox35_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_138
    End Sub

    Private Sub CheckBox22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_221
    End Sub

    Private Sub CheckBox25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox62_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox34_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_169
    End Sub

    Private Sub CheckBox33_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_231
    End Sub

    Private Sub CheckBox29_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.image006
    End Sub

    Private Sub CheckBox28_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_032
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.a134
    End Sub

    Private Sub CheckBox26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.a103
    End Sub

    ''' <summary>
    ''' PictureBox8 shows PDVD_113 on any change of CheckBox49, with the Checked state ignored.
    ''' </summary>
    Private Sub CheckBox49_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_113
    End Sub

    Private Sub CheckBox50_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_138
    End Sub

    Private Sub CheckBox51_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_081
    End Sub

    Private Sub CheckBox52_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.Image228
    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_147
    End Sub

    Private Sub CheckBox37_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_139
    End Sub

    ''' <summary>
    ''' The resource names mix prefixes such as l, a, Image and PDVD_. They are used exactly as they
    ''' appear in the resource file.
    ''' </summary>
    Private Sub CheckBox53_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.l26
    End Sub

    Private Sub CheckBox40_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.l27
    End Sub

    Private Sub CheckBox48_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox39_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox47_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.a197
    End Sub

    Private Sub CheckBox46_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox61_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.Image219
    End Sub

    Private Sub CheckBox60_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.a144
    End Sub

    Private Sub CheckBox55_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox58_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_095
    End Sub

    Private Sub CheckBox44_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_050
    End Sub

    Private Sub CheckBox38_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_040
    End Sub

    Private Sub CheckBox42_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_213
    End Sub

    Private Sub CheckBox59_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_024
    End Sub

    Private Sub CheckBox57_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_061
    End Sub

    Private Sub CheckBox56_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_018
    End Sub

    ''' <summary>
    ''' My.Resources exposes each resource as a strongly typed property. A renamed or removed
    ''' resource therefore stops this line from compiling, rather than failing when the box changes.
    ''' </summary>
    Private Sub CheckBox43_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.l7
    End Sub

    Private Sub CheckBox45_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_038
    End Sub

    Private Sub CheckBox54_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_223
    End Sub

    Private Sub CheckBox64_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.Image201
    End Sub

    ''' <summary>
    ''' CheckBox63 is the last check-box handler. Like the others, it overwrites whatever image an
    ''' earlier change left in PictureBox8.
    ''' </summary>
    Private Sub CheckBox63_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.Image245
    End Sub


    ''' <summary>
    ''' This works the same way as RichTextBox1_KeyPress. SendKeys delivers the Backspace to the
    ''' control that has focus, which is this box while the user is typing in it.
    ''' </summary>
    Private Sub RichTextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SendKeys.Send("{BACKSPACE}")
        End If
    End Sub

    ''' <summary>
    ''' MouseClick on a form is raised only for clicks on the form's own surface. Clicks on child
    ''' controls raise those controls' events instead.
    ''' </summary>
    Private Sub Anam_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Clipboard.Clear needs an STA thread, which the Windows Forms UI thread is by default.
        ' LimparClipboard leaves the clipboard as it is if another process holds it open.
        LimparClipboard()
    End Sub


    ''' <summary>
    ''' A double click raises MouseClick for its first click before MouseDoubleClick. If both
    ''' handlers are attached, LimparClipboard therefore runs twice for one double click.
    ''' </summary>
    Private Sub Anam_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        LimparClipboard()
    End Sub


End Class
