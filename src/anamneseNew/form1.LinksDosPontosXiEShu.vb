Imports System.Drawing.Printing
Imports Microsoft.VisualBasic


Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Double-clicking a row in pontostratado opens that row's point through mostra, using the
    ''' first column's text as the key. colum is kept as a string and converted with CByte, so it
    ''' parses only as a whole number from 0 to 255. A value such as "300" would raise
    ''' OverflowException before the list view is read.
    ''' </summary>
    Private Sub pontostratado_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pontostratado.DoubleClick
        ' CByte("0") gives column index 0, so the first column of the selected row is read.
        Dim colum As String = "0"
        ' Trim removes leading and trailing spaces from the cell text before it is stored.
        ' mostraponto is assigned before mostra() is called; keep that order.
        mostraponto = Trim(GetSelectedColumnItemsInListView(pontostratado, CByte(colum)))
        mostra()
    End Sub

    ''' <summary>
    ''' Scans every row of pontostratado and compares its third column with the four constitutional
    ''' type labels. The tests are separate If statements, not ElseIf, so each row is compared
    ''' against all four even after one matches. The labels are distinct exact strings, so at most
    ''' one test can be true for a given row.
    ''' </summary>
    Private Sub consti()
        ' posicao is the last valid index. With an empty list the loop runs from 0 to -1 and does
        ' nothing.
        Dim posicao As Integer = pontostratado.Items.Count - 1
        Dim lista As String = "2"
        ' Items(i) is read by index on each pass, while the upper bound was taken once in posicao
        ' before the loop started. Rows must therefore not be added or removed while the loop
        ' runs.
        For i As Integer = 0 To posicao
            ' SubItems(2) is the third column, so every row needs at least three columns or this
            ' access throws ArgumentOutOfRangeException. Each test matches the exact text,
            ' including spacing, dashes and the Roman numeral.
            If pontostratado.Items(i).SubItems(2).Text = "Constitucional - Tipo I" Then
            End If
            If pontostratado.Items(i).SubItems(2).Text = "Constitucional - Tipo II" Then
            End If
            If pontostratado.Items(i).SubItems(2).Text = "Constitucional - Tipo III" Then
            End If
            If pontostratado.Items(i).SubItems(2).Text = "Constitucional - Tipo IV" Then
            End If
        Next
    End Sub

    ''' <summary>
    ''' Pontos is used through its default instance, so every link below reuses the same form and
    ''' controls. Each handler sets all seven fields: meridian, point, dermatome, nerve, surface
    ''' picture, needling picture and text. LiberarImagensPontos first clears the four pictures, so
    ''' a picture left out would be blank.
    ''' </summary>
    Private Sub LinkLabel32_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel32.LinkClicked
        ' Clearing comes first. If it ran after the assignments below, it would wipe the pictures
        ' this handler has just set.
        LiberarImagensPontos()

        ' Assigning Text replaces the label outright, so the previous point's meridian name never
        ' mixes with the new one. The label reads as the Portuguese meridian name, the Chinese
        ' name, then the channel, separated by " - ".
        Pontos.qualmeridiano.Text = "Meridiano do Pulmão - Fei - Tai Yin da mão"
        ' Image.FromFile throws if the file is missing or is not a readable image. The handler
        ' then stops here and the detail window does not open.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p20-1.JPG")
        ' The point label always starts with "PONTO: ", then the point code, a dash and the point
        ' name. Every handler in this file follows the same pattern.
        Pontos.qualponto.Text = "PONTO: P6 - Kongzui"
        ' My.Resources images are embedded in the assembly and do not depend on the imagem folder,
        ' unlike the Image.FromFile pictures.
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOP5P6
        ' Dermatome and nerve pictures come in matched resource pairs whose names share a suffix,
        ' here DERMATOMOP5P6 with p5p6.
        Pontos.FIGURANERVO.Image = My.Resources.p5p6
        ' The leading slash in each relative path supplies the separator after dir. Windows file
        ' APIs accept both this forward slash and the backslash used for the rtf paths.
        ' Image.FromFile keeps the JPG open for as long as the Image object lives.
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p24-4.JPG")
        ' LoadFile with RichText throws if the file is missing or is not in RTF format. As with
        ' the pictures, the error comes before ShowDialog, so no window opens.
        Pontos.rtbdoc.LoadFile(dir + "\config\P6.rtf", RichTextBoxStreamType.RichText)
        ' ShowDialog is modal and returns only when the window is closed, so it stays last and
        ' every field is filled before the window appears.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Pericardium point PC4 uses the same seven-field sequence as the lung link. Its surface and
    ''' needling pictures come from the imagem folder, and its dermatome and nerve pictures come
    ''' from resources.
    ''' </summary>
    Private Sub LinkLabel33_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel33.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Pericárdio - Xinbao - Chueh Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p186-2.JPG")
        Pontos.qualponto.Text = "PONTO: PC4 - Ximen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOPC3PC4PC5PC6
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p190-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.PC4PC5PC6
        ' The file is named Pc4.rtf with a capital P. On a default Windows file system, name
        ' lookups ignore case, so a file saved as pc4.rtf would still be found.
        Pontos.rtbdoc.LoadFile(dir + "\config\Pc4.rtf", RichTextBoxStreamType.RichText)
        ' A form shown with ShowDialog is hidden, not disposed, when it closes. The default Pontos
        ' instance therefore keeps these controls and their contents after this returns, and only
        ' the next handler's LiberarImagensPontos call removes the pictures.
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Heart point C6 sets two pictures from disk and two from resources. The two JPG loads and the
    ''' rtf load are the only steps here that can fail on missing files.
    ''' </summary>
    Private Sub LinkLabel34_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel34.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Coração - Xin - Shao Yin da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p94-2.JPG")
        Pontos.qualponto.Text = "PONTO: C6 - Yinxi"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOC4C5C6C7
        Pontos.FIGURANERVO.Image = My.Resources.C4C5C6C7
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p98-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\C6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' BP8 is the only link in this file that reads a single picture from disk. Every other handler
    ''' calls Image.FromFile twice.
    ''' </summary>
    Private Sub LinkLabel35_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel35.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Baço/Pâncreas - Tai Yin do pé"
        Pontos.qualponto.Text = "PONTO: BP8 - Diji"
        Pontos.FIGURADERMATOMO.Image = My.Resources.Dermatomobp6atebp9
        Pontos.FIGURANERVO.Image = My.Resources.bp6atebp9
        ' This point takes its surface picture from the embedded resources instead of the imagem
        ' folder, so only the needling picture and the rtf file must exist on disk.
        Pontos.FIGURASUPERFICIAL.Image = My.Resources.bpmeridiano

        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p84-4.JPG")
        ' LoadFile replaces whatever the RichTextBox held before. The previous point's text is
        ' therefore overwritten, not appended to.
        Pontos.rtbdoc.LoadFile(dir + "\config\bp8.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Liver point F6 sets its two resource pictures before it reads the JPGs. If the surface file
    ''' is missing, the exception stops the handler with the labels and resource pictures already
    ''' assigned on the hidden form.
    ''' </summary>
    Private Sub LinkLabel36_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel36.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Fígado - Gan - Chueh Yin do pé"
        Pontos.qualponto.Text = "PONTO: F6 - Zhongdu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoF5F6F7
        Pontos.FIGURANERVO.Image = My.Resources.F5F6F7
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p244-4.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p248-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\f6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each method is tied to its link only by the Handles clause. The number in a method name does
    ''' not follow point order: LinkLabel31 opens R5, while LinkLabel36 above opens F6.
    ''' </summary>
    Private Sub LinkLabel31_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Rim - Shen - Shao Yin do pé"
        Pontos.qualponto.Text = "PONTO: R5 - Shuiquan"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOR2AOR8
        Pontos.FIGURANERVO.Image = My.Resources.R2AOR8
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p166-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p170-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\r5.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Large intestine point IG7 uses the resource pair whose names list IG6 through IG12. In this
    ''' file, only this link uses that pair.
    ''' </summary>
    Private Sub LinkLabel30_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Grosso - Dachang - Yang Ming da mão"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p30-2.JPG")
        Pontos.qualponto.Text = "PONTO: IG7 - Wenliu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOIG6IG7IG8IG9IG10IG11IG12
        Pontos.FIGURANERVO.Image = My.Resources.IG6IG7IG8IG9IG10IG11IG12
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p36-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\ig7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unlike most links, this one loads the needling picture from disk before the surface picture.
    ''' A missing needling file therefore stops the handler before the surface JPG is opened.
    ''' </summary>
    Private Sub LinkLabel29_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Triplo Aquecedor - Sanjiao - Shai Yang da mão"
        Pontos.qualponto.Text = "PONTO: TA7 - Huizong"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOTA5TA6TA7TA8TA9
        ' The order of the assignments differs between handlers. It has no visible effect, because
        ' the window is shown only after all of them run.
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p200-6.JPG")
        Pontos.FIGURANERVO.Image = My.Resources.TA5TA6TA7TA8TA9
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p194-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\ta7.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Small intestine point ID6 uses the DERMATOMOID1ateID6 and ID1ateID6 pair, then loads both
    ''' atlas pictures and id6.rtf from disk.
    ''' </summary>
    Private Sub LinkLabel28_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Intestino Delgado - Xiaochang - Tai Yang da mão"
        Pontos.qualponto.Text = "PONTO: ID6 - Yanglao"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOID1ateID6
        Pontos.FIGURANERVO.Image = My.Resources.ID1ateID6

        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p102-3.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p106-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\id6.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Stomach point E34 needs both atlas JPGs and e34.rtf to be present. If any one is missing or
    ''' unreadable, the window does not open.
    ''' </summary>
    Private Sub LinkLabel27_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano do Estômago - Wei - Yang Ming da perna"
        Pontos.qualponto.Text = "PONTO: E34 - Liangqiu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOE34E33E32E31
        Pontos.FIGURANERVO.Image = My.Resources.E34E33E32E31
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p46-2.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p70-8.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\e34.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Gall bladder point VB36 uses the VB34ateVB39 resource pair. Its three disk reads are the
    ''' surface JPG, the needling JPG and vb36.rtf, in that order.
    ''' </summary>
    Private Sub LinkLabel26_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: VB36 - Waiqiu"
        Pontos.qualmeridiano.Text = "Meridiano da Vesícula Biliar - Dan - Shao Yang do Pé"
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p212-4.JPG")
        Pontos.FIGURADERMATOMO.Image = My.Resources.DERMATOMOVB34ateVB39
        Pontos.FIGURANERVO.Image = My.Resources.VB34ateVB39
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p236-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\vb36.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' B63 sets the same bladder meridian text as the B13 to B27 links below, so the meridian line
    ''' reads the same for all of them. Only the point label, the pictures and the rtf differ.
    ''' </summary>
    Private Sub LinkLabel25_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        LiberarImagensPontos()
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.qualponto.Text = "PONTO: B63 - Jinmen"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomob66B65B64B63B62B61B60
        Pontos.FIGURANERVO.Image = My.Resources.b66B65B64B63B62B61B60
        ' B63 uses its own surface file, meridianoB60aoB67.JPG, and a different resource pair from
        ' the B13 to B27 links.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB60aoB67.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p160-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b63.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' The links for B13, B14, B15, B18, B20, B22, B23, B25 and B27 share the same dermatome and
    ''' nerve resources and the same meridianoB11aoB49.JPG surface picture. Only the point text, the
    ''' needling picture and the rtf file differ between them.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B13 - Feishu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p128-8.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b13.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' B14 is wired to LinkLabel1. In this group, link numbers do not follow point numbers:
    ''' LinkLabel3 opens B20, and LinkLabel4 opens B18.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B14 - Jueyingshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p128-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b14.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B15 - Xinshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        ' Each link in this group opens meridianoB11aoB49.JPG again with Image.FromFile, so every
        ' click creates a new Image from the same file.
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p128-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b15.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B20 - Pishu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p132-5.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b20.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' B18 comes after B20 in method order but has the lower point number. Its needling file also
    ''' differs from B20's, so each handler has to keep its own path.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B18 - Ganshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p130-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b18.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Within the bladder group, each rtf name is the lower-case point code, here b23.rtf. A new
    ''' point added to this group needs a file named the same way in the config folder.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B23 - Shenhu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p134-4.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b23.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' B25 keeps every shared field of the group unchanged. Only its point label, its needling
    ''' picture and b25.rtf set it apart from B13.
    ''' </summary>
    Private Sub LinkLabel6_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B25 - Dachangshu"
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p136-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b25.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' B22 is opened by LinkLabel7, after LinkLabel5 opens B23. As elsewhere, method order is not
    ''' point order.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B22 - Sanjiaoshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p134-6.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b22.rtf", RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' B27 is the last bladder link and follows the same seven assignments as the rest of the
    ''' group.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        LiberarImagensPontos()
        Pontos.qualponto.Text = "PONTO: B27 - Xiaochangshu"
        Pontos.FIGURADERMATOMO.Image = My.Resources.dermatomoB30aB11
        Pontos.qualmeridiano.Text = "Meridiano da Bexiga - Pangguang - Tai Yang do perna"
        Pontos.FIGURANERVO.Image = My.Resources.B30aB11
        Pontos.FIGURASUPERFICIAL.Image = Image.FromFile(dir + "/imagem/meridianoB11aoB49.JPG")
        Pontos.agulha.Image = Image.FromFile(dir + "/imagem/atlas_gráfico_de_acupunturaseirin-p136-2.JPG")
        Pontos.rtbdoc.LoadFile(dir + "\config\b27.rtf", RichTextBoxStreamType.RichText)
        ' When the window closes, control returns here and the handler ends. The pictures and text
        ' stay on the hidden Pontos form until another link clears and replaces them.
        Pontos.ShowDialog()
    End Sub

End Class
End Namespace
