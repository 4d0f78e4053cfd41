Imports System.DateTime
Imports System.Data.SqlClient
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws page five of the intake record. numeroPagina counts text rows from the top of the
    ''' page, not pages. Every row is placed at vPos = hPos + numeroPagina × the height of fonte.
    ''' Each section checks its own room limit first. acabou(n) = "sim" marks a section whose room
    ''' check has passed. pri(n) = "foi" marks a section already drawn, so a later run of this
    ''' handler skips it.
    ''' </summary>
    Private Sub pdd5_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' One-unit black pen used only for the rule above the footer.
        Dim boxPen As New Pen(Color.Black, 1)

        Dim drawFormat As New StringFormat

        ' strFormat is used for the wrapped paragraphs: pains, other symptoms, diagnosis, goals
        ' and ear points.
        Dim strFormat As New StringFormat()
        ' With word trimming, text that overflows its layout rectangle is cut at a word boundary
        ' rather than mid-word.
        strFormat.Trimming = StringTrimming.Word

        Dim texto As String
        texto = RichTextBox1.Text

        Dim tamanhoPagina, larguraImpressao, fontSize, lb As Single
        Dim marginLeft, marginRight, marginBottom As Single
        Dim HeaderText As String
        Dim marginTop, vPos As Single
        Dim numeroPagina As Integer
        Dim rectTitulo As Rectangle
        ' hPos stays 0 for the whole handler. Every vPos is therefore the row number times the row
        ' height, measured from the Graphics origin rather than from MarginBounds.Top.
        Dim hPos As Single = 0
        tamanhoPagina = 0
        numeroPagina = 0
        ' Every row is drawn at marginLeft. Only a few answers are placed further right on the
        ' same row.
        marginLeft = e.MarginBounds.Left
        marginTop = 0
        ' marginRight is read only by the footer, where it ends the rule above the footer text and
        ' anchors the page label 50 units to its left.
        marginRight = e.MarginBounds.Right
        ' The footer text sits at marginBottom, and the rule above it sits 10 units higher.
        marginBottom = e.MarginBounds.Bottom
        HeaderText = e.MarginBounds.Location.X.ToString()
        larguraImpressao = e.MarginBounds.X

        drawFormat.Alignment = StringAlignment.Center
        Dim posX As Single = 0
        ' Only fonte's height sets the row pitch. A heading in fonte1, which is 10 point and
        ' underlined, still takes the same row as a body line in fonte.
        Dim fonte As New Font("Arial", 9, FontStyle.Bold)
        ' fonte1 is used for the larger headings from the face section on: face, tongue, eye, the
        ' three palpation lists, both pulses, diagnosis, goals and treatment. The symptom sections
        ' before them head their lists in fonte.
        Dim fonte1 As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fonteTitulo As New Font("Arial", 15, FontStyle.Bold)
        Dim fonteTitulo1 As New Font("Arial", 15, FontStyle.Underline)
        Dim fonteSubTitulo As New Font("Arial", 12, FontStyle.Bold)
        ' fonteRodape is used only for the footer line and the page label.
        Dim fonteRodape As New Font("Arial", 8)
        ' fontCorpo's height feeds only tamanhoPagina and the very first vPos. Every block
        ' recomputes vPos with fonte's height before it draws, so changing fontCorpo moves no
        ' printed line.
        Dim fontCorpo As New Font("Arial", 9)
        linha = 700
        Dim rectCabecalho As New RectangleF(e.MarginBounds.Left, 310.0F, e.MarginBounds.Width, e.MarginBounds.Height)
        ' Layout size given to MeasureString for the wrapped paragraphs: the full margin width by
        ' the margin height less 500.
        Dim sizeTextoCab As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim Height As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim Width As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right

        Dim height2 As Integer = Height
        Dim width2 As Integer = Width
        Dim x2 As Integer
        Dim y2 As Integer
        Dim rect As New RectangleF(x2, y2, width2, height2)

        Dim bottomFormat As New StringFormat(StringFormatFlags.LineLimit)

        tamanhoPagina = CSng(e.MarginBounds.Height / fontCorpo.GetHeight(e.Graphics) - 9)

        linha = linha + 2
        'Nesse Primeiro bloco estão todas as primeiras perguntas

        numeroPagina = 1
        ' Every row position in this handler follows this formula. With a row height of 15, row 12
        ' sits at vPos 180.
        vPos = numeroPagina * fontCorpo.GetHeight(e.Graphics)
        ' numeroPagina was set to 1 just above, so this check always passes and section 7 always
        ' gets its acabou flag.
        If numeroPagina <= 60 Then
            ' This flag is set as soon as the room check passes, even when the section has nothing
            ' to print. An empty section therefore never holds back the closing blocks through the
            ' tem check. In this handler acabou entries are only ever set, never cleared.
            acabou(7) = "sim"
            ' Section 7 runs when the pain list has entries or the free-text pain question is
            ' answered.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' When pri(7) is already "foi", the pain list was drawn on an earlier run and is
                ' not drawn again.
                If pri(7) <> "foi" Then
                    ' parouno records the number of the section that most recently started
                    ' drawing.
                    parouno = "7"
                    ' pri(7) is marked before the list is joined or drawn. The pain block is
                    ' therefore drawn at most once across runs of this handler, however far down
                    ' the page it ends.
                    pri(7) = "foi"
                    ' unir and unun are cleared before the list is joined, so nothing from an
                    ' earlier section carries over.
                    unir.Text = ""
                    unun = ""
                    ' An empty first entry is left out. Every later entry is appended with ", " in
                    ' front, empty or not.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items.Item(0).SubItems(0).Text <> "" Then unun = dorpaciente.Items.Item(0).SubItems(0).Text
                    ' The pain list can be empty here when only RichTextBox4 has text. The AndAlso
                    ' above keeps Items(0) from being read, and this loop runs no times because
                    ' its upper bound is -1. "Dores do cliente: " is then drawn with nothing after
                    ' it.
                    For indice As Integer = 1 To dorpaciente.Items.Count - 1
                        ' Entries A, B and C join as "A, B, C". An empty entry after the first
                        ' still brings its separator, so A, an empty entry and C give "A, , C".
                        unun = unun + ", " + dorpaciente.Items.Item(indice).SubItems(0).Text
                    Next

                    ' The joined text is kept in unir.Text and read back from there for drawing
                    ' and for the length estimate.
                    unir.Text = unun

                    ' The counter is advanced after vPos is taken. The paragraph starts at the
                    ' current row and the counter points at the next one.
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' The rectangle starts 6 units below the row and is as tall as the whole
                    ' margin area. Wrapping is therefore limited only by the margin width.
                    Dim b9 As New RectangleF(e.MarginBounds.Left, vPos + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' h5 and d5 are passed ByRef to the MeasureString overload below. It replaces
                    ' their starting values with the number of characters that fit in sizeTextoCab
                    ' and the number of lines filled.
                    Dim h5 As Integer = 50
                    Dim d5 As Integer = 15
                    ' MeasureString only measures and draws nothing. It lays the text out in
                    ' sizeTextoCab, whose height is the margin height less 500. The DrawString
                    ' call below uses b9, which is as tall as the whole margin area.
                    e.Graphics.MeasureString("Dores do cliente: " + unir.Text, fonte, sizeTextoCab, strFormat, h5, d5)
                    ' This is drawn into a rectangle, so long text wraps at the margin width. The
                    ' single-row DrawString calls that take an x,y point do not wrap.
                    e.Graphics.DrawString("Dores do cliente: " + unir.Text, fonte, Brushes.Black, b9, strFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    ' The rows a wrapped paragraph uses are estimated at one per 90 characters,
                    ' plus one for the label and the 6-unit drop. A 200-character list moves the
                    ' counter Int(200 / 90) + 1 = 3 rows. Anything under 90 characters reserves a
                    ' fixed 6 rows instead.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        numeroPagina = numeroPagina + Int(Len(unir.Text) / 90) + 1
                    Else
                        ' At the 90-character boundary the two branches swap. An 89-character list
                        ' reserves 6 rows here, while a 90-character list reserves only Int(90 /
                        ' 90) + 1 = 2.
                        numeroPagina = numeroPagina + 6
                    End If

                    ' The second pain question is drawn only within the same first pass that draws
                    ' the pain list.
                    If RichTextBox4.Text <> "" Then
                        ' parouno and pri(7) already hold these values from the enclosing block,
                        ' so setting them again leaves them unchanged.
                        parouno = "7"
                        pri(7) = "foi"
                        ' This row comes from the counter after the pain list's length estimate.
                        ' Where the second question lands therefore depends on that estimate, not
                        ' on the measured height of the list.
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        ' This rectangle starts 20 units below its row, further down than the
                        ' 6-unit offset used for the pain list.
                        Dim b10 As New RectangleF(e.MarginBounds.Left, vPos + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim d6 As Integer = 50
                        Dim h6 As Integer = 15
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, fonte, sizeTextoCab, strFormat, d6, h6)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, fonte, Brushes.Black, b10, strFormat)

                        ' The same 90-characters-per-row estimate applies here. Answers under 90
                        ' characters reserve 4 rows.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the pain list, no extra row is added to the estimate here. A
                            ' 200-character answer moves the counter Int(200 / 90) = 2 rows, while
                            ' an 89-character answer moves it 4.
                            numeroPagina = numeroPagina + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            numeroPagina = numeroPagina + 4
                        End If
                    End If
                End If
            End If
            ' unir is cleared even when nothing was drawn, so the next joined list starts empty.
            unir.Text = ""
        End If

        ' The head section needs fewer than 68 rows used before it starts.
        If numeroPagina < 68 Then
            ' Four items plus the heading take at most five rows. Starting at row 67 with all four
            ' boxes checked, the heading lands on row 67, the items on rows 68 to 71, and the
            ' counter ends at 73.
            acabou(8) = "sim"
            ' In Visual Basic, And binds tighter than Or, so the pri(8) test here qualifies only
            ' CheckBox114. When any of the first three boxes is checked, the inner test is reached
            ' whatever pri(8) holds.
            If CheckBox117.Checked Or CheckBox116.Checked Or CheckBox115.Checked Or CheckBox114.Checked And pri(8) <> "foi" Then
                ' This inner check is what keeps the section from printing a second time.
                If pri(8) <> "foi" Then
                    ' The heading goes on the current row, and the first item goes on the row
                    ' after it. The counter always stays one row ahead of vPos.
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' Each label is drawn at a point with a default StringFormat, so it never
                    ' wraps. Text wider than the margin runs past it.
                    e.Graphics.DrawString("Cabeça:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' Each checked box takes exactly one row. Rows appear in the order of these If
                    ' blocks.
                    If CheckBox117.Checked Then
                        e.Graphics.DrawString("Oligofrenia", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox116.Checked Then
                        e.Graphics.DrawString("Fontanela afundada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox115.Checked Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox114.Checked Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    ' parouno and pri(8) are set only after the rows are drawn. If nothing in this
                    ' section is checked, pri(8) stays unset while acabou(8) is "sim".
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If

        ' The hair section starts only when at most 65 rows are used. Its seven items plus the
        ' heading can need up to 8 more rows.
        If numeroPagina <= 65 Then
            ' Starting at row 65 with all seven hair boxes checked, the heading takes row 65, the
            ' items rows 66 to 72, and the counter ends at 74.
            acabou(9) = "sim"
            If CheckBox121.Checked Or CheckBox120.Checked Or CheckBox119.Checked Or CheckBox118.Checked Or CheckBox134.Checked Or CheckBox138.Checked Or CheckBox139.Checked Then
                ' The empty Then branch means that on a repeat run the section is skipped and
                ' nothing else changes.
                If pri(9) = "foi" Then
                Else
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Cabelos:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox121.Checked Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox120.Checked Then
                        e.Graphics.DrawString("Queda de cabelos repentina", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox119.Checked Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox118.Checked Then
                        e.Graphics.DrawString("Cabelos brancos", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox134.Checked Then
                        e.Graphics.DrawString("Queda de cabelos", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox138.Checked Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox139.Checked Then
                        e.Graphics.DrawString("Caspa", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    ' parouno and pri(9) are set after the rows are drawn.
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If



        ' The eye section needs at most 63 rows used, since up to 9 items plus the heading may
        ' follow.
        If numeroPagina <= 63 Then
            ' Starting at row 63 with all nine eye boxes checked, the heading takes row 63, the
            ' items rows 64 to 72, and the counter ends at 74.
            acabou(10) = "sim"
            ' As in the head section, And binds tighter than Or, so the pri(10) test qualifies
            ' only CheckBox155. The other eight boxes reach the block whatever pri(10) holds.
            If CheckBox153.Checked Or CheckBox145.Checked Or CheckBox144.Checked Or CheckBox143.Checked Or CheckBox142.Checked Or CheckBox141.Checked Or CheckBox140.Checked Or CheckBox154.Checked Or CheckBox155.Checked And pri(10) <> "foi" Then

                ' parouno is set before the pri(10) check. On a repeat run it still changes to
                ' "10" whenever a box here is checked.
                parouno = "10"
                If pri(10) <> "foi" Then
                    ' pri(10) is marked before any row is drawn.
                    pri(10) = "foi"
                    linha = linha + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Olhos:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox153.Checked Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox145.Checked Then
                        e.Graphics.DrawString("Órbitas inchadas ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox144.Checked Then
                        e.Graphics.DrawString("Olhos fundos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox143.Checked Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox142.Checked Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox141.Checked Then
                        e.Graphics.DrawString("Olhos avermelhados", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox140.Checked Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox154.Checked Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox155.Checked Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        ' Starting at row 66 with all three ear boxes checked, the heading takes row 66, the items
        ' rows 67 to 69, and the counter ends at 71.
        If numeroPagina <= 66 Then
            ' In this section pri(11) is checked before acabou(11) is set. On a repeat run
            ' acabou(11) keeps the value it already had.
            If pri(11) = "foi" Then
            Else
                acabou(11) = "sim"
                ' The pri(11) test is already settled by the enclosing Else, so this line depends
                ' on the checkboxes.
                If CheckBox156.Checked Or CheckBox157.Checked Or CheckBox174.Checked And pri(11) <> "foi" Then
                    ' parouno and pri(11) are set before any row is drawn. The head and hair
                    ' sections set them only after their rows.
                    parouno = "11"
                    pri(11) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Orelhas:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox156.Checked Then
                        e.Graphics.DrawString("Hélice flácida e negra", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox157.Checked Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox174.Checked Then
                        e.Graphics.DrawString("Hélice rosada ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        If numeroPagina <= 66 Then
            ' Starting at row 66 with all five nose boxes checked, the heading takes row 66, the
            ' items rows 67 to 71, and the counter ends at 73.
            acabou(12) = "sim"
            ' The nose section starts when any of its five boxes is checked.
            If CheckBox177.Checked Or CheckBox248.Checked Or CheckBox175.Checked Or CheckBox250.Checked Or CheckBox176.Checked Then
                If pri(12) = "foi" Then
                Else
                    parouno = "12"
                    pri(12) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Nariz:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox177.Checked Then
                        e.Graphics.DrawString("Secreção aquosa ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox248.Checked Then
                        e.Graphics.DrawString("Sinusite", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    ' Nose rows print in this order (177, 248, 176, 250, 175), not in the order of
                    ' the condition above.
                    If CheckBox176.Checked Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox250.Checked Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox175.Checked Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        If numeroPagina <= 66 Then
            ' Starting at row 66, the trismus line lands on row 66 and the counter ends at 68: one
            ' row used and one left blank.
            acabou(13) = "sim"
            ' The throat-style single-answer sections print one line only when their control has
            ' text.
            If trism.Text <> "" And pri(13) <> "foi" Then
                ' Both halves of the outer test are joined by And, so this repeated pri(13) check
                ' always passes when it is reached.
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' The question and answer share one row. The counter advances two rows in
                    ' total, which leaves a blank row after the answer.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " + trism.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    linha = linha + 20
                    numeroPagina = numeroPagina + 1

                End If
            End If
        End If


        ' The lips section starts only with at most 65 rows used.
        If numeroPagina <= 65 Then
            ' Starting at row 65 with all seven lip boxes checked, the heading takes row 65, the
            ' items rows 66 to 72, and the counter ends at 74. That is the same span as the hair
            ' section.
            acabou(14) = "sim"
            If CheckBox184.Checked Or CheckBox183.Checked Or CheckBox182.Checked Or CheckBox181.Checked Or CheckBox180.Checked Or CheckBox179.Checked Or CheckBox178.Checked Then
                If pri(14) = "foi" Then
                Else
                    parouno = "14"
                    pri(14) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Lábios:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox184.Checked Then
                        e.Graphics.DrawString("Lábios pálidos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox183.Checked Then
                        e.Graphics.DrawString("Lábios purpúreos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox182.Checked Then
                        e.Graphics.DrawString("vermelho escuros ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox181.Checked Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox180.Checked Then
                        e.Graphics.DrawString("Sialorréia", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox179.Checked Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox178.Checked Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        ' The teeth and gums section has the most items of this group, 10 plus the heading, so its
        ' limit is lower at 62 rows.
        If numeroPagina <= 62 Then
            acabou(15) = "sim"
            ' Starting at row 62 with all ten boxes checked, the heading takes row 62, the items
            ' rows 63 to 72, and the counter ends at 74.
            If CheckBox191.Checked Or CheckBox190.Checked Or CheckBox189.Checked Or CheckBox188.Checked Or CheckBox246.Checked Or CheckBox187.Checked Or CheckBox186.Checked Or CheckBox185.Checked Or CheckBox112.Checked Or CheckBox247.Checked Then
                If pri(15) = "foi" Then
                Else
                    parouno = "15"
                    pri(15) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Dentes e gengivas:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox191.Checked Then
                        e.Graphics.DrawString("Dentes secos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox190.Checked Then
                        e.Graphics.DrawString("Dente seco como osso morto ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox189.Checked Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox188.Checked Then
                        e.Graphics.DrawString("Mastigar durante o sono ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox246.Checked Then
                        e.Graphics.DrawString("Gengivite", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox187.Checked Then
                        e.Graphics.DrawString("Gengiva pálida ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox186.Checked Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox185.Checked Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox112.Checked Then
                        e.Graphics.DrawString("Dor das gengivas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox247.Checked Then
                        e.Graphics.DrawString("Gengiva com hemorragia", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        If numeroPagina <= 66 Then
            ' Starting at row 66, the throat line lands on row 66 and the counter ends at 68,
            ' leaving one blank row after it.
            acabou(16) = "sim"
            ' ComboBox7's text is printed directly after "Garganta ".
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                ' As in the trismus section, the outer And already rules out a repeat run, so this
                ' inner check always passes when reached.
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"

                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                    numeroPagina = numeroPagina + 1

                    e.Graphics.DrawString("Garganta " + ComboBox7.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    linha = linha + 20
                    ' An extra step leaves a blank row after the throat line.
                    numeroPagina = numeroPagina + 1
                End If
            End If
        End If

        '************************************************
        'Sudorese
        paradiminuir = 56
        ' paradiminuir starts at 56 and gains one for every box below that is not checked. Across
        ' these 14 boxes the limit is 70 minus the number of checked boxes. With 3 boxes checked
        ' the limit is 67, and the section starts only while fewer than 67 rows are used. The more
        ' items there are to print, the more free rows the section needs before it may begin.
        If CheckBox198.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox197.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox196.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox195.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox194.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox193.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox104.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox203.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox202.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox201.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox200.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox199.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox192.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox103.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' If this fails, acabou(17) stays unset, so tem below is "nao" and the closing blocks are
        ' not drawn on this run.
        If numeroPagina < paradiminuir Then
            ' With all 14 boxes checked the limit is 56, so the latest start is row 55. The
            ' heading then takes row 55, the items rows 56 to 69, and the counter ends at 71.
            acabou(17) = "sim"
            If CheckBox198.Checked Or CheckBox197.Checked Or CheckBox196.Checked Or CheckBox195.Checked Or CheckBox194.Checked _
           Or CheckBox193.Checked Or CheckBox104.Checked Or CheckBox203.Checked Or CheckBox202.Checked Or CheckBox201.Checked Or CheckBox200.Checked _
           Or CheckBox199.Checked Or CheckBox192.Checked Or CheckBox103.Checked Then
                If pri(17) = "foi" Then
                Else
                    parouno = "17"
                    pri(17) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Transpiração:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox198.Checked Then
                        e.Graphics.DrawString("Transpiração espontânea ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox197.Checked Then
                        e.Graphics.DrawString("Transpiração noturna ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox196.Checked Then
                        e.Graphics.DrawString("Suor frio", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox195.Checked Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox194.Checked Then
                        e.Graphics.DrawString("Transpiração na cabeça ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox193.Checked Then
                        e.Graphics.DrawString("Suor quente", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox104.Checked Then
                        e.Graphics.DrawString("Não transpira", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox203.Checked Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox202.Checked Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox201.Checked Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox200.Checked Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox199.Checked Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox192.Checked Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox103.Checked Then
                        e.Graphics.DrawString("Transpira pouco", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        ' The sleep section allows up to 68 rows used before starting.
        If numeroPagina <= 68 Then
            ' Starting at row 68 with all three answers, the bedtime line takes row 68, the
            ' fast-sleep line row 70 and the sleep-quality line row 72. The counter ends at 73.
            acabou(18) = "sim"
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                If pri(18) = "foi" Then
                Else
                    ' Each of the three sleep answers marks pri(18) on its own. The section counts
                    ' as drawn once any one of them prints.
                    If TextBox6.Text <> "" Then
                        parouno = "18"
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " + TextBox6.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)

                        linha = linha + 20

                        ' A blank row follows the bedtime answer.
                        numeroPagina = numeroPagina + 1
                    End If

                    ' This answer advances one row only, so no blank row follows it, unlike the
                    ' bedtime answer.
                    If dormerapid.Text <> "" Then
                        parouno = "18"
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " + dormerapid.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                    End If
                    If comodorm.Text <> "" Then
                        parouno = "18"
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        pri(18) = "foi"

                        ' vPos is taken again after the increment, so this answer lands one row
                        ' lower than the counter stood on entry.
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Como é teu sono? " + comodorm.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If

                End If
            End If
        End If

        '***************************************************
        If numeroPagina <= 65 Then

            ' Starting at row 65 with both answers, "Sonha?" lands on row 66 after the blank row,
            ' the dream description on row 67, and the counter ends at 68. When only the
            ' description is filled, it lands on row 65 with no gap above it.
            acabou(19) = "sim"
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then
                If pri(19) = "foi" Then
                Else
                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' Here the counter moves before vPos is taken, which leaves a blank row
                        ' above "Sonha?".
                        numeroPagina = numeroPagina + 1
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sonha? " + sonh.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' This answer is drawn at the current counter without a step first,
                        ' directly under the previous row.
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como são seus sonhos? " + comosaosonhos.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        If numeroPagina <= 67 Then
            ' Starting at row 67 with all three answers, the appetite answer and "Come muito?"
            ' share row 68 and row 69 stays blank. The summary lands on row 70, and the counter
            ' ends at 71.
            acabou(20) = "sim"
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then
                If pri(20) = "foi" Then
                Else

                    ' The appetite row is drawn at the entry row plus one, and the counter then
                    ' ends three rows further on.
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        numeroPagina = numeroPagina + 1
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        e.Graphics.DrawString("Tem um bom apetite? " + ComboBox14.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' "Come muito?" reuses the appetite row's vPos at x = 360. When ComboBox14
                        ' is empty, it takes a row of its own.
                        If ComboBox14.Text = "" Then
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        ' Even when it has a row to itself, this answer is drawn at the fixed x of
                        ' 360, not at marginLeft.
                        e.Graphics.DrawString("Come muito? " + ComboBox15.Text, fonte, Brushes.Black, 360.0F, vPos, New StringFormat)
                        linha = linha + 20
                    End If
                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The summary answer is drawn at the current counter, below the appetite
                        ' row.
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        ' With no appetite answer but a "Come muito?" answer, the summary lands on
                        ' the row directly under it, with no blank row between.
                        e.Graphics.DrawString("Sobre apetite e digestão: " + ComboBox16.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        '**************************************
        If numeroPagina <= 66 Then
            ' Starting at row 66 with all three answers, the thirst answer and "Bebe muito
            ' líquido?" share row 67 and row 68 stays blank. The summary lands on row 69, and the
            ' counter ends at 70.
            acabou(21) = "sim"
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then
                If pri(21) = "foi" Then
                Else

                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' The thirst row follows the same pattern as appetite: one step before
                        ' vPos and two after.
                        numeroPagina = numeroPagina + 1
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        e.Graphics.DrawString("Sente muita sede? " + ComboBox17.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1

                    End If
                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' "Bebe muito líquido?" shares the thirst row at x = 360, or takes a row of
                        ' its own when that answer is empty.
                        If ComboBox17.Text = "" Then
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        ' As with "Come muito?", this answer stays at x = 360 even on a row of its
                        ' own.
                        e.Graphics.DrawString("Bebe muito líquido? " + ComboBox18.Text, fonte, Brushes.Black, 360.0F, vPos, New StringFormat)
                        linha = linha + 20
                    End If
                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        ' With no thirst answer, this summary lands on the row directly under
                        ' "Bebe muito líquido?", with no blank row between.
                        e.Graphics.DrawString("Sobre a sede: " + ComboBox20.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                End If

            End If
        End If
        If numeroPagina <= 66 Then
            ' The hearing section follows the same row pattern. From row 66 with all three
            ' answers, rows 67 and 69 are used and the counter ends at 70.
            acabou(22) = "sim"
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then
                If pri(22) = "foi" Then
                Else
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"

                        ' The hearing row also steps once before vPos and twice after drawing.
                        numeroPagina = numeroPagina + 1
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        e.Graphics.DrawString("Ouve bem? " + ComboBox22.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' This answer shares the hearing row. It is placed 360 units to the right
                        ' of marginLeft rather than at a fixed x.
                        If ComboBox22.Text = "" Then
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " + senteouvidu.Text, fonte, Brushes.Black, marginLeft + 360.0F, vPos, New StringFormat)
                        linha = linha + 20
                    End If
                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        ' With no hearing answer, this line lands on the row directly under "Sente
                        ' algo nos ouvidos?".
                        e.Graphics.DrawString("O que sente nos ouvidos? " + quesenteouvidos.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        If numeroPagina <= 66 Then
            ' Starting at row 66 with all three answers, the vision answer and "Sente algo nos
            ' olhos?" share row 67. "O que sente nos olhos?" takes row 69, and the counter ends at
            ' 70.
            acabou(23) = "sim"
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then
                If pri(23) = "foi" Then
                Else
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"

                        ' The vision row follows the same step pattern as hearing.
                        numeroPagina = numeroPagina + 1
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        e.Graphics.DrawString("Enxerga bem? " + ComboBox25.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' This answer shares the vision row at x = 360, or takes a row of its own
                        ' when that answer is empty.
                        If ComboBox25.Text = "" Then
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        ' This answer uses the fixed x of 360, unlike the hearing section's second
                        ' answer, which is measured from marginLeft.
                        e.Graphics.DrawString("Sente algo nos olhos? " + algoolhos.Text, fonte, Brushes.Black, 360.0F, vPos, New StringFormat)
                        linha = linha + 20
                    End If
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " + sentenosolhos.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If


        'FALA

        paradiminuir = 42
        If CheckBox87.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox88.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox90.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox89.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox91.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox99.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox100.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox105.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox102.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox101.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        ' The speech limit is 42 plus one per unchecked box, so 52 when nothing is checked. With 4
        ' boxes checked the section needs fewer than 48 rows used.
        If numeroPagina < paradiminuir Then
            ' With all ten speech boxes checked the limit is 42, so the latest start is row 41.
            ' The heading then takes row 41, the items rows 42 to 51, and the counter ends at 53.
            acabou(24) = "sim"
            If CheckBox87.Checked Or CheckBox88.Checked Or CheckBox90.Checked Or CheckBox89.Checked _
            Or CheckBox91.Checked Or CheckBox99.Checked Or CheckBox100.Checked Or CheckBox105.Checked Or CheckBox102.Checked Or CheckBox101.Checked Then
                If pri(24) = "foi" Then
                Else
                    parouno = "24"
                    pri(24) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' Section headings in this group use fonte, the same font as their items.
                    e.Graphics.DrawString("Fala:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox87.Checked Then
                        e.Graphics.DrawString("Fala incoerente", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox88.Checked Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox90.Checked Then
                        e.Graphics.DrawString("Afonia súbita", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox89.Checked Then
                        e.Graphics.DrawString("Rouquidão", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox91.Checked Then
                        e.Graphics.DrawString("Chorosa, gemência", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox99.Checked Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox100.Checked Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox105.Checked Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox102.Checked Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox101.Checked Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If

            End If
        End If
        '*************
        'RESPIRAÇÂO
        paradiminuir = 55
        If CheckBox96.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox148.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox147.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox93.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox94.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox98.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox97.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox146.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox92.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox205.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox206.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox95.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox151.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox150.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox149.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox208.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox207.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' The breathing limit is 55 plus one per unchecked box, across 17 boxes. That gives 72
        ' when nothing is checked, and 67 with 5 checked.
        If numeroPagina < paradiminuir Then
            ' CheckBox206's item takes two rows but lowers the limit by only one. With all 17
            ' boxes checked the limit is 55. From row 54 the heading takes row 54, the items rows
            ' 55 to 72, and the counter ends at 74.
            acabou(25) = "sim"
            If CheckBox96.Checked Or CheckBox148.Checked Or CheckBox147.Checked Or CheckBox93.Checked _
                Or CheckBox94.Checked Or CheckBox98.Checked Or CheckBox97.Checked Or CheckBox146.Checked Or CheckBox92.Checked _
                Or CheckBox205.Checked Or CheckBox95.Checked Or CheckBox151.Checked Or CheckBox150.Checked Or CheckBox149.Checked Or CheckBox208.Checked _
                Or CheckBox207.Checked Or CheckBox206.Checked Then
                If pri(25) = "foi" Then
                Else
                    parouno = "25"
                    pri(25) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Respiração:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox96.Checked Then
                        e.Graphics.DrawString("Respiração fraca", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox148.Checked Then
                        e.Graphics.DrawString("Respiração ruidosa ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox147.Checked Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox93.Checked Then
                        e.Graphics.DrawString("Respiração forçada ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox94.Checked Then
                        e.Graphics.DrawString("Tosse seca ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox98.Checked Then
                        e.Graphics.DrawString("Tosse rouca ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox97.Checked Then
                        e.Graphics.DrawString("Tosse clara ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox146.Checked Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox92.Checked Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox205.Checked Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1

                    End If
                    ' This item is split across two DrawString calls and takes two rows, because
                    ' text drawn at a point does not wrap.
                    If CheckBox206.Checked Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1

                    End If
                    If CheckBox95.Checked Then
                        e.Graphics.DrawString("Falta de ar ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1

                    End If

                    If CheckBox151.Checked Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox150.Checked Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox149.Checked Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox208.Checked Then
                        e.Graphics.DrawString("Bronquite 'em crise'", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox207.Checked Then
                        e.Graphics.DrawString("Bronquite crônica", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        paradiminuir = 42
        If CheckBox209.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox111.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox110.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox109.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox108.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox107.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox214.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox213.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox212.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox106.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox210.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' The stool section's limit is 42 plus one per unchecked box among 11, so 53 with nothing
        ' checked.
        If numeroPagina < paradiminuir Then

            ' With all 11 stool boxes checked the limit is 42. From row 41 the heading takes row
            ' 41, the items rows 42 to 52, and the counter ends at 54.
            acabou(26) = "sim"
            If CheckBox209.Checked Or CheckBox111.Checked Or CheckBox110.Checked Or CheckBox109.Checked Or CheckBox108.Checked Or CheckBox107.Checked Or CheckBox214.Checked Or CheckBox213.Checked Or CheckBox212.Checked Or CheckBox106.Checked Or CheckBox210.Checked Then

                If pri(26) = "foi" Then
                Else
                    parouno = "26"
                    pri(26) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Fezes:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox209.Checked Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox111.Checked Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox110.Checked Then
                        e.Graphics.DrawString("Fezes retidas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox109.Checked Then
                        e.Graphics.DrawString("Fezes finas com água ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox108.Checked Then
                        e.Graphics.DrawString("Fezes com muco ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox107.Checked Then
                        e.Graphics.DrawString("Fezes secas e duras", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox214.Checked Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox213.Checked Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox212.Checked Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox106.Checked Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox210.Checked Then
                        e.Graphics.DrawString("Fezes vermelhas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        paradiminuir = 42
        If CheckBox129.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox128.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox127.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox126.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox113.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox125.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox124.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox123.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox122.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox215.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        ' The urine section's limit is 42 plus one per unchecked box among 10, so 52 with nothing
        ' checked.
        If numeroPagina < paradiminuir Then
            ' With all ten urine boxes checked the limit is 42. From row 41 the heading takes row
            ' 41, the items rows 42 to 51, and the counter ends at 53.
            acabou(27) = "sim"
            If CheckBox129.Checked Or CheckBox128.Checked Or CheckBox127.Checked Or CheckBox126.Checked Or CheckBox113.Checked Or CheckBox125.Checked Or CheckBox124.Checked Or CheckBox123.Checked Or CheckBox122.Checked Or CheckBox215.Checked Then

                If pri(27) = "foi" Then
                Else
                    parouno = "27"
                    pri(27) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Urina:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox129.Checked Then
                        e.Graphics.DrawString("Escura", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox128.Checked Then
                        e.Graphics.DrawString("Clara e abundante", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox127.Checked Then
                        e.Graphics.DrawString("Muita urina", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox126.Checked Then
                        e.Graphics.DrawString("Pouca urina", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox113.Checked Then
                        e.Graphics.DrawString("Urina escassa e amarela ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox125.Checked Then
                        e.Graphics.DrawString("Incontinência/solta ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox124.Checked Then
                        e.Graphics.DrawString("Com  sangue /retenção ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox123.Checked Then
                        e.Graphics.DrawString("Enurese noturna ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox122.Checked Then
                        e.Graphics.DrawString("Noctúria", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox215.Checked Then
                        e.Graphics.DrawString("Hematúria", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        paradiminuir = 56
        If CheckBox137.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox136.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox249.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox130.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox132.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox133.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox218.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox135.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox221.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox220.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox219.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox223.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox224.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox225.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox211.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' The menstruation limit is 56 plus one per unchecked box among 15, so 71 with nothing
        ' checked. Three checked boxes give 68.
        If numeroPagina < paradiminuir Then
            ' With all 15 boxes checked the limit is 56. From row 55 the heading takes row 55, the
            ' items rows 56 to 70, and the counter ends at 72.
            acabou(28) = "sim"
            If CheckBox137.Checked Or CheckBox136.Checked Or CheckBox249.Checked Or CheckBox130.Checked Or CheckBox132.Checked Or CheckBox133.Checked Or CheckBox218.Checked _
           Or CheckBox135.Checked Or CheckBox221.Checked Or CheckBox220.Checked Or CheckBox219.Checked Or CheckBox223.Checked Or CheckBox224.Checked Or CheckBox225.Checked Or CheckBox211.Checked Then
                If pri(28) = "foi" Then
                Else
                    parouno = "28"
                    pri(28) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Menstruação:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox137.Checked Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox136.Checked Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1

                    End If

                    If CheckBox249.Checked Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1

                    End If
                    If CheckBox130.Checked Then
                        e.Graphics.DrawString("Hipomenorréia", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox132.Checked Then
                        e.Graphics.DrawString("Amenorréia ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox133.Checked Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox218.Checked Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox135.Checked Then
                        e.Graphics.DrawString("Metrorragia, irregular ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox221.Checked Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox220.Checked Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox219.Checked Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox223.Checked Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox224.Checked Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox225.Checked Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox211.Checked Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        '*****************************************

        paradiminuir = 67
        If CheckBox227.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox226.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox228.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox222.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox131.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' The leucorrhoea limit is 67 plus one per unchecked box among 5, so 72 with nothing
        ' checked and 70 with two checked.
        If numeroPagina < paradiminuir Then
            ' With all five boxes checked the limit is 67. From row 66 the heading takes row 66,
            ' the items rows 67 to 71, and the counter ends at 73.
            acabou(29) = "sim"
            If CheckBox227.Checked Or CheckBox226.Checked Or CheckBox228.Checked Or CheckBox222.Checked Or CheckBox131.Checked Then
                If pri(29) = "foi" Then
                Else
                    parouno = "29"
                    pri(29) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Leucorréia:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox227.Checked Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox226.Checked Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox228.Checked Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox222.Checked Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox131.Checked Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        '*******************************************
        paradiminuir = 63
        If CheckBox232.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox231.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox230.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox229.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox216.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox235.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox234.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox233.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox217.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' The limit for hiccups, belching and vomiting is 63 plus one per unchecked box among 9,
        ' so 72 with nothing checked.
        If numeroPagina < paradiminuir Then
            ' With all nine boxes checked the limit is 63. From row 62 the heading takes row 62,
            ' the items rows 63 to 71, and the counter ends at 73.
            acabou(30) = "sim"
            If CheckBox232.Checked Or CheckBox231.Checked Or CheckBox230.Checked Or CheckBox229.Checked _
             Or CheckBox216.Checked Or CheckBox235.Checked Or CheckBox234.Checked Or CheckBox233.Checked Or CheckBox217.Checked Then
                If pri(30) = "foi" Then
                Else
                    parouno = "30"
                    pri(30) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Soluço, arroto e vômito:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox232.Checked Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox231.Checked Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox230.Checked Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox229.Checked Then
                        e.Graphics.DrawString("Arroto com som alto ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox216.Checked Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox235.Checked Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox234.Checked Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox233.Checked Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox217.Checked Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        '*************************************************

        paradiminuir = 66
        If CheckBox241.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox240.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox239.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox238.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox237.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox236.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        ' The smell section's limit is 66 plus one per unchecked box among 6, so 72 with nothing
        ' checked.
        If numeroPagina < paradiminuir Then

            ' With all six boxes checked the limit is 66. From row 65 the heading takes row 65,
            ' the items rows 66 to 71, and the counter ends at 73.
            acabou(31) = "sim"
            If CheckBox241.Checked Or CheckBox240.Checked Or CheckBox239.Checked Or CheckBox238.Checked _
                 Or CheckBox237.Checked Or CheckBox236.Checked Then
                If pri(31) = "foi" Then
                Else
                    parouno = "31"
                    pri(31) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Olfação:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox241.Checked Then
                        e.Graphics.DrawString("Hálito fétido na boca", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox240.Checked Then
                        e.Graphics.DrawString("Hálito ácido ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox239.Checked Then
                        e.Graphics.DrawString("Cheiro de peixe ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox238.Checked Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox237.Checked Then
                        e.Graphics.DrawString("Flatulência fétida ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1

                    End If
                    If CheckBox236.Checked Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        '***************************************************
        paradiminuir = 42
        If CheckBox245.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox242.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox204.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox243.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox244.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox251.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' The vertigo limit is 42 plus one per unchecked box among 6, so 48 with nothing checked.
        ' That is much tighter than its neighbours.
        If numeroPagina < paradiminuir Then
            ' With all six boxes checked the limit is 42, so the latest start is row 41, where the
            ' heading goes. CheckBox245's item uses two rows, so the items fill rows 42 to 48 and
            ' the counter ends at 50.
            acabou(32) = "sim"
            If CheckBox245.Checked Or CheckBox242.Checked Or CheckBox204.Checked Or CheckBox243.Checked Or CheckBox244.Checked Or CheckBox251.Checked Then
                If pri(32) = "foi" Then
                Else
                    parouno = "32"
                    pri(32) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Vertigens:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' This long item is split into two rows by hand because point-drawn text does
                    ' not wrap.
                    If CheckBox245.Checked Then
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox242.Checked Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox204.Checked Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox243.Checked Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox244.Checked Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox251.Checked Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        If numeroPagina <= 66 Then
            ' Starting at row 66 with both answers, the pregnancy line takes row 66, the time
            ' answer row 68, and the counter ends at 70.
            acabou(33) = "sim"
            ' The pregnancy line prints only when ComboBox31 has text. It takes two rows, leaving
            ' a blank one after.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"

                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Está grávida? " + ComboBox31.Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    linha = linha + 20
                    numeroPagina = numeroPagina + 1

                    ' TextBox20 is read only inside the ComboBox31 block, so a time answer is
                    ' printed only together with a pregnancy answer.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"

                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                        numeroPagina = numeroPagina + 1
                        ' This answer lands two rows below the pregnancy line, at the fixed x of
                        ' 300, and another blank row follows it.
                        e.Graphics.DrawString("Quanto tempo? " + TextBox20.Text, fonte, Brushes.Black, 300.0F, vPos, New StringFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 1
                    End If

                End If
            End If
        End If
        ' w is the loop index used to join the other-symptoms list.
        Dim w As Integer
        ' The other-symptoms block needs at most 64 rows used. It skips entirely once pri(34) is
        ' "foi".
        If numeroPagina <= 64 Then
            If pri(34) <> "foi" Then
                Dim sizeTextoCab2 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)


                ' Two rows are consumed before the block, whether or not the list has entries.
                numeroPagina = numeroPagina + 1
                vPos = numeroPagina * fonte.GetHeight(e.Graphics)
                numeroPagina = numeroPagina + 1
                ' This block never starts above row 9. If nothing earlier printed on this run, the
                ' counter jumps to 9 first.
                If numeroPagina < 9 Then
                    numeroPagina = 9
                End If
                ' acabou(34) is set only on runs where pri(34) was not already "foi". On those
                ' runs it is set even when the list is empty.
                acabou(34) = "sim"
                ' With an empty list, acabou(34) is set but pri(34) stays unset. The floor and
                ' spacing above still use their rows.
                If sintomaspaciente.Items.Count <> 0 Then
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""
                    ' The first entry is left out when its text is empty. Every later entry is
                    ' added after ", ".
                    If sintomaspaciente.Items.Item(0).SubItems(0).Text <> "" Then unun = sintomaspaciente.Items.Item(0).SubItems(0).Text
                    For w = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun + ", " + sintomaspaciente.Items.Item(w).SubItems(0).Text
                    Next

                    unir.Text = unun

                    ' One row is stepped for the paragraph's start, and ten more are reserved
                    ' right away before the length estimate below.
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                    numeroPagina = numeroPagina + 10

                    Dim b12 As New RectangleF(e.MarginBounds.Left, vPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' The paragraph is drawn into esq, which starts at vPos itself.
                    Dim esq As New RectangleF(e.MarginBounds.Left, vPos, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim h6 As Integer = 50
                    Dim d6 As Integer = 15
                    e.Graphics.MeasureString("Outros sintomas: " + unir.Text, fonte, sizeTextoCab, strFormat, h6, d6)
                    e.Graphics.DrawString("Outros sintomas: " + unir.Text, fonte, Brushes.Black, esq, strFormat)

                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    ' For 300 characters the counter moves 10 rows, then Int(300 / 90) - 1 = 2
                    ' more. Text of 90 to 179 characters adds nothing beyond the 10. Text under 90
                    ' characters adds 2.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        numeroPagina = numeroPagina + Int(Len(unir.Text) / 90) - 1
                    Else
                        ' A list under 90 characters and a 300-character list both use 1 + 10 + 2
                        ' = 13 rows after the floor check. A 400-character list uses 14. These
                        ' come on top of the two rows taken before the block.
                        numeroPagina = numeroPagina + 2
                    End If
                End If
                ' unir is cleared after the block, whether or not anything was drawn.
                unir.Text = ""
            End If
        End If

        '*****************************************
        'Ultimo bloco

        '******************************
        'FISIOGNOMONIA
        paradiminuir = 25
        If CheckBox67.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox66.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox65.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox70.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox69.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox68.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox73.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox72.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox71.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox76.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox75.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox74.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox79.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox78.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox77.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox84.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox83.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox82.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox81.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox86.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox85.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox256.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox255.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox254.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox253.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox80.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' The face section's limit is 25 plus one per unchecked box. With all 26 boxes clear that
        ' is 51, and each checked box lowers it by one. The tongue and eye sections further down
        ' sit inside this If. When this check fails, acabou(35), acabou(36) and acabou(37) all
        ' stay unset.
        If numeroPagina < paradiminuir Then
            ' Like the other-symptoms block, the face block never starts above row 9.
            If numeroPagina < 9 Then
                numeroPagina = 9
            End If
            ' The counter is floored to row 9 before this flag is set. The jump therefore happens
            ' on any run where this room check passes, even when no face box is checked.
            acabou(35) = "sim"
            If CheckBox67.Checked Or CheckBox66.Checked Or CheckBox65.Checked Or CheckBox70.Checked Or CheckBox253.Checked _
                Or CheckBox254.Checked Or CheckBox255.Checked Or CheckBox256.Checked Or CheckBox69.Checked Or CheckBox68.Checked _
                Or CheckBox73.Checked Or CheckBox72.Checked Or CheckBox71.Checked Or CheckBox76.Checked Or CheckBox75.Checked Or CheckBox74.Checked _
                Or CheckBox79.Checked Or CheckBox78.Checked Or CheckBox77.Checked Or CheckBox84.Checked Or CheckBox83.Checked Or CheckBox82.Checked _
                Or CheckBox81.Checked Or CheckBox86.Checked Or CheckBox85.Checked Or CheckBox80.Checked Then
                If pri(35) = "foi" Then
                Else

                    Dim palauto As Integer

                    ' At least 24 rows from the heading row are consumed, however short the list
                    ' is (applied at the end of the block). The face picture is drawn beside the
                    ' list from the heading row.
                    palauto = numeroPagina + 24

                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' pri(35) is marked before the picture is drawn. From this section on, no
                    ' block sets parouno, so it keeps the number of the last earlier section that
                    ' drew.
                    pri(35) = "foi"
                    ' The picture is drawn at its own physical size, 300 units right of the
                    ' margin, with its top level with the heading.
                    Using imgFace As Image = My.Resources.face
                        e.Graphics.DrawImage(imgFace, marginLeft + 300.0F, vPos)
                    End Using

                    ' The heading is drawn after the picture, so it sits on top wherever the two
                    ' overlap.
                    e.Graphics.DrawString("Fisiognomonia:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If CheckBox67.Checked Then
                        e.Graphics.DrawString("Região 1 com edema", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox66.Checked Then
                        e.Graphics.DrawString("Região 1 escura", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox65.Checked Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox70.Checked Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox253.Checked Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox254.Checked Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox255.Checked Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox256.Checked Then
                        e.Graphics.DrawString("Região 5 com rugas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox69.Checked Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox68.Checked Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox73.Checked Then
                        e.Graphics.DrawString("Região 6 pálida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox72.Checked Then
                        e.Graphics.DrawString("Região 6 com rachaduras", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox71.Checked Then
                        e.Graphics.DrawString("Região 6 ressecada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox76.Checked Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox75.Checked Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox74.Checked Then
                        e.Graphics.DrawString("Região 7 pálida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox79.Checked Then
                        e.Graphics.DrawString("Região 7 com rachaduras", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox78.Checked Then
                        e.Graphics.DrawString("Região 7 ressecada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox77.Checked Then
                        e.Graphics.DrawString("Região 8 vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox84.Checked Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox83.Checked Then
                        e.Graphics.DrawString("Região 9 vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox82.Checked Then
                        e.Graphics.DrawString("Região 9 pálida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox81.Checked Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox80.Checked Then
                        e.Graphics.DrawString("Batimento das asas do nariz", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox86.Checked Then
                        e.Graphics.DrawString("Orelhas vermelhas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    If CheckBox85.Checked Then
                        e.Graphics.DrawString("Orelhas pálidas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                    End If
                    ' If the items took fewer rows than reserved, the counter is pushed on to the
                    ' reserved row.
                    If numeroPagina < palauto Then
                        ' Starting at row 20 with three face items, palauto is 44. The heading and
                        ' items leave the counter at 25, so it is raised to 44.
                        numeroPagina = palauto
                    End If


                End If
            End If

            '********************************
            ''***********************************************************

            paradiminuir = 3
            ' This check is nested inside the face section's room check, so the tongue is only
            ' considered on a run where the face check passed. The base of 3 plus one per
            ' unchecked box gives 50 when none of the 47 boxes below is checked.
            If CheckBox4.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox3.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox21.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox20.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox32.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox62.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox33.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox35.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox34.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox25.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox24.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox31.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox23.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox22.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox29.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox28.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox27.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox26.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox30.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox53.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox52.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox51.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox50.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox41.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox37.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox36.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox49.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox48.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox39.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox47.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox46.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox61.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox60.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox59.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox58.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox45.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox42.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox38.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox57.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox56.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox43.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox55.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox54.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox64.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox63.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox40.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox44.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If

            ' Checking ten tongue boxes gives a limit of 40. The counter compared here already
            ' includes any rows the face block reserved through palauto.
            If numeroPagina < paradiminuir Then
                acabou(36) = "sim"
                ' Any checked tongue box starts the section, including boxes that do not lower the
                ' limit above.
                If CheckBox4.Checked Or CheckBox3.Checked Or CheckBox21.Checked Or CheckBox23.Checked Or CheckBox20.Checked Or CheckBox24.Checked Or CheckBox32.Checked Or CheckBox35.Checked Or CheckBox22.Checked Or CheckBox25.Checked Or _
                                   CheckBox62.Checked Or CheckBox31.Checked Or CheckBox34.Checked Or CheckBox33.Checked Or CheckBox29.Checked Or CheckBox28.Checked Or CheckBox27.Checked _
                                   Or CheckBox26.Checked Or CheckBox30.Checked Or CheckBox49.Checked Or CheckBox50.Checked Or CheckBox51.Checked Or CheckBox36.Checked Or _
                                   CheckBox52.Checked Or CheckBox41.Checked Or CheckBox37.Checked Or CheckBox53.Checked Or CheckBox40.Checked Or CheckBox48.Checked Or CheckBox39.Checked Or CheckBox47.Checked Or CheckBox46.Checked _
                                    Or CheckBox61.Checked Or CheckBox60.Checked Or CheckBox55.Checked Or CheckBox58.Checked Or CheckBox44.Checked Or CheckBox38.Checked Or CheckBox42.Checked Or CheckBox59.Checked Or CheckBox57.Checked Or CheckBox56.Checked Or CheckBox43.Checked Or CheckBox45.Checked _
                                    Or CheckBox54.Checked Or CheckBox64.Checked Or CheckBox63.Checked Then
                    If pri(36) = "foi" Then
                    Else
                        ' Starting at row 30, the heading sits on row 30 and the first item on row
                        ' 32, and palauto2 becomes 52.
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        ' Two rows are stepped after the heading row, leaving a gap before the
                        ' first tongue item.
                        numeroPagina = numeroPagina + 2
                        pri(36) = "foi"
                        Dim palauto2 As Integer
                        ' At least 20 rows are consumed from the row after the heading step,
                        ' however few tongue items are checked.
                        palauto2 = numeroPagina + 20
                        ' The tongue picture is placed 240 units right of the margin, top-aligned
                        ' with the heading.
                        Using imgLingua As Image = My.Resources.lingua2
                            e.Graphics.DrawImage(imgLingua, marginLeft + 240.0F, vPos)
                        End Using



                        e.Graphics.DrawString("Língua:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        If CheckBox4.Checked Then
                            e.Graphics.DrawString("Pálida e úmida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox3.Checked Then
                            e.Graphics.DrawString("Pálida e seca", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox21.Checked Then
                            e.Graphics.DrawString("Ponta da língua vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox23.Checked Then
                            e.Graphics.DrawString("Raiz da língua vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox20.Checked Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox24.Checked Then
                            e.Graphics.DrawString("Centro da língua arroxeado", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox32.Checked Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox35.Checked Then
                            e.Graphics.DrawString("Região do pulmão vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox22.Checked Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox25.Checked Then
                            e.Graphics.DrawString("Centro da língua vermelho", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox62.Checked Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox31.Checked Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox34.Checked Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox33.Checked Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox29.Checked Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox28.Checked Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox27.Checked Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox26.Checked Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox30.Checked Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox49.Checked Then
                            e.Graphics.DrawString("Saburra cinza", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox50.Checked Then
                            e.Graphics.DrawString("Saburra seca e amarela", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox51.Checked Then
                            e.Graphics.DrawString("Saburra espessa no centro", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox36.Checked Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox52.Checked Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox41.Checked Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox37.Checked Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox53.Checked Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox40.Checked Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox48.Checked Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox39.Checked Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox47.Checked Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox46.Checked Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox61.Checked Then
                            e.Graphics.DrawString("Fissuras horizontais", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox60.Checked Then
                            e.Graphics.DrawString("Fissuras irregulares", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox55.Checked Then
                            e.Graphics.DrawString("Língua enrolada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox58.Checked Then
                            e.Graphics.DrawString("Língua desviada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox44.Checked Then
                            e.Graphics.DrawString("Língua trêmula", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox38.Checked Then
                            e.Graphics.DrawString("Língua rígida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox42.Checked Then
                            e.Graphics.DrawString("Lateral aumentada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox59.Checked Then
                            e.Graphics.DrawString("na área do estômago", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox57.Checked Then
                            e.Graphics.DrawString("Língua aumentada e pálida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox56.Checked Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox43.Checked Then
                            e.Graphics.DrawString("Língua longa e vermelha", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox45.Checked Then
                            e.Graphics.DrawString("Língua com marcas de dentes", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox54.Checked Then
                            e.Graphics.DrawString("Língua ulcerada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox64.Checked Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox63.Checked Then
                            e.Graphics.DrawString("Coberta por feridas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1

                        End If

                        ' If the items took fewer rows than reserved, the counter is pushed on to
                        ' the reserved row.
                        If numeroPagina < palauto2 Then
                            ' With three tongue items from row 30, the items take rows 32 to 34
                            ' and the counter reaches 36. It is then raised to palauto2 = 52.
                            numeroPagina = palauto2
                        End If

                    End If
                End If
            End If

            '*************************************

            paradiminuir = 33
            ' The eye section's limit is 33 plus one per unchecked box among 18, so 51 with
            ' nothing checked.
            If CheckBox1.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox2.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox6.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox5.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox10.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox9.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox8.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox7.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox14.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox13.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox12.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox11.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox18.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox17.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox16.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox15.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox19.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox252.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            ' This check sits after the tongue block inside the face section's If, so the counter
            ' it compares includes any rows the tongue reserved. With all 18 eye boxes checked the
            ' limit drops to 33.
            If numeroPagina < paradiminuir Then
                ' Like the face block, the eye block never starts above row 9.
                If numeroPagina < 9 Then
                    numeroPagina = 9
                End If
                acabou(37) = "sim"
                If CheckBox1.Checked Or CheckBox2.Checked Or CheckBox6.Checked Or CheckBox5.Checked Or _
                               CheckBox10.Checked Or CheckBox9.Checked Or CheckBox8.Checked Or CheckBox7.Checked Or CheckBox14.Checked _
                               Or CheckBox13.Checked Or CheckBox12.Checked Or CheckBox11.Checked Or CheckBox18.Checked Or CheckBox17.Checked _
                               Or CheckBox16.Checked Or CheckBox15.Checked _
                               Or CheckBox19.Checked Or CheckBox252.Checked Then
                    If pri(37) = "foi" Then
                    Else

                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        ' pri(37) is set before the picture and the heading are drawn.
                        pri(37) = "foi"

                        Dim palauto3 As Integer

                        palauto3 = numeroPagina + 11

                        ' The iris picture sits 150 units right of the margin, level with the
                        ' heading.
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            e.Graphics.DrawImage(imgIris, marginLeft + 150.0F, vPos)
                        End Using

                        ' Fourteen rows are skipped below the heading row, so the signs list
                        ' starts under the picture while the heading sits beside it.
                        numeroPagina = numeroPagina + 14
                        e.Graphics.DrawString("Olho segundo a MTC:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1

                        ' Starting at row 20, the heading and the top of the picture share row 20.
                        ' This subheading lands on row 34 and the first sign on row 35.
                        e.Graphics.DrawString("Sinais dos olhos:", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        numeroPagina = numeroPagina + 1
                        If CheckBox1.Checked Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox2.Checked Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox6.Checked Then
                            e.Graphics.DrawString("Esclera esverdeada", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox5.Checked Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox10.Checked Then
                            e.Graphics.DrawString("Esclera escura", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox9.Checked Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox8.Checked Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox7.Checked Then
                            e.Graphics.DrawString("Globo ocular protaído", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox14.Checked Then
                            e.Graphics.DrawString("Globo ocular afundado", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox13.Checked Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox12.Checked Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox11.Checked Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox18.Checked Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox17.Checked Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox16.Checked Then
                            e.Graphics.DrawString("Pálpebras escuras", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox15.Checked Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox19.Checked Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                        If CheckBox252.Checked Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If
                    End If
                End If
            End If
        End If
        '************************************************

        paradiminuir = 56
        ' Each superficial/deep radio pair counts once. The Xi limit is 56 plus one per pair with
        ' neither option chosen, so 68 with nothing palpated and 64 with four points palpated.
        If RadioButton86.Checked = False And RadioButton87.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton88.Checked = False And RadioButton89.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton90.Checked = False And RadioButton91.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton92.Checked = False And RadioButton93.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton94.Checked = False And RadioButton95.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton96.Checked = False And RadioButton97.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton98.Checked = False And RadioButton99.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton100.Checked = False And RadioButton101.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton102.Checked = False And RadioButton103.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton104.Checked = False And RadioButton105.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton106.Checked = False And RadioButton107.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton108.Checked = False And RadioButton109.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If numeroPagina < paradiminuir Then
            ' With all twelve Xi points palpated the limit is 56. From row 55 the heading takes
            ' row 55, the points rows 56 to 67, and the counter ends at 69.
            acabou(38) = "sim"
            If RadioButton86.Checked Or RadioButton87.Checked Or RadioButton88.Checked Or RadioButton89.Checked Or RadioButton90.Checked Or RadioButton91.Checked _
               Or RadioButton92.Checked Or RadioButton93.Checked Or RadioButton94.Checked Or RadioButton95.Checked Or RadioButton96.Checked Or RadioButton97.Checked Or RadioButton98.Checked Or RadioButton99.Checked _
                Or RadioButton100.Checked Or RadioButton101.Checked Or RadioButton102.Checked Or RadioButton103.Checked Or RadioButton104.Checked Or RadioButton105.Checked Or RadioButton106.Checked Or RadioButton107.Checked Or RadioButton108.Checked _
                Or RadioButton109.Checked Then
                If pri(38) = "foi" Then
                Else
                    pri(38) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Palpação pontos Xi:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)

                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' In each pair the first button means superficial and the second means deep.
                    ' The outer If ensures one of them is set, so the Else branch means the
                    ' second.
                    If RadioButton86.Checked Or RadioButton87.Checked Then
                        If RadioButton86.Checked = True Then
                            e.Graphics.DrawString("P6 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("P6 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton88.Checked Or RadioButton89.Checked Then
                        ' Each Xi point uses a consecutive pair of buttons, and the even-numbered
                        ' one prints as superficial. The pairs run from 86/87 for P6 to 108/109
                        ' for B63.
                        If RadioButton88.Checked = True Then
                            e.Graphics.DrawString("PC4 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton90.Checked Or RadioButton91.Checked Then
                        If RadioButton90.Checked = True Then
                            e.Graphics.DrawString("C6 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("C6 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton92.Checked Or RadioButton93.Checked Then
                        If RadioButton92.Checked = True Then
                            e.Graphics.DrawString("BP8 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton94.Checked Or RadioButton95.Checked Then
                        If RadioButton94.Checked = True Then
                            e.Graphics.DrawString("F6 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("F6 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton96.Checked Or RadioButton97.Checked Then
                        If RadioButton96.Checked = True Then
                            e.Graphics.DrawString("R5 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("R5 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton98.Checked Or RadioButton99.Checked Then
                        If RadioButton98.Checked = True Then
                            e.Graphics.DrawString("IG7 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton100.Checked Or RadioButton101.Checked Then
                        If RadioButton100.Checked = True Then
                            e.Graphics.DrawString("TA7 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton102.Checked Or RadioButton103.Checked Then
                        If RadioButton102.Checked = True Then
                            e.Graphics.DrawString("ID6 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton104.Checked Or RadioButton105.Checked Then
                        If RadioButton104.Checked = True Then
                            e.Graphics.DrawString("E34 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("E34 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton106.Checked Or RadioButton107.Checked Then
                        If RadioButton106.Checked = True Then
                            e.Graphics.DrawString("VB36 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton108.Checked Or RadioButton109.Checked Then
                        If RadioButton108.Checked = True Then
                            e.Graphics.DrawString("B63 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B63 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                End If
            End If
        End If
        '************************************************
        paradiminuir = 56
        ' The Shu limit is built the same way: 56 plus one per unanswered pair, so 68 with nothing
        ' palpated.
        If RadioButton61.Checked = False And RadioButton63.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton62.Checked = False And RadioButton64.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton65.Checked = False And RadioButton66.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton68.Checked = False And RadioButton69.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton76.Checked = False And RadioButton77.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton74.Checked = False And RadioButton75.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton72.Checked = False And RadioButton73.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton70.Checked = False And RadioButton71.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton84.Checked = False And RadioButton85.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton82.Checked = False And RadioButton83.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton80.Checked = False And RadioButton81.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton78.Checked = False And RadioButton79.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If numeroPagina < paradiminuir Then
            ' Starting at row 55 with all twelve Shu points palpated, the heading takes row 55,
            ' the points rows 56 to 67, and the counter ends at 69.
            acabou(39) = "sim"

            If RadioButton61.Checked Or RadioButton63.Checked Or RadioButton62.Checked Or RadioButton64.Checked Or RadioButton65.Checked Or RadioButton66.Checked _
                    Or RadioButton68.Checked Or RadioButton69.Checked Or RadioButton76.Checked Or RadioButton77.Checked Or RadioButton74.Checked Or RadioButton75.Checked _
                    Or RadioButton72.Checked Or RadioButton73.Checked Or RadioButton70.Checked Or RadioButton71.Checked Or RadioButton84.Checked _
                    Or RadioButton85.Checked Or RadioButton82.Checked Or RadioButton83.Checked Or RadioButton80.Checked Or RadioButton81.Checked Or _
                    RadioButton78.Checked Or RadioButton79.Checked Then
                If pri(39) = "foi" Then
                Else
                    pri(39) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Palpação pontos Shu:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)


                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If RadioButton61.Checked Or RadioButton63.Checked Then
                        ' The first button of each pair prints as superficial. B13 uses
                        ' RadioButton61 and 63 and B14 uses 62 and 64, so those two pairs are not
                        ' consecutive numbers.
                        If RadioButton61.Checked = True Then
                            e.Graphics.DrawString("B13 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B13 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton62.Checked Or RadioButton64.Checked Then
                        If RadioButton62.Checked = True Then
                            e.Graphics.DrawString("B14 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B14 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton65.Checked Or RadioButton66.Checked Then
                        If RadioButton65.Checked = True Then
                            e.Graphics.DrawString("B15 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B15 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton68.Checked Or RadioButton69.Checked Then
                        If RadioButton68.Checked = True Then
                            e.Graphics.DrawString("B20 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B20 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    ' Points print in the order of these If blocks, so B18 follows B20 here and
                    ' the list is not in numeric order.
                    If RadioButton76.Checked Or RadioButton77.Checked Then
                        If RadioButton76.Checked = True Then
                            e.Graphics.DrawString("B18 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B18 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton74.Checked Or RadioButton75.Checked Then
                        If RadioButton74.Checked = True Then
                            e.Graphics.DrawString("B23 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B23 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton72.Checked Or RadioButton73.Checked Then
                        If RadioButton72.Checked = True Then
                            e.Graphics.DrawString("B25 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B25 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton70.Checked Or RadioButton71.Checked Then
                        If RadioButton70.Checked = True Then
                            e.Graphics.DrawString("B22 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B22 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton84.Checked Or RadioButton85.Checked Then
                        If RadioButton84.Checked = True Then
                            e.Graphics.DrawString("B27 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B27 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton82.Checked Or RadioButton83.Checked Then
                        If RadioButton82.Checked = True Then
                            e.Graphics.DrawString("B21 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B21 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton80.Checked Or RadioButton81.Checked Then
                        If RadioButton80.Checked = True Then
                            e.Graphics.DrawString("B19 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B19 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton78.Checked Or RadioButton79.Checked Then
                        If RadioButton78.Checked = True Then
                            e.Graphics.DrawString("B28 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("B28 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                End If
            End If
        End If
        '************************************************
        paradiminuir = 56
        ' The Mo limit is 56 plus one per unanswered pair, so 68 with nothing palpated.
        If RadioButton128.Checked = False And RadioButton129.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton130.Checked = False And RadioButton131.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton132.Checked = False And RadioButton133.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton152.Checked = False And RadioButton153.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton154.Checked = False And RadioButton155.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton156.Checked = False And RadioButton157.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton158.Checked = False And RadioButton159.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton160.Checked = False And RadioButton161.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton162.Checked = False And RadioButton163.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton164.Checked = False And RadioButton165.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton166.Checked = False And RadioButton167.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton168.Checked = False And RadioButton169.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If numeroPagina < paradiminuir Then
            ' acabou(40) is also set by the second Mo block further down. A pass in either one
            ' satisfies entry 40 for the closing gates.
            acabou(40) = "sim"
            If RadioButton128.Checked Or RadioButton129.Checked Or _
                RadioButton130.Checked Or RadioButton131.Checked Or _
                RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked Or RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or _
                RadioButton157.Checked Or RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or _
                RadioButton161.Checked Or RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or _
                RadioButton165.Checked Or RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked Then
                If pri(40) = "foi" Then
                Else
                    ' pri(40) is shared with the second Mo block further down, so the list is
                    ' drawn only once.
                    pri(40) = "foi"
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' Starting at row 55 with all twelve Mo points palpated, the heading takes row
                    ' 55, the points rows 56 to 67, and the counter ends at 69.
                    e.Graphics.DrawString("Palpação pontos Mo:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)


                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    ' P1, VC17 and VC14 use the pairs 128/129, 130/131 and 132/133. From F13 on,
                    ' the pairs jump to 152/153 and run consecutively up to 168/169.
                    If RadioButton128.Checked Or RadioButton129.Checked Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If

                    If RadioButton130.Checked Or RadioButton131.Checked Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton132.Checked Or RadioButton133.Checked Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton152.Checked Or RadioButton153.Checked Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton154.Checked Or RadioButton155.Checked Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton156.Checked Or RadioButton157.Checked Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton158.Checked Or RadioButton159.Checked Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton160.Checked Or RadioButton161.Checked Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton162.Checked Or RadioButton163.Checked Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton164.Checked Or RadioButton165.Checked Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton166.Checked Or RadioButton167.Checked Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton168.Checked Or RadioButton169.Checked Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                End If
            End If
        End If
        '***************************************************************

        paradiminuir = 59
        ' Only the six strength pairs lower the left-pulse limit. The beat-count buttons do not.
        ' The limit is 65 with no strength chosen and 62 with three.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton8.Checked = False And RadioButton9.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton10.Checked = False And RadioButton11.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton23.Checked = False And RadioButton24.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton21.Checked = False And RadioButton22.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton19.Checked = False And RadioButton20.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If numeroPagina < paradiminuir Then
            ' With three strengths chosen the limit is 62. From row 61 the first step skips a row,
            ' so the heading lands on row 62 and the first organ line on row 63.
            acabou(41) = "sim"
            ' A beat-count button on its own also starts the section. The heading then prints but
            ' no organ line follows, since each line also needs a strength.
            If RadioButton1.Checked Or RadioButton2.Checked Or RadioButton4.Checked Or RadioButton5.Checked Or RadioButton6.Checked Or RadioButton8.Checked Or _
                RadioButton9.Checked Or RadioButton14.Checked Or RadioButton15.Checked Or RadioButton13.Checked Or RadioButton10.Checked Or _
                RadioButton11.Checked Or RadioButton7.Checked Or RadioButton12.Checked Or RadioButton3.Checked Or RadioButton23.Checked Or _
                RadioButton24.Checked Or RadioButton29.Checked Or RadioButton30.Checked Or RadioButton28.Checked Or RadioButton21.Checked Or RadioButton22.Checked Or _
                RadioButton26.Checked Or RadioButton27.Checked Or RadioButton25.Checked Or RadioButton19.Checked Or RadioButton20.Checked Or RadioButton17.Checked Or RadioButton18.Checked Or RadioButton16.Checked Then

                If pri(41) = "foi" Then
                Else
                    pri(41) = "foi"
                    ' The counter moves before vPos is taken, which leaves a blank row above the
                    ' left-pulse heading.
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                    linha = linha + 20
                    ' An organ line prints only when both its strength and its beat count are
                    ' chosen. A strength with no count prints nothing for that organ.
                    If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                        ' These combinations take vPos first and then advance the counter, one row
                        ' per printed combination.
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        ' For the small intestine, RadioButton1 is full and strong and 2 is thin
                        ' and weak. The beat buttons are 4 for more than five, 5 for four to five,
                        ' and 6 for fewer than four.
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    ' For the gall bladder, RadioButton8 is full and strong and 9 is thin and
                    ' weak. The beat buttons are 14 for more than five, 15 for four to five, and
                    ' 13 for fewer than four.
                    If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    ' For the bladder, RadioButton10 is full and strong and 11 is thin and weak.
                    ' The beat buttons are 7 for more than five, 12 for four to five, and 3 for
                    ' fewer than four.
                    If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    ' For the heart, RadioButton23 is full and strong and 24 is thin and weak. The
                    ' beat buttons are 29 for more than five, 30 for four to five, and 28 for
                    ' fewer than four.
                    If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    ' For the liver, RadioButton21 is full and strong and 22 is thin and weak. The
                    ' beat buttons are 26 for more than five, 27 for four to five, and 25 for
                    ' fewer than four.
                    If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    ' For the kidney, RadioButton19 is full and strong and 20 is thin and weak.
                    ' The beat buttons are 17 for more than five, 18 for four to five, and 16 for
                    ' fewer than four.
                    If RadioButton19.Checked = True And RadioButton17.Checked = True Then

                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If
        'pulso direito
        paradiminuir = 59
        ' The right-pulse limit also counts only its six strength pairs: 59 plus one per
        ' unanswered pair.
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton36.Checked = False And RadioButton37.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton34.Checked = False And RadioButton35.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton53.Checked = False And RadioButton54.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton51.Checked = False And RadioButton52.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If RadioButton49.Checked = False And RadioButton50.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If numeroPagina < paradiminuir Then
            ' With three strengths chosen on the right the limit is 62. As on the left, the
            ' heading lands one row below the row the counter held on entry.
            acabou(42) = "sim"
            ' As on the left, a beat-count button on its own starts the section and prints only
            ' the heading.
            If RadioButton38.Checked Or RadioButton39.Checked Or RadioButton44.Checked Or RadioButton45.Checked Or RadioButton43.Checked Or _
               RadioButton36.Checked Or RadioButton37.Checked Or RadioButton41.Checked Or RadioButton42.Checked Or RadioButton40.Checked Or _
               RadioButton34.Checked Or RadioButton35.Checked Or RadioButton32.Checked Or RadioButton33.Checked Or RadioButton31.Checked Or RadioButton53.Checked Or _
               RadioButton54.Checked Or RadioButton59.Checked Or RadioButton60.Checked Or RadioButton58.Checked Or RadioButton51.Checked Or RadioButton52.Checked Or _
               RadioButton56.Checked Or RadioButton57.Checked Or RadioButton55.Checked Or RadioButton49.Checked Or RadioButton50.Checked Or _
               RadioButton47.Checked Or RadioButton48.Checked Or RadioButton46.Checked Then
                If pri(42) = "foi" Then
                Else
                    pri(42) = "foi"
                    ' A blank row is left above the right-pulse heading.
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                    linha = linha + 20
                    ' As on the left, an organ line needs both a strength and a beat count to
                    ' print.
                    If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        ' For the large intestine, RadioButton38 is full and strong and 39 is thin
                        ' and weak. The beat buttons are 44 for more than five, 45 for four to
                        ' five, and 43 for fewer than four.
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    ' For the stomach, RadioButton36 is full and strong and 37 is thin and weak.
                    ' The beat buttons are 41 for more than five, 42 for four to five, and 40 for
                    ' fewer than four.
                    If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    ' For the triple heater, RadioButton34 is full and strong and 35 is thin and
                    ' weak. The beat buttons are 32 for more than five, 33 for four to five, and
                    ' 31 for fewer than four.
                    If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    ' For the lung, RadioButton53 is full and strong and 54 is thin and weak. The
                    ' beat buttons are 59 for more than five, 60 for four to five, and 58 for
                    ' fewer than four.
                    If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    ' For the spleen-pancreas, RadioButton51 is full and strong and 52 is thin and
                    ' weak. The beat buttons are 56 for more than five, 57 for four to five, and
                    ' 55 for fewer than four.
                    If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    ' For the pericardium, RadioButton49 is full and strong and 50 is thin and
                    ' weak. The beat buttons are 47 for more than five, 48 for four to five, and
                    ' 46 for fewer than four.
                    If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If


                    If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If

                    If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                        numeroPagina = numeroPagina + 1
                    End If
                End If
            End If
        End If

        ' This block repeats the Mo palpation list with a tighter limit of 55 rows and shares
        ' pri(40) with the earlier Mo block. Whichever block reaches the list first prints it, and
        ' the other is skipped.
        If numeroPagina <= 55 Then
            ' A pass here sets acabou(40) even on a run where the first Mo block failed its limit.
            ' A limit of 55 matches the latest start of the first Mo block when all twelve points
            ' are palpated, since its limit is then 56.
            acabou(40) = "sim"
            If RadioButton128.Checked Or RadioButton129.Checked Or _
               RadioButton130.Checked Or RadioButton131.Checked Or _
               RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked Or RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or _
               RadioButton157.Checked Or RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or _
               RadioButton161.Checked Or RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or _
               RadioButton165.Checked Or RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked Then
                If pri(40) = "foi" Then
                Else
                    pri(40) = "foi"
                    ' Starting at row 55 with all twelve points palpated, the heading takes row
                    ' 55, the points rows 56 to 67, and the counter ends at 69.
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)


                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1
                    If RadioButton128.Checked Or RadioButton129.Checked Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If

                    If RadioButton130.Checked Or RadioButton131.Checked Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton132.Checked Or RadioButton133.Checked Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton152.Checked Or RadioButton153.Checked Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton154.Checked Or RadioButton155.Checked Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton156.Checked Or RadioButton157.Checked Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton158.Checked Or RadioButton159.Checked Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton160.Checked Or RadioButton161.Checked Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton162.Checked Or RadioButton163.Checked Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton164.Checked Or RadioButton165.Checked Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton166.Checked Or RadioButton167.Checked Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                    If RadioButton168.Checked Or RadioButton169.Checked Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                            numeroPagina = numeroPagina + 1
                        End If

                    End If
                End If
            End If
        End If

        ' tem is rebuilt from acabou on every run, so it reflects every section reached on earlier
        ' runs as well.
        Dim tem As String
        tem = "sim"
        ' tem stays "sim" only when every section from 7 to 41 has passed its room check on this
        ' run or an earlier one. Until then the diagnosis, goals, treatment list, ear points,
        ' chiropractic note and consent block are held back. This keeps them from printing ahead
        ' of a finding that did not fit.
        For contador As Integer = 7 To 41
            ' The range stops at 41, so the right pulse's acabou(42) is not among the entries tem
            ' waits for.
            If acabou(contador) <> "sim" Then
                tem = "nao"
                Exit For
            End If
        Next

        ' One row is reserved per treatment entry. With 5 entries in pontostratado the closing
        ' blocks start only while fewer than 44 rows are used. With 0 entries the limit is 49.
        paradiminuir = 49 - pontostratado.Items.Count

        ' Both conditions must hold. There must be room, and tem must show that every earlier
        ' section has had its turn.
        If numeroPagina < paradiminuir And tem = "sim" Then
            ' The counter steps once before vPos is taken, so one blank row separates the
            ' diagnosis heading from where the last section left off.
            numeroPagina = numeroPagina + 1
            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
            ' acabou(44) is set before the pri check. pri(44) = "foi" is also the gate for the
            ' ear-point and chiropractic blocks below, so neither can print before this block has
            ' run once.
            acabou(44) = "sim"

            ' pri(44) is marked before drawing, so this block runs at most once even if its texts
            ' are empty.
            If pri(44) <> "foi" Then
                pri(44) = "foi"
                ' The diagnosis heading prints only when at least one of the three diagnosis texts
                ' is filled.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    ' For example, with DIAG and DIAGYINYANG filled and DIAG2 empty, the heading
                    ' takes one row, DIAG three and the yin-yang entry two. The counter therefore
                    ' ends six rows past the heading.
                    If DIAG.Text <> "" Then

                        ' Each diagnosis text is drawn into a rectangle from its row to the bottom
                        ' of the margin area, so it can wrap.
                        Dim b18 As New RectangleF(e.MarginBounds.Left, vPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim h6 As Integer = 50
                        Dim d6 As Integer = 15
                        e.Graphics.MeasureString("- " + DIAG.Text, fonte, sizeTextoCab, strFormat, h6, d6)
                        e.Graphics.DrawString("- " + DIAG.Text, fonte, Brushes.Black, b18, strFormat)
                        linha = linha + 20
                        ' A fixed three rows are reserved for this entry, whatever its length.
                        numeroPagina = numeroPagina + 3
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    End If
                    If DIAG2.Text <> "" Then

                        Dim b18 As New RectangleF(e.MarginBounds.Left, vPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim h6 As Integer = 50
                        Dim d6 As Integer = 15
                        e.Graphics.MeasureString("- " + DIAG2.Text, fonte, sizeTextoCab, strFormat, h6, d6)
                        e.Graphics.DrawString("- " + DIAG2.Text, fonte, Brushes.Black, b18, strFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 3
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    End If
                    If DIAGYINYANG.Text <> "" Then

                        Dim b18 As New RectangleF(e.MarginBounds.Left, vPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim h6 As Integer = 50
                        Dim d6 As Integer = 15
                        e.Graphics.MeasureString("- " + DIAGYINYANG.Text, fonte, sizeTextoCab, strFormat, h6, d6)
                        e.Graphics.DrawString("- " + DIAGYINYANG.Text, fonte, Brushes.Black, b18, strFormat)
                        linha = linha + 20
                        ' The yin-yang entry gets a fixed two rows.
                        numeroPagina = numeroPagina + 2
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    End If

                End If
                '*****************************************************************************************************************************************************
                numeroPagina = numeroPagina + 1
                ' One row is always stepped before the goals, even when no diagnosis text printed.
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                ' The goals heading prints when any of the three goal texts is filled.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And tem = "sim" Then
                    ' And binds tighter than Or, so the tem test in the condition above applies
                    ' only to objeyinyang. The whole block runs only when tem is "sim", so that
                    ' test always holds here.
                    e.Graphics.DrawString("Objetivo:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                    If obje1.Text <> "" Then
                        Dim b19 As New RectangleF(e.MarginBounds.Left, vPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim h7 As Integer = 50
                        Dim d7 As Integer = 15
                        e.Graphics.MeasureString("- " + obje1.Text, fonte, sizeTextoCab, strFormat, h7, d7)
                        e.Graphics.DrawString("- " + obje1.Text, fonte, Brushes.Black, b19, strFormat)
                        linha = linha + 20
                        ' Each goal entry also reserves a fixed three rows, two for the yin-yang
                        ' one.
                        numeroPagina = numeroPagina + 3
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then
                        Dim b19 As New RectangleF(e.MarginBounds.Left, vPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim h7 As Integer = 50
                        Dim d7 As Integer = 15
                        e.Graphics.MeasureString("- " + obje2.Text, fonte, sizeTextoCab, strFormat, h7, d7)
                        e.Graphics.DrawString("- " + obje2.Text, fonte, Brushes.Black, b19, strFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 3
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    End If

                    If objeyinyang.Text <> "" Then
                        Dim b19 As New RectangleF(e.MarginBounds.Left, vPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim h7 As Integer = 50
                        Dim d7 As Integer = 15
                        e.Graphics.MeasureString("- " + objeyinyang.Text, fonte, sizeTextoCab, strFormat, h7, d7)
                        e.Graphics.DrawString("- " + objeyinyang.Text, fonte, Brushes.Black, b19, strFormat)
                        linha = linha + 20
                        numeroPagina = numeroPagina + 2
                        vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    End If

                End If
                ' This block needs at least one treatment entry. Every entry must have at least
                ' three subitems, since columns 0 to 2 are read.
                If pontostratado.Items.Count - 1 >= 0 And tem = "sim" Then
                    ' With three entries, one of them with an empty first column, the heading row
                    ' is followed by two printed rows. The counter ends three rows past the
                    ' heading.
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Conduta definida pelo profissional:", fonte1, Brushes.Black, marginLeft, vPos, New StringFormat)
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    For i As Integer = 0 To pontostratado.Items.Count - 1
                        ' Entries with an empty first column are skipped and take no row.
                        If pontostratado.Items.Item(i).SubItems(0).Text <> "" Then
                            ' Each entry prints its three columns joined by " - " on one unwrapped
                            ' row.
                            e.Graphics.DrawString(pontostratado.Items.Item(i).SubItems(0).Text + " - " + pontostratado.Items.Item(i).SubItems(1).Text + " - " + pontostratado.Items.Item(i).SubItems(2).Text, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                            numeroPagina = numeroPagina + 1
                            vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                        End If
                    Next
                End If

            End If
        End If

        ' Ear points come only after the diagnosis block has run (pri(44)) and while fewer than 65
        ' rows are used.
        If numeroPagina < 65 And tem = "sim" And pri(44) = "foi" Then
            vPos = numeroPagina * fonte.GetHeight(e.Graphics)
            ' acabou(43) is set whenever this check passes, before pri(43) is looked at. Nothing
            ' in this handler clears it, so it stays set on later runs.
            acabou(43) = "sim"
            ' pri(43) is marked before the query runs, so the lookup is done at most once.
            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim strSQL As String = ""
                ' oDB is closed before AbrirBanco is called.
                oDB.Close()
                AbrirBanco()
                strSQL = ""
                ' Single quotes are doubled so that a name containing an apostrophe stays inside
                ' the literal. nome is matched as a prefix and busca exactly, and rows come back
                ' ordered by ponto. A % or _ typed into TextBox1 still acts as a LIKE wildcard.
                strSQL = " SELECT * FROM auricula  WHERE nome LIKE '" + TextBox1.Text.Replace("'", "''") + "%'  AND busca = '" + tud.Text.Replace("'", "''") + "' ORDER BY ponto "
                ' The loop below reads the rows of oDataTable, which is where CarregarDataSet
                ' leaves this query's result.
                CarregarDataSet(strSQL)
                ' unun is reset before the rows are joined, so text from earlier joins does not
                ' carry into the ear points.
                unun = ""

                Dim posicaoPonto As Integer
                ' posicaoPonto is 1 only for the first row, so the joined list gets no leading
                ' comma.
                posicaoPonto = 1
                For Each oDataRow In oDataTable.Rows
                    If Not oDataRow Is DBNull.Value Then

                        ' CStr of a database NULL throws, so ponto must have a value in every
                        ' matching row.
                        If posicaoPonto = 1 Then unun = CStr(oDataRow("ponto"))
                        If posicaoPonto <> 1 Then unun = unun + ", " + oDataRow("ponto")

                        posicaoPonto = posicaoPonto + 1

                    End If
                Next
                unir.Text = unun

                ' When no rows match, nothing is drawn and no rows are used, but acabou(43) and
                ' pri(43) are still set.
                If unun <> "" Then
                    ' The rows used are one step to the paragraph's row, one more step, then the
                    ' length estimate. A 200-character list adds Int(200 / 90) = 2, four rows in
                    ' all. A list under 90 characters adds 5, seven in all.
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))


                    numeroPagina = numeroPagina + 1

                    ' The ear-point paragraph starts 8 units below its row and wraps at the margin
                    ' width.
                    Dim b12 As New RectangleF(e.MarginBounds.Left, vPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim h6 As Integer = 50
                    Dim d6 As Integer = 15
                    e.Graphics.MeasureString("Pontos auriculares: " + unir.Text, fonte, sizeTextoCab, strFormat, h6, d6)
                    e.Graphics.DrawString("Pontos auriculares: " + unir.Text, fonte, Brushes.Black, b12, strFormat)
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    ' This uses the same 90-characters-per-row estimate. Lists under 90 characters
                    ' reserve 5 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        numeroPagina = numeroPagina + Int(Len(unir.Text) / 90)
                    Else
                        numeroPagina = numeroPagina + 5
                    End If
                End If

                ' unir is cleared after the ear points, as after the other joined lists.
                unir.Text = ""
            End If
        End If

        ' The chiropractic note also depends on pri(44), so it follows the diagnosis block.
        If numeroPagina <= 66 And tem = "sim" And pri(44) = "foi" Then
            unun = ""
            acabou(45) = "sim"
            ' pri(45) is marked before the check on the list, so this block runs once.
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first entry is copied as it is, empty or not. Only the later entries are
                    ' checked for empty text.
                    unun = Listquiro.Items.Item(0).SubItems(0).Text
                    For i As Integer = 1 To Listquiro.Items.Count - 1
                        ' Empty entries after the first are left out of the joined vertebra list.
                        If Listquiro.Items.Item(i).SubItems(0).Text <> "" Then unun = unun + ", " + Listquiro.Items.Item(i).SubItems(0).Text
                    Next

                    ' The note sits one row below the row the counter held on entry, and the
                    ' counter ends two rows past it.
                    numeroPagina = numeroPagina + 1
                    vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                    numeroPagina = numeroPagina + 1

                    ' The vertebra list is drawn at a point on one row, so it is not wrapped.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " + unun, fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                    linha = linha + 20
                End If
            End If
            ' unun is cleared whether or not the note printed.
            unun = ""
        End If

        ' The consent and signature block needs at most 55 rows used so far, which leaves room for
        ' the spacing it adds below.
        If numeroPagina <= 55 And tem = "sim" Then
            ' acabou(46) is set before tem2 is worked out, and tem2's loop stops at 45. Entry 46
            ' is therefore not part of its own check.
            acabou(46) = "sim"
            Dim tem2 As String
            tem2 = "sim"
            ' tem2 also covers entries 43 to 45, the ear points, diagnosis and chiropractic
            ' blocks. The consent text therefore only prints once all of them have passed their
            ' room checks.
            For contador As Integer = 7 To 45
                If acabou(contador) <> "sim" Then
                    tem2 = "nao"
                    Exit For
                End If
            Next
            If tem2 = "sim" And pri(46) <> "foi" Then
                ' pula is set to "nao" when the consent block is drawn.
                pula = "nao"
                pri(46) = "foi"
                ' Two blank rows separate the consent text from what came before.
                numeroPagina = numeroPagina + 2
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                ' Starting at row 55, the consent lines fall on rows 57 to 59 and the
                ' place-and-date line on row 64. The signature rule is on row 70 and its label on
                ' row 71, and the counter ends at 72.
                numeroPagina = numeroPagina + 1

                ' The consent text is broken into three rows by hand because point-drawn text does
                ' not wrap. The blanks are left to be filled in on paper.
                e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                numeroPagina = numeroPagina + 1
                e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                numeroPagina = numeroPagina + 1
                e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)

                ' Four rows of space are left before the place-and-date line.
                numeroPagina = numeroPagina + 4
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", fonte, Brushes.Black, marginLeft, vPos, New StringFormat)

                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                ' Six rows of space are left above the signature rule.
                numeroPagina = numeroPagina + 6
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))

                ' The rule is centred on the full page width, not the margin. On an 850-wide page,
                ' a rule 170 wide gets x = (850 - 170) / 2 = 340.
                tamanhoString = e.Graphics.MeasureString("_______________________", fonte, e.PageBounds.Width)
                x = (e.PageBounds.Width - tamanhoString.Width) / 2.0F

                e.Graphics.DrawString("_______________________", fonte, Brushes.Black, x, vPos, New StringFormat)
                numeroPagina = numeroPagina + 1
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                ' The label is centred the same way and sits one row below the rule.
                tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", fonte, e.PageBounds.Width)
                x = (e.PageBounds.Width - tamanhoString.Width) / 2.0F
                e.Graphics.DrawString("Assinatura do cliente", fonte, Brushes.Black, x, vPos, New StringFormat)
                vPos = hPos + (numeroPagina * fonte.GetHeight(e.Graphics))
                numeroPagina = numeroPagina + 1
            End If
        End If

        ' PaginaAtual is set to this page's number, 5, and raised to 6 at the end.
        PaginaAtual = 5
        ' The footer rule runs across the margin width, 10 units above the bottom margin.
        e.Graphics.DrawLine(boxPen, marginLeft, marginBottom - 10, marginRight, marginBottom - 10)
        ' data is a Date, so the short-date text from FormatDateTime is converted back to a Date
        ' here. CStr in the footer then turns it into text again.
        Dim data As Date
        ' The print date is formatted as a short date in the current culture.
        data = FormatDateTime(DateTime.Now, DateFormat.ShortDate)

        ' The footer text is drawn at marginBottom, inside the bottom margin area, with rodinha in
        ' front.
        e.Graphics.DrawString(rodinha + " -- Data da impressão " + CStr(data), fonteRodape, Brushes.Black, marginLeft, marginBottom, New StringFormat)

        ' The page label is fixed at "5" and placed 50 units left of the right margin.
        e.Graphics.DrawString("Página : 5", fonteRodape, Brushes.Black, marginRight - 50, marginBottom, New StringFormat)
        PaginaAtual = PaginaAtual + 1
        ' The pen, the seven fonts and the three StringFormat objects created at the top are
        ' disposed here. The images were already released by their Using blocks.
        boxPen.Dispose()
        fonte.Dispose()
        fonte1.Dispose()
        fonteTitulo.Dispose()
        fonteTitulo1.Dispose()
        fonteSubTitulo.Dispose()
        fonteRodape.Dispose()
        fontCorpo.Dispose()
        drawFormat.Dispose()
        strFormat.Dispose()
        bottomFormat.Dispose()
    End Sub
End Class
