''' <summary>
''' Fills the shared Pontos form with one point's content and shows it modally whenever one of this
''' form's link labels is clicked. Every handler follows the same order: it calls
''' LiberarImagensPontos, writes the meridian and point captions into qualmeridiano and qualponto,
''' and assigns the four picture boxes FIGURADERMATOMO, FIGURANERVO, FIGURASUPERFICIAL and agulha,
''' either from compiled resources or from JPG files under dir &amp; "/imagem/". It then loads an
''' RTF document from dir &amp; "\config\" into rtbdoc and finally calls ShowDialog. Pontos is
''' reached through its VB default instance, so the same form object is reused across clicks, and
''' each handler overwrites both captions, all four images and the document, so nothing from the
''' previous point stays on screen. Several links open the same point with identical code, so
''' changing one point's content means editing every handler that shows it.
''' </summary>
Public Class tratR
    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows point R7. LinkLabel21 and LinkLabel10 run exactly the same statements, so any change
    ''' to R7's captions, images or document must be made in all three handlers.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Runs before any control on Pontos is touched, so whatever it does to the form happens
        ' before the new captions, images and document are assigned.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R7 - Fuliu"

        ' Resource images are compiled into the assembly and cannot be missing at run time. The
        ' two FromFile calls below depend on files under dir: a missing file raises
        ' FileNotFoundException and a file that is not a valid image raises OutOfMemoryException.
        ' Either one ends the handler before ShowDialog and leaves the form only partly updated.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        ' Image.FromFile keeps the JPG open for as long as the returned Image is alive, so the
        ' file stays in use while the picture box holds it.
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p172-7.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        ' The same superficial image p166-2 is used by the R2, R3, R4, R5, R7 and R10 handlers. R1
        ' uses p166-1 and R22 uses p166-5.
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")

        ' The config path uses backslashes and the image paths use forward slashes. Windows path
        ' handling accepts both separators, so both forms resolve under dir. LoadFile with
        ' RichText replaces the whole previous content of rtbdoc and throws ArgumentException if
        ' the file is not valid RTF.
        Pontos.rtbdoc.LoadFile(dir & "\config\r7.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks until the user closes Pontos, so this handler returns only after that.
        ' A form shown modally is hidden rather than disposed when closed, which lets the default
        ' instance be filled and shown again on the next click.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Duplicate of the R7 handler above, with the same texts, resources, files and document.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R7 - Fuliu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p172-7.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")

        Pontos.rtbdoc.LoadFile(dir & "\config\r7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' A third copy of the R7 handler, identical to the two above.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R7 - Fuliu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p172-7.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")

        Pontos.rtbdoc.LoadFile(dir & "\config\r7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point P8 and is the only handler here that uses the lung-meridian caption. The
    ''' resources DERMATOMOP7P8P9 and P6P7P8P9 are used by this handler alone in this class.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        Pontos.qualponto.Text = "PONTO: P8 - Jingqu - METAL"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP7P8P9
        Pontos.FIGURANERVO.Image = My.Resources.P6P7P8P9
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p26-4.JPG")
        ' Unlike the other handlers, this file name is upper case. File lookup on Windows is
        ' normally case-insensitive, so it resolves the same way as a lower-case name would.
        Pontos.rtbdoc.LoadFile(dir & "\config\P8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows point R3. LinkLabel2, LinkLabel23 and LinkLabel11 repeat these statements exactly,
    ''' making four entry points for the same content.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R3 - Taixi"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        ' The needle image p168-2 is the only visual that separates R3 from the other R2 to R8
        ' handlers. The dermatome, nerve and superficial images are shared among them.
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-2.JPG")
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Second of the four identical R3 handlers.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R3 - Taixi"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-2.JPG")
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Third of the four identical R3 handlers.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R3 - Taixi"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-2.JPG")
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Fourth of the four identical R3 handlers.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R3 - Taixi"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-2.JPG")
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows point BP3. LinkLabel8 repeats it exactly. Three of its four pictures come from
    ''' resources, so only the needle JPG and bp3.rtf depend on files existing under dir.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP3 - Taibai"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        ' The superficial picture comes from the compiled resource bpmeridiano here, where most
        ' other handlers load it from disk.
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p80-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\bp3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Identical copy of the BP3 handler above.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP3 - Taibai"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p80-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\bp3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows point R1. LinkLabel15, LinkLabel20 and LinkLabel13 repeat it exactly. R1 uses its own
    ''' resources DERMATOMOR1 and R1 rather than the R2AOR8 pair shared by R2 to R8.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R1 - Yongquan"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR1
        Pontos.FIGURANERVO.Image = My.Resources.R1
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-1.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second of the four identical R1 handlers.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R1 - Yongquan"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR1
        Pontos.FIGURANERVO.Image = My.Resources.R1
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-1.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Third of the four identical R1 handlers.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R1 - Yongquan"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR1
        Pontos.FIGURANERVO.Image = My.Resources.R1
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-1.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Fourth of the four identical R1 handlers.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R1 - Yongquan"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR1
        Pontos.FIGURANERVO.Image = My.Resources.R1
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-1.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows point F1 and is the only liver-meridian handler in this class. It uses the
    ''' DERMATOMOF1F2F3F4 and F1F2F3F4 resources along with two atlas JPGs.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.qualponto.Text = "PONTO: F1 - Dadun"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF1F2F3F4
        Pontos.FIGURANERVO.Image = My.Resources.F1F2F3F4
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-2.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p246-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\f1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows point B23. Here qualponto is set before qualmeridiano. The order does not matter,
    ''' because nothing is displayed until ShowDialog runs after all assignments.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()


        Pontos.qualponto.Text = "PONTO: B23 - Shenhu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' This superficial image comes from a separately named file, meridianoB11aoB49.JPG, rather
        ' than the atlas series. Renaming or moving it breaks only this handler.
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p134-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b23.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows point VB25. Its superficial JPG MERIDIAONOVB21AOVB30.JPG is loaded by this handler
    ''' alone, and its dermatome and nerve pictures come from the VB22ateVB29 resource pair.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()

        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.qualponto.Text = "PONTO: VB25 - Jingmen"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB22ateVB29
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/MERIDIAONOVB21AOVB30.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB22ateVB29
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p230-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub
    ''' <summary>
    ''' Shows point R5. It shares the R2AOR8 resources and the p166-2 superficial image with the
    ''' other R2 to R8 handlers. Only the needle image p170-4 and r5.rtf are specific to it.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R5 - Shuiquan"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p170-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


    ''' <summary>
    ''' Shows point R22, using the dermatomoR11ateR27 and R11ateR27 resources. Both of its JPGs,
    ''' p182-6 and p166-5, are loaded by this handler alone.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R22 - Bulang"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoR11ateR27
        Pontos.FIGURANERVO.Image = My.Resources.R11ateR27
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p182-6.JPG")
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-5.JPG")


        Pontos.rtbdoc.LoadFile(dir & "\config\r22.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


    ''' <summary>
    ''' Shows point R4. Apart from the needle image p170-6 and r4.rtf, it is the same as the other
    ''' R2 to R8 handlers.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R4 - Dazhong"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p170-6.JPG")
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point R2. Apart from the needle image p168-4 and r2.rtf, it is the same as the other
    ''' R2 to R8 handlers.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R2 - Rangu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p168-4.JPG")
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point R10. It uses the DERMAROMOR9R10 and R9R10 resources, spelled as they stand,
    ''' together with the shared superficial image p166-2. A missing resource name here would fail
    ''' at compile time, not at run time.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R10 - Yingu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMAROMOR9R10
        Pontos.agulha.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p174-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R9R10
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

End Class
