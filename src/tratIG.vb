''' <summary>
''' Opens the shared Pontos dialog for one acupuncture point per link label. Each LinkClicked
''' handler sets a meridian caption and a point caption, two pictures from My.Resources, two JPEG
''' pictures read from disk under dir, and an RTF text, then shows Pontos modally. Every handler
''' keeps the same order: LiberarImagensPontos first, then the assignments, and ShowDialog last, so
''' the dialog appears only after all its content is set. The handlers keep no state of their own,
''' since all of it lives on Pontos and in the files under dir. Several link labels fill Pontos with
''' identical content and act as alternative entry points to the same point.
''' </summary>
Public Class tratIG

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows point IG11. LinkLabel21 and LinkLabel11 assign the same captions, files and resources,
    ''' so a change to the IG11 content has to be repeated in all three handlers.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Runs before any control on Pontos is reassigned. A Form closed after ShowDialog is
        ' hidden rather than disposed, so at this moment Pontos still holds what the previous
        ' click put there.
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.qualponto.Text = "PONTO: IG11 - Quchi"
        ' Uses the same dermatome and nerve resource pair as the IG6 and IG7 handlers, so changing
        ' this resource changes all of them.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOIG6IG7IG8IG9IG10IG11IG12
        ' The path is built by concatenation, so with dir = C:\App it becomes
        ' C:\App/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG. Windows accepts the mixed
        ' separators. Image.FromFile throws FileNotFoundException for a missing file and
        ' OutOfMemoryException for an unreadable image, and either one ends the handler before
        ' ShowDialog.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.IG6IG7IG8IG9IG10IG11IG12
        ' Image.FromFile keeps the JPEG file open for as long as the returned Image is alive. This
        ' is why every handler calls LiberarImagensPontos before loading new files.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p38-6.JPG")
        ' RichTextBox.LoadFile with RichTextBoxStreamType.RichText replaces the whole text of
        ' rtbdoc. It throws ArgumentException if ig11.rtf is not valid RTF and IOException if the
        ' file cannot be opened.
        Pontos.rtbdoc.LoadFile(dir & "\config\ig11.rtf", RichTextBoxStreamType.RichText)
        ' Blocks until the user closes Pontos. The returned DialogResult is not read, so the way
        ' the dialog is closed does not matter here.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG5, with the same content as LinkLabel12 and LinkLabel2. The three handlers
    ''' must be kept in step when the IG5 files or captions change.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.qualponto.Text = "PONTO: IG5 - Yangxi"
        ' IG1 through IG5 share one dermatome and nerve resource pair. Only the needle picture and
        ' the RTF file tell these points apart inside Pontos.
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        ' The needle picture is the page that differs per point. For IG5 it is p34-6, while IG2
        ' uses p32-6 and IG4 uses p34-8.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p34-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG2. LinkLabel20 and LinkLabel9 assign exactly the same values, so the three
    ''' handlers are interchangeable entry points.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        ' The superficial picture is set before the point caption here, unlike in the IG11
        ' handlers. The order of the assignments makes no visible difference, because nothing is
        ' shown until ShowDialog.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG2 - Erjian"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-6.JPG")
        ' ig2.rtf is read from the config folder on every click, so edits to that file show up the
        ' next time the link is clicked, without a restart.
        Pontos.rtbdoc.LoadFile(dir & "\config\ig2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same content as LinkLabel5. Two links on this form therefore open an identical IG2 dialog.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        ' The p30-2 superficial picture is the same file for every Intestino Grosso handler.
        ' Replacing that single JPEG changes all of these dialogs at once.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG2 - Erjian"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third entry point for IG2, with the same values as LinkLabel5 and LinkLabel20.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG2 - Erjian"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        ' A missing p32-6.JPG makes this handler throw after the earlier assignments have already
        ' run. In that case Pontos keeps the partial content and is not shown.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig2.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG11, with the same content as LinkLabel3.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        ' The point caption is the only text that separates points on the same meridian, because
        ' the meridian caption on the line above is repeated unchanged in every Intestino Grosso
        ' handler.
        Pontos.qualponto.Text = "PONTO: IG11 - Quchi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOIG6IG7IG8IG9IG10IG11IG12
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.IG6IG7IG8IG9IG10IG11IG12
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p38-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig11.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG11, with the same content as LinkLabel3 and LinkLabel21.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.qualponto.Text = "PONTO: IG11 - Quchi"
        ' The resource name is written here in lower case. Visual Basic identifiers are not
        ' case-sensitive, so this resolves to the same My.Resources property as
        ' DERMATOMOIG6IG7IG8IG9IG10IG11IG12 in the other IG11 handlers.
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG6IG7IG8IG9IG10IG11IG12
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.IG6IG7IG8IG9IG10IG11IG12
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p38-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig11.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG5, with the same content as LinkLabel6 and LinkLabel2.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.qualponto.Text = "PONTO: IG5 - Yangxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p34-6.JPG")
        ' Loads ig5.rtf, the same file as the other two IG5 handlers, so all three show identical
        ' text.
        Pontos.rtbdoc.LoadFile(dir & "\config\ig5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Third entry point for IG5. Its lines match LinkLabel12 in both content and order.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.qualponto.Text = "PONTO: IG5 - Yangxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        ' The needle picture p34-6 is shared by the three IG5 handlers and is different from the
        ' p34-8 file used for IG4.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p34-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG7. It uses the same resource pair as IG6 and IG11 but its own needle picture,
    ''' p36-6, and its own RTF file, ig7.rtf.
    ''' </summary>
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG7 - Wenliu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOIG6IG7IG8IG9IG10IG11IG12
        Pontos.FIGURANERVO.Image = My.Resources.IG6IG7IG8IG9IG10IG11IG12
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p36-6.JPG")
        ' Each point has its own RTF file named after the point code in lower case. Here IG7 maps
        ' to ig7.rtf.
        Pontos.rtbdoc.LoadFile(dir & "\config\ig7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG4, with the same content as LinkLabel23.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG4 - Hegu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        ' IG4 uses needle page p34-8. The nearby IG5 and IG6 handlers use p34-6 and p34-4, so the
        ' page number alone does not identify the point.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p34-8.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second entry point for IG4, with values identical to LinkLabel15.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG4 - Hegu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p34-8.JPG")
        ' Both IG4 handlers read ig4.rtf, so editing that single file updates the text behind both
        ' links.
        Pontos.rtbdoc.LoadFile(dir & "\config\ig4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG20. It is the only Intestino Grosso handler here that uses its own resource
    ''' pair, DERMATOMOIG20 and IG20, instead of a pair shared by a range of points.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG20 - Yingxiang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOIG20
        Pontos.FIGURANERVO.Image = My.Resources.IG20
        ' Needle page p44-4 belongs only to IG20. The superficial p30-2 image above is still the
        ' one shared by the whole meridian.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p44-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig20.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG6, with the same resource pair as IG7 and IG11 and its own needle page, p34-4.
    ''' </summary>
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG6 - Pianli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOIG6IG7IG8IG9IG10IG11IG12
        Pontos.FIGURANERVO.Image = My.Resources.IG6IG7IG8IG9IG10IG11IG12
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p34-4.JPG")
        ' Reads ig6.rtf. If the file is missing, LoadFile throws and the dialog is not opened.
        Pontos.rtbdoc.LoadFile(dir & "\config\ig6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG3, which uses the IG1 to IG5 resource pair and needle page p32-4.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG3 - Sanjian"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        ' IG3 and IG2 share page 32 of the needle series but use different image numbers, -4 and
        ' -6. Both files must exist under imagem.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\ig3.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point IG1, the last Intestino Grosso handler. Its needle picture is p32-8, and it
    ''' shares the resource pair of IG2 to IG5.
    ''' </summary>
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG1 - Shangyang"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoIG1IG2IG3IG4IG5
        Pontos.FIGURANERVO.Image = My.Resources.IG1IG2IG3IG4IG5
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p32-8.JPG")
        ' Reads ig1.rtf. The naming rule for the file is the same as for the other points.
        Pontos.rtbdoc.LoadFile(dir & "\config\ig1.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point E36, on a different meridian. The meridian caption, resource pair, superficial
    ''' picture p46-2 and needle page p70-4 all differ from the Intestino Grosso handlers.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E36 - Zusanli"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE40E39E38E37E36E35
        Pontos.FIGURANERVO.Image = My.Resources.E40E39E38E37E36E35
        ' The Estômago handlers do not share a superficial picture. E36 uses p46-2, while E25
        ' below uses a separately named file.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p70-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e36.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point E25, which uses the DERMATOMOE13AOE30 and E13ateE30 resources.
    ''' </summary>
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E25 - Tianshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE13AOE30
        Pontos.FIGURANERVO.Image = My.Resources.E13ateE30
        ' This superficial file name extends the p46-2 name with a suffix, so it is a separate
        ' file on disk that must exist alongside p46-2.JPG.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2do1ate31.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p64-6.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\e25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point ID5, with the same content as LinkLabel8.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID5 - Yanggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        ' The ID handlers use superficial page p102-3 and needle page p106-4, both read from the
        ' imagem folder under dir.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p106-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\id5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Second entry point for ID5, with values identical to LinkLabel4.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID5 - Yanggu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6
        ' Written with a lower-case p. Visual Basic identifiers are not case-sensitive, so this
        ' sets the same Pontos object as the other lines.
        pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p106-4.JPG")
        Pontos.rtbdoc.LoadFile(dir & "\config\id5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point B66. Its superficial picture comes from meridianoB60aoB67.JPG instead of the
    ''' atlas series.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B66 - Zutonggu"
        ' Both resource names start with a lower-case b. They are resolved without regard to case,
        ' like every other Visual Basic identifier.
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p162-2.JPG")
        ' Reads b66.rtf, following the same naming rule of the point code in lower case.
        Pontos.rtbdoc.LoadFile(dir & "\config\b66.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows point B25, with the dermatomoB30aB11 and B30aB11 resources and a second meridian
    ''' picture, meridianoB11aoB49.JPG.
    ''' </summary>
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B25 - Dachangshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir & "/imagem/meridianoB11aoB49.JPG")
        ' Needle page p136-6 belongs only to B25. As in every handler, it is loaded with
        ' Image.FromFile, which keeps the file open until LiberarImagensPontos runs on the next
        ' click.
        Pontos.agulha.Image = Image.FromFile(dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p136-6.JPG")
        ' This is the last step before ShowDialog. If b25.rtf fails to load, the exception leaves
        ' Pontos filled with B25 images but without its text, and the dialog is not shown.
        Pontos.rtbdoc.LoadFile(dir & "\config\b25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
End Class
