' Each link handler fills the shared Pontos form with one point's meridian caption, point caption,
' four pictures and an RTF description, then shows that form modally. Every handler follows the
' same order: it calls LiberarImagensPontos, assigns the display fields, loads the RTF, and calls
' ShowDialog last. The pictures come from two places. Some are embedded resources and the rest are
' files under Module1.dir, whose folders and names are built by concatenation. consti walks the
' rows of the pontostratado list and compares each row's third column against four fixed labels.
Option Strict Off
Option Explicit On
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

	Private Sub pontostratado_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Scans every row of pontostratado and tests the text of its third column against four labels.
    ''' Each test is a separate If rather than ElseIf, so every row is compared with all four labels
    ''' even after one matches.
    ''' </summary>
    Private Sub consti()

        Dim total As Integer
        Dim a As String
        Dim mit As Integer

        ' total is the last valid index, not the count. With three rows it is 2 and mit takes 0, 1
        ' and 2. With an empty list it is -1, so the loop body never runs.
        total = pontostratado.Items.Count - 1

        a = "2"

        For mit = 0 To total

            ' SubItems(2) is the third column, because index 0 is the item itself. Any row with
            ' fewer than three subitems makes this indexer throw ArgumentOutOfRangeException and
            ' ends the scan.
            If pontostratado.Items.Item(mit).SubItems(2).Text = "Constitucional - Tipo I" Then

            End If

            ' The = operator compares the whole text, so a row reading "Constitucional - Tipo II"
            ' matches only this test and not the "Tipo I" test above, even though one label is a
            ' prefix of the other.
            If pontostratado.Items.Item(mit).SubItems(2).Text = "Constitucional - Tipo II" Then

            End If

            If pontostratado.Items.Item(mit).SubItems(2).Text = "Constitucional - Tipo III" Then

            End If

            If pontostratado.Items.Item(mit).SubItems(2).Text = "Constitucional - Tipo IV" Then

            End If

        Next mit


    End Sub


    ''' <summary>
    ''' Shows point P6 of the lung meridian. The dermatome and nerve figures come from embedded
    ''' resources, and the surface and needle figures are read from image files on disk.
    ''' </summary>
    Private Sub LinkLabel32_LinkClicked(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' This must come before the assignments below. If it ran after them, it would clear the
        ' pictures this handler has just set.
        LiberarImagensPontos()
        ' Every handler assigns all seven display fields of Pontos before opening it. A handler
        ' that skipped a picture would leave it blank, as LiberarImagensPontos clears all four.
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        ' The path is Module1.dir followed by a relative part. If dir were "C:\App", the path
        ' would be "C:\App/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG", which Windows
        ' accepts despite the mixed separators. Image.FromFile throws FileNotFoundException for a
        ' missing file and OutOfMemoryException for a file that is not a readable image, and it
        ' keeps the file locked until the image is disposed.
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P6 - Kongzui"
        ' Resource properties read from the assembly instead of the disk, so these two assignments
        ' cannot fail because a file is missing.
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOP5P6
        Pontos.FIGURANERVO.Image = My.Resources.Resources.p5p6
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p24-4.JPG")
        ' LoadFile replaces all the text left over from the previously shown point. It throws if
        ' the file is missing or, with the RichText stream type, if the content is not valid RTF.
        ' If it throws, ShowDialog is never reached.
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\P6.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        ' ShowDialog blocks until the user closes Pontos, so this handler returns only after the
        ' dialog is dismissed. Because every field was set before this call, the dialog opens
        ' showing only this point.
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows pericardium point PC4. Its assignments come in a different order from the P6 handler,
    ''' which is harmless because each assignment touches a different control.
    ''' </summary>
    Private Sub LinkLabel33_LinkClicked(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC4 - Ximen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p190-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.Resources.PC4PC5PC6
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\Pc4.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows heart point C6, using the same steps as the P6 handler with its own captions,
    ''' resources and files.
    ''' </summary>
    Private Sub LinkLabel34_LinkClicked(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C6 - Yinxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.Resources.C4C5C6C7
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p98-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\C6.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows spleen/pancreas point BP8. Here the surface figure also comes from a resource, so only
    ''' the needle image and the RTF depend on files under Module1.dir.
    ''' </summary>
    Private Sub LinkLabel35_LinkClicked(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP8 - Diji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.Dermatomobp6atebp9
        Pontos.FIGURANERVO.Image = My.Resources.Resources.bp6atebp9
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.Resources.bpmeridiano
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p84-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\bp8.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows liver point F6. The surface and needle images come from two different atlas pages,
    ''' p244-4 and p248-2.
    ''' </summary>
    Private Sub LinkLabel36_LinkClicked(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.qualponto.Text = "PONTO: F6 - Zhongdu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoF5F6F7
        Pontos.FIGURANERVO.Image = My.Resources.Resources.F5F6F7
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-4.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p248-2.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\f6.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows kidney point R5. Only the captions and file names differ from the neighbouring
    ''' handlers.
    ''' </summary>
    Private Sub LinkLabel31_LinkClicked(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R5 - Shuiquan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.Resources.R2AOR8
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p170-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\r5.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows large intestine point IG7. The dermatome and nerve resources chosen here cover a range
    ''' of points, so another handler for a nearby point could assign the same two resources.
    ''' </summary>
    Private Sub LinkLabel30_LinkClicked(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG7 - Wenliu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOIG6IG7IG8IG9IG10IG11IG12
        Pontos.FIGURANERVO.Image = My.Resources.Resources.IG6IG7IG8IG9IG10IG11IG12
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p36-6.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\ig7.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows triple heater point TA7. The needle image is assigned before the nerve figure, and the
    ''' order is irrelevant for the same reason as in the PC4 handler.
    ''' </summary>
    Private Sub LinkLabel29_LinkClicked(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        Pontos.qualponto.Text = "PONTO: TA7 - Huizong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOTA5TA6TA7TA8TA9
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p200-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.Resources.TA5TA6TA7TA8TA9
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\ta7.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows small intestine point ID6, with the surface image from page p102-3 and the needle
    ''' image from page p106-2.
    ''' </summary>
    Private Sub LinkLabel28_LinkClicked(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID6 - Yanglao"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.Resources.ID1ateID6
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p106-2.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\id6.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows stomach point E34, with the surface image from page p46-2 and the needle image from
    ''' page p70-8.
    ''' </summary>
    Private Sub LinkLabel27_LinkClicked(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E34 - Liangqiu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOE34E33E32E31
        Pontos.FIGURANERVO.Image = My.Resources.Resources.E34E33E32E31
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p70-8.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\e34.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows gall bladder point VB36. It sets the point caption before the meridian caption, and
    ''' both are only read once ShowDialog runs.
    ''' </summary>
    Private Sub LinkLabel26_LinkClicked(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VB36 - Waiqiu"
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-4.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.Resources.VB34ateVB39
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p236-2.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\vb36.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B63. Its surface figure is meridianoB60aoB67.JPG instead of an atlas
    ''' page, so that file must exist in the imagem folder next to the atlas images.
    ''' </summary>
    Private Sub LinkLabel25_LinkClicked(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B63 - Jinmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p160-2.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b63.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B13, the first of nine bladder handlers that assign identical meridian
    ''' text, dermatome and nerve resources and surface file. Only the point caption, the needle
    ''' page and the RTF name differ, so changing a shared figure means editing each of these
    ''' handlers.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B13 - Feishu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        ' If this read or a later step throws, the handler stops partway. Pontos keeps the fields
        ' already assigned and is not shown, and the leftover pictures stay until the next
        ' LiberarImagensPontos call.
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-8.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b13.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B14 from LinkLabel1. The link numbers do not follow the point order, so
    ''' the label number says nothing about the point it opens.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B14 - Jueyingshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        ' The needle pages for neighbouring bladder points differ only by a suffix: p128-8 for
        ' B13, p128-6 here and p128-4 for B15. A wrong suffix shows another point's needle picture
        ' without raising any error.
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-6.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b14.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B15, with the same shared bladder figures and its own needle page and
    ''' b15.rtf.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B15 - Xinshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b15.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B20 from LinkLabel3. The next label, LinkLabel4, opens B18, which comes
    ''' before it on the meridian.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B20 - Pishu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p132-5.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b20.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows bladder point B18. Only the caption, needle page p130-4 and b18.rtf distinguish it
    ''' from the other bladder handlers.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B18 - Ganshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p130-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b18.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B23. Its caption text is the only place where the point's name appears,
    ''' since the RTF file is named by code alone.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, _
                                        ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B23 - Shenhu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p134-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b23.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B25, whose needle image comes from page p136-6. That page is shared with
    ''' B27, which uses suffix 2 instead.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B25 - Dachangshu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p136-6.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b25.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows bladder point B22 from LinkLabel7, which follows the B25 link in label numbering even
    ''' though B22 comes earlier on the meridian.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B22 - Sanjiaoshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p134-6.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b22.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows bladder point B27, the last handler here, following the same clear, assign, load and
    ''' show sequence as all the others.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B27 - Xiaochangshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = System.Drawing.Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p136-2.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir & "\config\b27.rtf", System.Windows.Forms.RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub
End Class
