Imports System.Data.OleDb
Imports System.Data.Odbc
Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' This field is declared in this part of the partial class, so no other part may declare
    ''' PictureBox8 again, or the build fails on the duplicate.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Pontos is used through its default form instance, which keeps its contents between openings,
    ''' so every handler must set all six fields (qualponto, qualmeridiano, FIGURADERMATOMO,
    ''' FIGURANERVO, FIGURASUPERFICIAL, agulha, rtbdoc). Any field a new handler skips will still
    ''' show the previous point's value.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        ' LiberarImagensPontos is called first in every point handler in this file, before any
        ' Pontos field is set. Whatever it does therefore happens while the previous point's
        ' content is still loaded. A new point handler should keep this call in first position.
        LiberarImagensPontos()
        ' All file paths are built on dir, so the \imagem and \config folders must sit under it.
        Pontos.qualponto.Text = "PONTO: B21 - Weishu"
        ' The dermatome and nerve pictures come from embedded resources compiled into the program.
        ' Unlike the FromFile pictures, they do not depend on any file under dir being present at
        ' run time.
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        ' dermatomoB30aB11 and B30aB11 are the same pair of resources used by the B19 and B28
        ' handlers, so a change to the bladder dermatome or nerve picture must be made in all
        ' three.
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' Image.FromFile throws if the file is missing or is not a readable image. Because this
        ' runs before ShowDialog, the window does not open and the fields set above are left half
        ' updated. The file also stays open for as long as the returned Image exists.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        ' Image paths use forward slashes and rtf paths use backslashes. Windows accepts both
        ' separators, so either works as long as the folder and file names match.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p132-3.JPG")
        ' LoadFile throws if the file is missing or is not valid RTF. The file names use mixed
        ' case ("vC5", "P1", "b21"), which works only because Windows paths are not case
        ' sensitive.
        Pontos.rtbdoc.LoadFile(dir & "\config\b21.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog is modal and returns only when the detail window closes, so the intake form
        ' cannot be used while a point is open.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel10 through its Handles clause. The link label passes nothing to the
    ''' handler, so the point shown is fixed entirely by the literal strings and paths in this body.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B19 - Danshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' B21, B19 and B28 share the same dermatome, nerve and surface pictures. Only the needling
        ' picture and the rtf text differ between them.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        ' The needling page p132-7 differs from B21's p132-3 only in its last digit. A typo here
        ' would quietly show another point's picture instead of failing, because both files exist.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p132-7.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b19.rtf", RichTextBoxStreamType.RichText)
        ' The DialogResult returned by ShowDialog is ignored. Closing the detail window by any
        ' button or by its title bar returns here the same way, and the handler simply ends.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel11. It follows the same sequence as the B21 and B19 handlers, so any step
    ''' added to one bladder handler normally belongs in all three.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B28 - Pangguangshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        ' p138-6 is the only needling page outside the p132 range among the three bladder points.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p138-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b28.rtf", RichTextBoxStreamType.RichText)
        ' A form closed after ShowDialog is hidden, not disposed. That is what lets the next
        ' handler fill the same Pontos controls and show it again.
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Here the meridian text and the surface picture are set before the point name, unlike the
    ''' bladder handlers. When every line succeeds the order does not matter. It only decides which
    ''' fields are already replaced if a later FromFile or LoadFile throws.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        ' The P1 surface picture is an atlas page (p20-1), not one of the meridian overview files
        ' used by the bladder and VB handlers. It is referenced by no other handler in this file.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P1 - Zongfu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP1P2
        Pontos.FIGURANERVO.Image = My.Resources.P1P2
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p22-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\P1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' VC17 and VC14 set FIGURASUPERFICIAL before LoadFile, while VC5, VC4, VC12 and VC3 set it
    ''' after. A missing rtf therefore leaves only those four showing the old surface picture.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        ' The VC points (VC17, VC14, VC5, VC4, VC12, VC3) share the dermatome, nerve and surface
        ' pictures. Each one differs only in its needling page and rtf file.
        Pontos.qualponto.Text = "PONTO: VC17 - Shanzhong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        ' p290-4 is the VC17 needling page. The surface page p278-2 on the line above is the same
        ' file used by all six VC handlers.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p290-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vc17.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel24. It is identical to the VC17 handler apart from the point name, the
    ''' needling page and the rtf file.
    ''' </summary>
    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC14 - Juque"
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        ' p288-4 here against p290-4 for VC17 is the only picture difference between the two
        ' handlers.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p288-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vc14.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub



    ''' <summary>
    ''' Wired to LinkLabel46. The F13 and F14 handlers are the only ones in this file that use the
    ''' liver meridian text and the F13F14 resources.
    ''' </summary>
    Private Sub LinkLabel46_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel46.LinkClicked
        LiberarImagensPontos()
        ' F13 and F14 share the surface, dermatome and nerve pictures. They differ only by
        ' needling page 254-4 versus 254-2.
        Pontos.qualponto.Text = "PONTO: F13 - Zhangmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF13F14
        Pontos.FIGURANERVO.Image = My.Resources.F13F14
        ' The meridian string must be typed identically in the F13 and F14 handlers. Nothing
        ' compares them, so a mismatch would just show two spellings of the same meridian.
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-4.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p254-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\f13.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel47. A change to the shared liver pictures or the meridian text must be
    ''' repeated in the F13 handler above.
    ''' </summary>
    Private Sub LinkLabel47_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel47.LinkClicked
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
    ''' Wired to LinkLabel48. The VB25 and VB24 handlers are the only users of the gallbladder
    ''' meridian text and the VB22ateVB29 resources.
    ''' </summary>
    Private Sub LinkLabel48_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel48.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB25 - Jingmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB22ateVB29
        ' VB24 and VB25 share the surface, dermatome and nerve pictures.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/MERIDIAONOVB21AOVB30.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB22ateVB29
        ' p230-6 for VB25 against p228-2 for VB24 is the only picture difference between the two
        ' gallbladder handlers.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p230-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' E25 is the only stomach point here. Its dermatome resource, nerve resource and p46 surface
    ''' page are used by no other handler in this file.
    ''' </summary>
    Private Sub LinkLabel49_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel49.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: E25 - Tianshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE13AOE30
        Pontos.FIGURANERVO.Image = My.Resources.E13ateE30
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        ' The surface path is a longer atlas file name than the others. The exact spelling,
        ' including the suffix after p46-2, must match the file on disk or FromFile throws.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2do1ate31.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p64-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel50. It is the first of four VC handlers (VC5, VC4, VC12, VC3) that load
    ''' the rtf before the surface picture.
    ''' </summary>
    Private Sub LinkLabel50_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel50.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC5 - Shimen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        ' VC5 and VC4 share the needling page p282 and differ only in the suffix, -4 against -6.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p282-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vC5.rtf", RichTextBoxStreamType.RichText)
        ' The assignment order has no effect when everything loads. If LoadFile above throws,
        ' though, this line never runs, and the surface picture keeps whatever was shown before.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel51. It has the same late surface assignment as VC5, so a failing vC4.rtf
    ''' leaves the previous surface picture in place.
    ''' </summary>
    Private Sub LinkLabel51_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel51.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC4 - Guanyuan"
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p282-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vC4.rtf", RichTextBoxStreamType.RichText)
        ' p278-2 is the surface page shared by every VC handler. Replacing that file on disk
        ' changes all six points at once.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel52. VC12 uses needling page p286-2, which no other handler in this file
    ''' references.
    ''' </summary>
    Private Sub LinkLabel52_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel52.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC12 - Zhongwan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p286-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vC12.rtf", RichTextBoxStreamType.RichText)
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        ' The point name, meridian, resources and needling picture are all replaced before this
        ' line runs. Only a failing surface or rtf load can leave stale content on the VC12
        ' display.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel53. It sets the meridian text before the point name, in the same order as
    ''' the VB25 handler.
    ''' </summary>
    Private Sub LinkLabel53_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel53.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB24 - Riyue"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB22ateVB29
        Pontos.FIGURANERVO.Image = My.Resources.VB22ateVB29
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/MERIDIAONOVB21AOVB30.JPG")
        ' p228-2 is the VB24 needling page. The surface file MERIDIAONOVB21AOVB30 is spelled
        ' exactly as in the VB25 handler and must stay that way to load.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p228-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb24.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Wired to LinkLabel54. It is the last of the VC handlers and follows the VC5 pattern of
    ''' loading the rtf before the surface picture.
    ''' </summary>
    Private Sub LinkLabel54_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel54.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VC3 - Zhongji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        ' p280-2 is the VC3 needling page, separate from the p282 pages of VC5 and VC4.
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
    ''' CheckedChanged fires on both ticking and unticking, and also when Checked is set from code.
    ''' PictureBox8 therefore shows the picture for the box changed most recently, even if that box
    ''' was just unticked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        PictureBox8.Image = My.Resources.PALIDA_E_SECA
    End Sub

    ''' <summary>
    ''' This is the handler tied to CheckBox36 by a Handles clause, so any change to CheckBox36
    ''' shows l37.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        PictureBox8.Image = My.Resources.l37
    End Sub

    Private Sub CheckBox36_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.image017
    End Sub

    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        ' Keys.Enter is 13, so Convert.ToChar gives Chr(13), a carriage return. Shift+Enter and
        ' Ctrl+M also produce Chr(13) and are undone here too. Text pasted with line breaks
        ' raises no KeyPress and is not affected.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' The text box inserts the line break. SendKeys queues a Backspace for whichever control
            ' has focus, which removes it. It is processed after this handler returns, not right
            ' away.
            SendKeys.Send("{BACKSPACE}")
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        ' CheckBox4's picture, palidaumida5, is set here whatever the new Checked value is, as
        ' with every other CheckedChanged handler in this file.
        PictureBox8.Image = My.Resources.palidaumida5
    End Sub

    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        ' Each CheckedChanged handler replaces PictureBox8's image outright and nothing stacks.
        ' Ticking two boxes in a row leaves only the second box's picture.
        PictureBox8.Image = My.Resources.a98
    End Sub

    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        ' branco is the resource set by the most wired boxes here: CheckBox23, 30, 31, 39, 46, 48
        ' and 55.
        PictureBox8.Image = My.Resources.branco
    End Sub

    ''' <summary>
    ''' Several boxes map to the same resource (branco, PDVD_149, PDVD_138). With those pictures
    ''' alone you cannot tell which of the boxes was changed.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        ' CheckBox32 also sets PDVD_149, so a change to either box gives the same picture.
        PictureBox8.Image = My.Resources.PDVD_149
    End Sub

    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        ' PDVD_094 here and PDVD_095 on CheckBox58 are separate resources despite their close
        ' names. Each handler names exactly one.
        PictureBox8.Image = My.Resources.PDVD_094
    End Sub

    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_149
    End Sub

    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        ' CheckBox50 also sets PDVD_138, so these two boxes show the same picture.
        PictureBox8.Image = My.Resources.PDVD_138
    End Sub

    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_221
    End Sub

    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        ' CENTRO_DA_LINGUA_VERMELHO is used by this box alone.
        PictureBox8.Image = My.Resources.CENTRO_DA_LINGUA_VERMELHO
    End Sub

    Private Sub CheckBox62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox8.Image = My.Resources.PDVD_169
    End Sub

    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        ' The box-to-picture mapping exists only in these handler bodies. Changing which picture a
        ' box shows means editing its handler, since nothing else looks it up.
        PictureBox8.Image = My.Resources.PDVD_231
    End Sub

    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        PictureBox8.Image = My.Resources.image006
    End Sub

    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_032
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        PictureBox8.Image = My.Resources.a134
    End Sub

    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        PictureBox8.Image = My.Resources.a103
    End Sub

    Private Sub CheckBox49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox49.CheckedChanged
        ' SABURRA_CINZA is set only from CheckBox49.
        PictureBox8.Image = My.Resources.SABURRA_CINZA
    End Sub

    Private Sub CheckBox50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox50.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_138
    End Sub

    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_081
    End Sub

    Private Sub CheckBox52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox52.CheckedChanged
        ' Image228 is referenced by this handler alone. Image219, Image201 and Image245 on later
        ' boxes are separate resources.
        PictureBox8.Image = My.Resources.Image228
    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_147
    End Sub

    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_139
    End Sub

    Private Sub CheckBox53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox53.CheckedChanged
        PictureBox8.Image = My.Resources.l26
    End Sub

    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        PictureBox8.Image = My.Resources.l27
    End Sub

    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox39.CheckedChanged
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox47.CheckedChanged
        PictureBox8.Image = My.Resources.a197
    End Sub

    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox61.CheckedChanged
        ' Only this box shows Image219. It replaces whatever the last changed box put in
        ' PictureBox8.
        PictureBox8.Image = My.Resources.Image219
    End Sub

    Private Sub CheckBox60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox60.CheckedChanged
        PictureBox8.Image = My.Resources.a144
    End Sub

    Private Sub CheckBox55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox55.CheckedChanged
        PictureBox8.Image = My.Resources.branco
    End Sub

    Private Sub CheckBox58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox58.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_095
    End Sub

    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_050
    End Sub

    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_040
    End Sub

    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_213
    End Sub

    Private Sub CheckBox59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox59.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_024
    End Sub

    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox57.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_061
    End Sub

    Private Sub CheckBox56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox56.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_018
    End Sub

    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        ' l7 is one of three l-numbered resources set by wired boxes in this file, along with l26
        ' and l27 on CheckBox53 and CheckBox40.
        PictureBox8.Image = My.Resources.l7
    End Sub

    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_038
    End Sub

    Private Sub CheckBox54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox54.CheckedChanged
        PictureBox8.Image = My.Resources.PDVD_223
    End Sub

    Private Sub CheckBox64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox64.CheckedChanged
        PictureBox8.Image = My.Resources.Image201
    End Sub

    Private Sub CheckBox63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox63.CheckedChanged
        ' CheckBox63 is the last box mapped here. Like every other mapping, its picture stays
        ' until another box in this set changes.
        PictureBox8.Image = My.Resources.Image245
    End Sub

    ''' <summary>
    ''' This must behave the same as the RichTextBox1 handler so both note fields reject line breaks
    ''' the same way. Change both together.
    ''' </summary>
    Private Sub RichTextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox3.KeyPress
        ' The comparison is on the typed character, not the key code, so the numeric keypad Enter,
        ' which also produces Chr(13), is caught too.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            SendKeys.Send("{BACKSPACE}")
        End If
    End Sub

    ''' <summary>
    ''' MouseClick is raised only for clicks on the form's own surface, not on its child controls.
    ''' Clipboard.Clear empties the clipboard for the whole Windows session, not just for this
    ''' application. It is left as it is while another process holds the clipboard open.
    ''' </summary>
    Private Sub Anamnese_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' A double click raises MouseClick before MouseDoubleClick, so the clipboard is cleared twice.
    ''' Clearing an empty clipboard has no further effect.
    ''' </summary>
    Private Sub Anamnese_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDoubleClick
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' For one press, MouseDown comes before MouseClick and MouseUp. A single click on the form
    ''' surface therefore runs LimparClipboard three times in a row through these handlers.
    ''' </summary>
    Private Sub Anamnese_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseEnter is raised again each time the pointer moves back from a child control onto the
    ''' form's own surface, not only when it first enters the window.
    ''' </summary>
    Private Sub Anamnese_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseHover is raised once the pointer has rested over the form surface for the system hover
    ''' time. It then comes after the MouseEnter and MouseMove calls for the same visit.
    ''' </summary>
    Private Sub Anamnese_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseLeave is also raised when the pointer moves from the form surface onto one of its child
    ''' controls, even though it is still inside the window.
    ''' </summary>
    Private Sub Anamnese_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseMove is raised for every pointer movement over the bare form surface, so this handler
    ''' calls LimparClipboard far more often than the others. Any slow work added to that method is
    ''' felt here first.
    ''' </summary>
    Private Sub Anamnese_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' With MouseDown, MouseClick, MouseDoubleClick and MouseUp all wired, a double click runs
    ''' LimparClipboard six times from these handlers: two downs, one click, one double click and
    ''' two ups.
    ''' </summary>
    Private Sub Anamnese_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' ParentChanged is raised only when the form's Parent property is given a different value.
    ''' </summary>
    Private Sub Anamnese_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' PreviewKeyDown is raised on the control that has focus, so this runs only while the form
    ''' itself, and not one of its child controls, holds the focus.
    ''' </summary>
    Private Sub Anamnese_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Scroll is raised only by the form's own scroll bars, which appear when AutoScroll is on and
    ''' the content is larger than the client area.
    ''' </summary>
    Private Sub Anamnese_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Shown is raised once, the first time the form is displayed.
    ''' </summary>
    Private Sub Anamnese_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Validated follows a successful Validating on the form, so this call runs only after
    ''' validation of the form itself has passed.
    ''' </summary>
    Private Sub Anamnese_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' VisibleChanged is raised both when the form appears and when it is hidden. On the first
    ''' display it runs alongside Shown, so LimparClipboard is called twice then.
    ''' </summary>
    Private Sub Anamnese_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        LimparClipboard()
    End Sub

    Private Sub RichTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox2.KeyPress
        ' This is the third copy of the Enter check, alongside RichTextBox1 and RichTextBox3. All
        ' three note fields must be changed together to keep the same behaviour.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            SendKeys.Send("{BACKSPACE}")
        End If
    End Sub

End Class
End Namespace
