' Code behind the Anamnese form for its treated-points list and for a set of link labels that each
' open the Pontos window on one acupuncture point. Double-clicking a row in pontostratado stores
' the trimmed first-column text of the selection in Module1.mostraponto and then calls mostra.
' Every LinkLabel handler first calls LiberarImagensPontos, then fills captions, pictures and RTF
' text on Pontos, and ends with ShowDialog. The steps in between vary in order from handler to
' handler. The handlers share only Module1.dir and the one Pontos window, so each click overwrites
' everything the previous one left there.
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every row of pontostratado and compares its third column with the four "Constitucional
    ''' - Tipo" labels; it reads the list only and changes neither the list nor any field.
    ''' </summary>
    Private Sub consti()
        Dim item As Integer
        Dim numero As Integer
        ' Count - 1 is the last valid row index; with an empty list numero is -1, so the For loop
        ' runs zero times and no row is touched.
        numero = pontostratado.Items.Count - 1
        Dim byt As Byte
        Dim s As String
        s = "2"
        For item = 0 To numero
            ' SubItems(2) is the third column; a row with fewer than three columns makes this
            ' index throw ArgumentOutOfRangeException. The comparison is an exact string match, so
            ' a label with extra spaces matches none of the four.
            If pontostratado.Items.Item(item).SubItems(2).Text = "Constitucional - Tipo I" Then
            End If
            If pontostratado.Items.Item(item).SubItems(2).Text = "Constitucional - Tipo II" Then
            End If
            If pontostratado.Items.Item(item).SubItems(2).Text = "Constitucional - Tipo III" Then
            End If
            If pontostratado.Items.Item(item).SubItems(2).Text = "Constitucional - Tipo IV" Then
            End If
        Next
    End Sub
    ''' <summary>
    ''' Hands the double-clicked point's code to the display routine through Module1.mostraponto,
    ''' the one value this handler sets.
    ''' </summary>
    Private Sub pontostratado_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pontostratado.DoubleClick
        Dim s As String
        Dim byt As Byte
        s = "0"
        ' CByte("0") gives column index 0, the first column. Trim strips leading and trailing
        ' spaces from the returned text, so " P6 " is stored as "P6".
        Module1.mostraponto = Trim(GetSelectedColumnItemsInListView(pontostratado, CByte(s)))

        ' mostra is called only after Module1.mostraponto holds the new selection, so it never
        ' runs with the previous row's value.
        mostra()
    End Sub

    ''' <summary>
    ''' Opens Pontos on P6 of the lung meridian; the dermatome and nerve pictures come from embedded
    ''' resources, the other two from JPG files under Module1.dir\imagem.
    ''' </summary>
    Private Sub LinkLabel32_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        ' Every handler fills all seven parts of Pontos: meridian, point, dermatome, nerve,
        ' surface picture, needling picture and text. The same Pontos window is reused on each
        ' click; LiberarImagensPontos clears its four pictures first, so one left unset is blank.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        Pontos.qualponto.Text = "PONTO: P6 - Kongzui"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP5P6
        Pontos.FIGURANERVO.Image = My.Resources.p5p6
        ' Image.FromFile throws FileNotFoundException when the JPG is missing, before ShowDialog
        ' is reached. It also holds the file open for as long as the Image lives.
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p24-4.JPG")

        ' LoadFile with RichTextBoxStreamType.RichText requires a valid RTF file and throws
        ' ArgumentException otherwise; the file holds the point's descriptive text.
        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\P6.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog is modal: this handler returns only after the user closes Pontos. Another
        ' link click cannot reach Pontos while it is open.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Pontos on PC4. Here the needling picture is assigned before the nerve picture; the
    ''' order among these assignments has no visible effect, because nothing is shown until
    ''' ShowDialog.
    ''' </summary>
    Private Sub LinkLabel33_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"


        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC4 - Ximen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p190-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC4PC5PC6

        ' The name Pc4.rtf differs in case from the PC4 caption. Windows matches file names
        ' without regard to case by default, so PC4.rtf or pc4.rtf on disk would be found alike.
        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\Pc4.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Pontos on C6 of the heart meridian, taking the dermatome and nerve pictures from
    ''' resources and the surface and needling pictures from atlas pages 94 and 98.
    ''' </summary>
    Private Sub LinkLabel34_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C6 - Yinxi"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7

        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p98-4.JPG")
        ' Paths use "&" for the images and "+" here; with two String operands both operators give
        ' the same concatenation.
        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\C6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Pontos on BP8. Unlike its neighbours, it takes the surface picture from the embedded
    ''' resource bpmeridiano, so only the needling JPG and bp8.rtf are read from disk.
    ''' </summary>
    Private Sub LinkLabel35_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP8 - Diji"

        Pontos.FIGURADERMATOMO.Image = My.Resources.Dermatomobp6atebp9
        Pontos.FIGURANERVO.Image = My.Resources.bp6atebp9
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p84-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\bp8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on F6. Both JPGs load after the two resource pictures. If either file is
    ''' missing, the exception leaves the captions and resource pictures set on the still-hidden
    ''' Pontos.
    ''' </summary>
    Private Sub LinkLabel36_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.qualponto.Text = "PONTO: F6 - Zhongdu"


        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoF5F6F7
        Pontos.FIGURANERVO.Image = My.Resources.F5F6F7

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p244-4.JPG")
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p248-2.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\f6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on R5. The RTF path uses backslashes and the image paths use forward slashes;
    ''' Windows file APIs accept either separator.
    ''' </summary>
    Private Sub LinkLabel31_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        LiberarImagensPontos()

        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R5 - Shuiquan"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p170-4.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\r5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on IG7; the surface picture is assigned right after the meridian caption,
    ''' before the point caption. As elsewhere, this order changes nothing until the dialog is
    ''' shown.
    ''' </summary>
    Private Sub LinkLabel30_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        LiberarImagensPontos()

        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")

        Pontos.qualponto.Text = "PONTO: IG7 - Wenliu"


        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOIG6IG7IG8IG9IG10IG11IG12
        Pontos.FIGURANERVO.Image = My.Resources.IG6IG7IG8IG9IG10IG11IG12

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p36-6.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\ig7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on TA7, drawing the needling picture from atlas page 200 and the surface
    ''' picture from page 194.
    ''' </summary>
    Private Sub LinkLabel29_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        Pontos.qualponto.Text = "PONTO: TA7 - Huizong"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA5TA6TA7TA8TA9
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p200-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA5TA6TA7TA8TA9

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")


        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\ta7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on ID6, with the dermatome and nerve resources named for the ID1 to ID6 range
    ''' and atlas pages 102 and 106 from disk.
    ''' </summary>
    Private Sub LinkLabel28_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID6 - Yanglao"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p106-2.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\id6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on E34; the surface picture comes from atlas page 46 and the needling picture
    ''' from page 70.
    ''' </summary>
    Private Sub LinkLabel27_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"

        Pontos.qualponto.Text = "PONTO: E34 - Liangqiu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE34E33E32E31

        Pontos.FIGURANERVO.Image = My.Resources.E34E33E32E31

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p70-8.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\e34.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Pontos on VB36; it sets the point caption before the meridian caption, the reverse of
    ''' most handlers, with no visible difference.
    ''' </summary>
    Private Sub LinkLabel26_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        LiberarImagensPontos()

        Pontos.qualponto.Text = "PONTO: VB36 - Waiqiu"
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p212-4.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p236-2.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\vb36.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B63. The surface picture is meridianoB60aoB67.JPG rather than an atlas page,
    ''' and the dermatome and nerve pictures are resources whose names list B60 to B66.
    ''' </summary>
    Private Sub LinkLabel25_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B63 - Jinmen"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p160-2.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b63.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' First of nine bladder-meridian handlers (LinkLabel15 and LinkLabel1 to LinkLabel8) that all
    ''' set the same meridian caption, dermatomoB30aB11, B30aB11 and meridianoB11aoB49.JPG. They
    ''' differ only in point caption, needling JPG and RTF file, so a change to the shared pictures
    ''' or caption must be repeated in all nine.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B13 - Feishu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-8.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b13.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B14. Its needling picture, p128-6, comes from the same atlas page as B13
    ''' (p128-8) and B15 (p128-4); only the trailing number picks the picture.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B14 - Jueyingshu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"

        Pontos.FIGURANERVO.Image = My.Resources.B30aB11

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-6.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b14.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B15, with needling picture p128-4 and text from b15.rtf; everything else
    ''' matches the other eight bladder handlers.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B15 - Xinshu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"

        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p128-4.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b15.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B20. Link label numbers do not follow point order: LinkLabel3 opens B20
    ''' while LinkLabel4 opens B18.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B20 - Pishu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p132-5.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b20.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B18, with needling picture p130-4, which lies between B15's page 128 and
    ''' B20's page 132.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B18 - Ganshu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p130-4.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b18.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B23; its needling picture p134-4 shares page 134 with B22's p134-6.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B23 - Shenhu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p134-4.JPG")
        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b23.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B25, with needling picture p136-6; B27 uses p136-2 from the same page.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B25 - Dachangshu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p136-6.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens Pontos on B22. Like the others, it depends on b22.rtf being present under
    ''' Module1.dir\config, or LoadFile throws before the window opens.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B22 - Sanjiaoshu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p134-6.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b22.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

    ''' <summary>
    ''' Last bladder handler, for B27. Its needling picture p136-2 and b27.rtf are its only
    ''' differences from B25 apart from the point caption.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B27 - Xiaochangshu"

        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(Module1.dir & "/imagem/meridianoB11aoB49.JPG")

        Pontos.agulha.Image = Image.FromFile(Module1.dir & "/imagem/atlas_gráfico_de_acupunturaseirin-p136-2.JPG")

        Pontos.rtbdoc.LoadFile(Module1.dir + "\config\b27.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()

    End Sub

End Class
