''' <summary>
''' Opens a detail view of one acupuncture point for each link clicked on this form. Every LinkLabel
''' handler runs the same steps against the shared Pontos object. It calls LiberarImagensPontos,
''' overwrites the meridian and point captions, assigns four pictures, loads the point's RTF text
''' from the config folder, and shows Pontos modally. Some pictures are read from files under dir
''' with Image.FromFile and others come from compiled My.Resources. Because one Pontos instance
''' serves every handler, each handler sets all seven of those members, so nothing from the
''' previously shown point survives. Several links open the same point through identical handler
''' bodies, so a change to one point's data must be repeated in each copy.
''' </summary>
Public Class tratPC

    ''' <summary>
    ''' This method has no Handles clause and an empty body, so nothing in this class routes a click
    ''' to it and running it has no effect.
    ''' </summary>
    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' LiberarImagensPontos is called before any new picture is assigned, so whatever it does
        ' with the previous point's images happens while they are still attached to Pontos.
        LiberarImagensPontos()
        ' The pericardium meridian caption and the surface picture on the next line are the same
        ' in every PC handler. Only the point caption, dermatome, needle picture, nerve picture
        ' and RTF vary from PC1 to PC9.
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        ' The path is built by plain concatenation. For example, a dir of C:\Acup gives
        ' C:\Acup/imagem/ followed by the file name, which Windows accepts despite the mixed
        ' separators. Image.FromFile throws if the file is missing or is not a readable image, and
        ' the returned Image keeps the file open until it is disposed.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC9 - Zhongchong"
        ' The dermatome and nerve pictures come from embedded resources rather than the disk, so a
        ' missing file cannot break them. Only the surface picture, the needle picture and the RTF
        ' load depend on the folder layout under dir.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC9
        ' LoadFile with RichText throws if the file is missing or is not valid RTF. There is no
        ' exception handling, so a failure here leaves Pontos with the new captions and pictures
        ' but the old text, and the dialog is never shown.
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc9.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks until Pontos is closed, so this handler, and input to this form,
        ' resumes only after the user dismisses the point view.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This body is identical to the LinkLabel3 handler. LinkLabel3, 13, 14 and 21 all open PC9, so
    ''' any edit to PC9's caption, pictures or RTF path must be made in all four.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC9 - Zhongchong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC9
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the third PC9 copy, matching the LinkLabel3 handler line for line.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC9 - Zhongchong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC9
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the fourth PC9 copy, and it keeps the same order of assignments as the other three.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC9 - Zhongchong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC9
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC9
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc9.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' PC8 reuses the dermatomoPC7PC8 and PC7PC8 resources shared with PC7, so editing those
    ''' resources changes both points' views. Its needle picture and RTF file are its own.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC8 - Laogong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoPC7PC8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-4.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC7PC8
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler opens PC7, and the LinkLabel5, 20 and 23 handlers hold the same body.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC7 - Daling"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoPC7PC8
        ' Here the nerve picture is assigned before the needle picture, unlike the PC8 and PC9
        ' handlers. The relative order does not change the result, because each line writes a
        ' different member of Pontos.
        Pontos.FIGURANERVO.Image = My.Resources.PC7PC8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is a duplicate PC7 handler, so it must stay in step with the LinkLabel11 handler.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC7 - Daling"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoPC7PC8
        Pontos.FIGURANERVO.Image = My.Resources.PC7PC8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is another PC7 copy with the same captions, resources, needle file and Pc7.rtf.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC7 - Daling"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoPC7PC8
        Pontos.FIGURANERVO.Image = My.Resources.PC7PC8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the last PC7 copy; four handlers in total lead to this point.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC7 - Daling"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoPC7PC8
        Pontos.FIGURANERVO.Image = My.Resources.PC7PC8
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p192-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' PC5 shares DERMATOMOPC3PC4PC5PC6 with PC3, PC4 and PC6, and shares PC4PC5PC6 with PC4 and
    ''' PC6. Each of those two resources therefore appears in several point views.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC5 - Jianshi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p190-4.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC4PC5PC6
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler opens PC3, and the LinkLabel2 and LinkLabel6 handlers repeat it exactly.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC3 - Quze"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p188-2.JPG")
        ' PC3 has its own nerve resource, pc3, but uses the four-point dermatome resource shared
        ' with PC4 to PC6.
        Pontos.FIGURANERVO.Image = My.Resources.pc3
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is a duplicate PC3 handler, identical to the LinkLabel9 one.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC3 - Quze"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p188-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.pc3
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the third PC3 copy; changes to PC3 must be repeated in the LinkLabel6 and LinkLabel9
    ''' handlers.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC3 - Quze"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p188-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.pc3
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler switches the shared Pontos to the liver meridian. Every member is reassigned,
    ''' so no pericardium caption or picture carries over from an earlier click.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.qualponto.Text = "PONTO: F1 - Dadun"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOF1F2F3F4
        Pontos.FIGURANERVO.Image = My.Resources.F1F2F3F4
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p246-6.JPG")
        ' The config RTF names here are lower case (f1.rtf), while the PC ones start with Pc.
        ' Windows paths ignore case, so both resolve.
        Pontos.rtbdoc.LoadFile(dir & "\config\f1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub


    ''' <summary>
    ''' This handler opens R10 on the kidney meridian, and the LinkLabel8 handler is an exact copy.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R10 - Yingu"
        ' Both R10 handlers reference DERMAROMOR9R10 and R9R10, so renaming either resource means
        ' updating both copies.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMAROMOR9R10
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p174-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R9R10
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' This is the second R10 copy, with the same resources, atlas files and r10.rtf.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R10 - Yingu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMAROMOR9R10
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p174-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.R9R10
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\r10.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' This handler opens BP3 on the spleen/pancreas meridian, using the DermatomoBP1atebp6 and
    ''' bp1atebp6 resources.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP3 - Taibai"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DermatomoBP1atebp6
        Pontos.FIGURANERVO.Image = My.Resources.bp1atebp6
        ' Unlike the other handlers, this one takes the surface picture from the bpmeridiano
        ' resource instead of a file. For BP3, only the needle picture and the RTF are read from
        ' disk.
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p80-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\bp3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub


    ''' <summary>
    ''' This handler opens B14 on the bladder meridian. Its point caption is set before the meridian
    ''' caption, which makes no difference because the two write separate controls.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B14 - Jueyingshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' The surface picture is the meridianoB11aoB49 file, read directly from the imagem folder.
        ' It is the only image file here whose name does not follow the atlas naming.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b14.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' This handler opens VC17 on the conception vessel meridian, using the VC2ateVC22 dermatome
    ''' and nerve resources.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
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
    ''' This handler opens PC4. Its needle picture differs from PC5 and PC6, even though all three
    ''' share the dermatome and nerve resources.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC4 - Ximen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p190-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC4PC5PC6
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler opens PC1, which has dedicated DERMATOMOPC1 and PC1 resources rather than a
    ''' shared group.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.qualponto.Text = "PONTO: PC1 - Tianchi"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC1
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p188-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC1
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler opens PC6. Only the point caption, the needle picture and the RTF file
    ''' distinguish it from the PC4 and PC5 handlers.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC6 - Neiguan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p190-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC4PC5PC6
        ' Pc6.rtf must exist in the config folder under dir. A missing or invalid file raises an
        ' exception before ShowDialog runs, so the view does not open.
        Pontos.rtbdoc.LoadFile(dir & "\config\Pc6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
End Class
