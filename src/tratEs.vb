''' <summary>
''' Each link label here opens the Pontos dialog for one acupuncture point, named in the captions it
''' sets. A handler first calls LiberarImagensPontos, then writes the meridian and point captions.
''' It takes the dermatome and nerve pictures from My.Resources, loads the surface and needle
''' pictures from JPG files and reads the point's text from an RTF file, all under the folder held
''' in dir. It then shows Pontos modally. Every handler sets all seven Pontos fields before
''' ShowDialog, so the dialog never shows a value left over from an earlier link. Some links open
''' the same point with identical code.
''' </summary>
Public Class tratEs

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens point E41. LinkLabel21 and LinkLabel12 run the same body, so a change to E41's content
    ''' must be repeated in all three handlers. The needle picture comes from a shared atlas file
    ''' rather than a file named after the point.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' This call comes before any new image is assigned, so whatever it does to the Pontos
        ' pictures happens before they are replaced.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E41 - Jiexi"
        ' Every handler for E41 to E45 assigns this same dermatome and nerve resource pair, so
        ' changing the pair affects all five points.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        ' Image.FromFile throws FileNotFoundException when the JPG is missing, and the handler
        ' stops before ShowDialog. GDI+ also keeps the file open for as long as the returned Image
        ' is alive.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p74-4.JPG")
        ' Windows accepts both "/" and "\" as separators, so this path and the image paths above
        ' resolve under the same dir folder. With RichText the file must be valid RTF, or LoadFile
        ' throws ArgumentException. When it loads, it replaces the whole current content of
        ' rtbdoc.
        Pontos.rtbdoc.LoadFile(dir & "\config\e41.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog blocks this click handler until the user closes Pontos. Every field must
        ' therefore be filled before this line, because nothing set after it would be visible in
        ' the dialog.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E43. LinkLabel2 and LinkLabel13 have identical bodies, and all three read
    ''' e43.JPG and e43.rtf.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E43 - Xiangu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        ' Unlike E41, E43 has its own needle picture file named after the point.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/e43.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e43.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E45, the same as LinkLabel20 and LinkLabel10.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E45 - Lidui"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        ' The needle picture is set before the surface picture here. The order among these
        ' assignments does not matter, because nothing is displayed until ShowDialog.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/e45.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e45.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Duplicate of the E43 handler for LinkLabel6. It sets the same captions and loads the same
    ''' files, so edits must be mirrored there and in LinkLabel13.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E43 - Xiangu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/e43.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e43.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third copy of the E43 handler. A missing e43.JPG or e43.rtf makes all three E43 links fail
    ''' alike.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E43 - Xiangu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/e43.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e43.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second copy of the E41 handler. It shares the atlas needle file with LinkLabel3 and
    ''' LinkLabel12.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E41 - Jiexi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p74-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third copy of the E41 handler, identical to LinkLabel3 and LinkLabel21.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E41 - Jiexi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p74-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second copy of the E45 handler. Like LinkLabel5, it assigns agulha before FIGURASUPERFICIAL.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E45 - Lidui"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/e45.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e45.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third copy of the E45 handler, reading e45.JPG and e45.rtf.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E45 - Lidui"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/e45.JPG")
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e45.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E34. It uses a different dermatome and nerve resource pair from the E41 to E45
    ''' group. It keeps the same surface file that most stomach-meridian handlers here load.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E34 - Liangqiu"
        ' The resource pair is chosen per group of points, not per point. E34 is the only handler
        ' in this file that uses this pair.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE34E33E32E31
        Pontos.FIGURANERVO.Image = My.Resources.E34E33E32E31
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p70-8.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e34.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E1, the one stomach-meridian handler here that loads a different surface file.
    ''' It also uses its own dermatome and nerve pair.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E1 - Chengqi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoE1ateE8
        Pontos.FIGURANERVO.Image = My.Resources.E1ateE8
        ' This surface file name differs from the one the other stomach points load, so renaming
        ' either file affects different handlers.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2do1ate31.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p48-7.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E42. LinkLabel23 has the same body, so both must change together.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E42 - Chongyang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        ' E42 takes its needle picture from an atlas file shared by name pattern with E41, not
        ' from a point-named file like e43.JPG.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p74-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e42.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copy of the E42 handler for LinkLabel14, loading e42.rtf.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E42 - Chongyang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p74-2.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e42.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E40. It shares its dermatome and nerve resource pair with the E36 handler below.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E40 - Fenglong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE40E39E38E37E36E35
        Pontos.FIGURANERVO.Image = My.Resources.E40E39E38E37E36E35
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        ' The needle picture for E40 comes from an atlas file distinct from the one E36 uses,
        ' though both share the surface image.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p74-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e40.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E36 with the same dermatome and nerve pair as E40. Only the caption, the needle
    ''' picture and the RTF file differ.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E36 - Zusanli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE40E39E38E37E36E35
        Pontos.FIGURANERVO.Image = My.Resources.E40E39E38E37E36E35
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p70-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e36.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point E44, the only E44 link in this form. It uses the shared E41 to E45 resource
    ''' pair.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E44 - Neiting"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE45E44E43E42E41
        Pontos.FIGURANERVO.Image = My.Resources.E45E44E43E42E41
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        ' E44 has a point-named needle file, as E43 and E45 do.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/e44.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e44.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point VB41 on a different meridian. LinkLabel8 runs the same body, so the two must
    ''' change together.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        ' The point caption is set before the meridian caption here. Both are written before
        ' ShowDialog, so the order has no visible effect.
        Pontos.qualponto.Text = "PONTO: VB41 - Zulinqi"
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        ' The surface picture is assigned between the two resource images. Any order works, as
        ' long as every field is set before the dialog opens.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p240-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point IG1. Its surface picture is loaded before the point caption is written. That
    ''' order is harmless, because Pontos is not visible until ShowDialog.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG1 - Shangyang"
        ' The dermatome and nerve pair for IG1 is used by no other handler in this file.
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-8.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copy of the VB41 handler for LinkLabel4. Besides the body, the one difference is a trailing
    ''' blank line.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VB41 - Zulinqi"
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB44ateVB40
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.VB44ateVB40
        ' A missing needle or surface file throws before ShowDialog. Both VB41 links would then
        ' fail the same way.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p240-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\vb41.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens point B21. Its surface picture comes from a file named apart from the atlas series the
    ''' other handlers use.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B21 - Weishu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' This surface file is the only one here not named in the atlas series, so it must exist
        ' separately under the imagem folder.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p132-3.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\b21.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point VC12. As in the IG1 handler, the surface picture is assigned before the point
    ''' caption, with no visible effect because the dialog is still hidden.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Vaso Concepção - Ren"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p278-2.JPG")
        Pontos.qualponto.Text = "PONTO: VC12 - Zhongwan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVC2ateVC22
        Pontos.FIGURANERVO.Image = My.Resources.VC2ateVC22
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p286-2.JPG")
        ' The RTF name mixes cases. File names on Windows file systems normally match regardless
        ' of case, so this still finds vc12.rtf.
        Pontos.rtbdoc.LoadFile(dir & "\config\vC12.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens point ID5. Like the VB41 handlers, it sets the point caption before the meridian
    ''' caption, then follows the same load-then-ShowDialog sequence as every other link.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: ID5 - Yanggu"
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p106-4.JPG")
        ' A failure to load id5.rtf throws before ShowDialog, leaving Pontos unshown with its
        ' captions and pictures already changed.
        Pontos.rtbdoc.LoadFile(dir & "\config\id5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

End Class
