Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Draws page 6 of the intake record. Layout runs on count, a row counter in pdfont line
    ''' heights. Each section first checks count against a bound. When the bound passes it sets
    ''' acabou(n) = "sim". When it draws, it sets pri(n) = "foi", and a later call skips any section
    ''' already marked. Both arrays live outside this handler, so marks made on earlier calls still
    ''' count here.
    ''' </summary>
    Private Sub pdd6_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' formato is the StringFormat passed to every rectangle-form DrawString in this handler:
        ' the pain list, the pain-situation answer, other symptoms, the diagnosis and goal
        ' entries, and the ear points. Single rows drawn at a point create their own New
        ' StringFormat instead. formato is disposed with the fonts at the end of the handler, so
        ' any new wrapped block has to be placed before that disposal.
        Dim formato As New StringFormat
        ' Word trimming applies when wrapped text overruns its rectangle. The last visible line
        ' then ends at a word boundary.
        formato.Trimming = StringTrimming.Word
        Dim textoteste As String = RichTextBox1.Text
        Dim linesPerPage As Single = 0
        Dim y As Single = 0
        ' count starts at 0 on every call, so the section bounds measure rows used on this page
        ' only.
        Dim count As Integer = 0
        ' leftM is the x of almost every row: headings, items and answers all start at the left
        ' margin. A few answers use other x values. The paired appetite, thirst and eyesight
        ' answers use the absolute x of 360, the pregnancy duration uses 300, and the hearing pair
        ' uses leftM + 360. With a left margin of 100, the second hearing answer starts at x = 460
        ' while the second appetite answer stays at x = 360.
        Dim leftM As Single = e.MarginBounds.Left
        ' topM is 0, so every y below is measured from the top edge of the page, not from the top
        ' margin. With a 14-unit line height, count 10 puts a row at y = 140.
        Dim topM As Single = 0
        ' rightM and bottomM are read only by the footer. The rule runs from leftM to rightM at
        ' bottomM - 10, and the footer text is drawn at bottomM. Body rows are never compared with
        ' bottomM. The row bounds on count are what keep the sections above the footer.
        Dim rightM As Single = e.MarginBounds.Right
        Dim bottomM As Single = e.MarginBounds.Bottom
        Dim posicao As String = e.MarginBounds.Location.X.ToString
        Dim marginX As Single = e.MarginBounds.X
        Dim centralizar As New StringFormat()
        centralizar.Alignment = StringAlignment.Center
        ' boxP is a black pen 1 unit wide, used only for the footer rule. Like the fonts, it is
        ' created on every call and disposed at the end of the handler.
        Dim boxP As New System.Drawing.Pen(Drawing.Color.Black, 1)
        Dim auxy As Single = 0

        ' pdfont4 is used for section headings, pdfont for items and answers, and drawFont for the
        ' footer. All row spacing uses pdfont's height, even on rows drawn in pdfont4.
        Dim pdfont As New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
        Dim pdfont4 As New System.Drawing.Font("Arial", 10, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Dim printFont3 As New System.Drawing.Font("Arial", 15, System.Drawing.FontStyle.Bold)
        Dim titulonegritoundeline As New System.Drawing.Font("Arial", 15, System.Drawing.FontStyle.Underline)
        Dim printFontNEG As New System.Drawing.Font("Arial", 12, System.Drawing.FontStyle.Bold)
        Dim drawFont As New System.Drawing.Font("Arial", 8)
        ' pdfont2 is the regular 9-point face. It is read only for linesPerPage and for the first
        ' y before any section runs. Every section takes its row height from the bold pdfont, so
        ' changing pdfont2 does not move any printed row.
        Dim pdfont2 As New System.Drawing.Font("Arial", 9)

        ' Positions on this page are computed from count. linha is reset to 700 on each call and
        ' then raised in steps: 2 here, 1 in the eye section, and 20 after many single answers. No
        ' y in this handler is derived from linha, so moving a row means changing count
        ' arithmetic, not linha.
        linha = 700

        Dim rect As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        Dim textoSize As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim alturaUtil As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim larguraUtil As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim posX As Integer
        Dim posY As Integer
        Dim paglayoutarea As New RectangleF(posX, posY, larguraUtil, alturaUtil)
        Dim drawFormat As StringFormat = New StringFormat(StringFormatFlags.LineLimit)

        linesPerPage = e.MarginBounds.Height / (pdfont2.GetHeight(e.Graphics)) - 9

        linha = linha + 2
        ' count is 0 here, so y starts at 0. Every section below recomputes y from count before it
        ' draws, so this value only matters if nothing else sets y first.
        y = (count * pdfont2.GetHeight(e.Graphics))

        ' count is still 0 here, so this test always passes and the pain section is always
        ' considered first on the page.
        If count <= 60 Then
            ' acabou(7) is marked as soon as the bound passes, before the content test. A record
            ' with no pain entries and an empty RichTextBox4 therefore still has section 7 counted
            ' as reached. The loop near the end that requires acabou(7) through acabou(41) to be
            ' "sim" depends on this, because an empty section must not hold the diagnosis back.
            acabou(7) = "sim"

            ' The pain section prints when there is at least one pain entry or the pain-situation
            ' text is filled.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' Both the pain list and the pain-situation text sit under this single guard. They
                ' therefore print on the same call or not at all, and a pain-situation answer can
                ' never appear on a later page without its list.
                If pri(7) <> "foi" Then
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir is a control used as a scratch buffer through its Text property, and
                    ' unun is the plain string being built. Both are cleared first so that text
                    ' joined by an earlier call cannot leak into the pain list. The pain list is
                    ' the first joiner on this page.
                    unir.Text = ""
                    unun = ""
                    ' AndAlso keeps Items(0) from being read when the list is empty.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        ' Entry 0 starts the string with no separator. The loop below then appends
                        ' ", " and each later entry, so entries "neck", "back" and "knee" become
                        ' "neck, back, knee". Only the first column, SubItems(0), of each list row
                        ' is read. Other columns of dorpaciente are never printed here.
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' With zero or one entry the range 1 To Count - 1 is empty and the loop body
                    ' does not run. A single entry therefore prints on its own, with no comma.
                    ' With three entries the loop runs for indexes 1 and 2.
                    For y3 As Integer = 1 To dorpaciente.Items.Count - 1
                        unun = unun + ", " + dorpaciente.Items(y3).SubItems(0).Text
                    Next
                    ' The joined text is kept in unir.Text because the row estimate below takes
                    ' its length with Len after drawing. The label "Dores do cliente: " is not
                    ' part of that length, so the estimate counts only the entries and their
                    ' separators.
                    unir.Text = unun

                    ' On this path count is still 0, so y = topM + 0 = 0, the top edge of the
                    ' page. After the increment count is 1, and the rectangle below starts 6 units
                    ' lower, at y = 6.
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    ' The rectangle form of DrawString wraps the text at the margin width. The
                    ' point form used for single rows below does not wrap.
                    Dim rect7 As New RectangleF(e.MarginBounds.Left, y + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " + unir.Text, pdfont, textoSize, formato, 50, 15)
                    ' The rectangle is as tall as the whole margin area, so the wrapped text is
                    ' not cut off at a short height. How far the text actually reaches is not
                    ' taken from a measured size. It comes from the character-count estimate that
                    ' follows, so a change of font or margin width does not change the number of
                    ' rows reserved.
                    e.Graphics.DrawString("Dores do cliente: " + unir.Text, pdfont, Brushes.Black, rect7, formato)

                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    ' The row estimate assumes about 90 characters per printed line, plus one row
                    ' for the label and the 6-unit drop. 250 characters adds Int(2.77) + 1 = 3
                    ' rows. Anything under 90 characters reserves a flat 6 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        count = count + Int(Len(unir.Text) / 90) + 1
                    Else
                        count = count + 6
                    End If
                    ' The pain-situation answer comes after the rows the pain list reserved. It is
                    ' drawn only when RichTextBox4 has text. Because it is nested under the pri(7)
                    ' guard, a filled answer with an empty pain list still prints, since the outer
                    ' test accepts either one.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' y takes the row at count, and count then moves one row on. The rectangle
                        ' below drops a further 20 units below that row. With a 14-unit line
                        ' height and count 8, the answer starts at y = 8 × 14 + 20 = 132.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        ' The 20-unit drop is larger than the 6 units used for the pain list. At a
                        ' 14-unit line height the pain-situation text starts about one and a half
                        ' rows below its nominal row. The row after the label is not counted
                        ' separately.
                        Dim rect8 As New RectangleF(e.MarginBounds.Left, y + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, pdfont, textoSize, formato, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, pdfont, Brushes.Black, rect8, formato)
                        ' Same 90-character estimate as above. A short answer reserves 4 rows.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' No extra row is added here, unlike the pain list. 200 characters
                            ' gives Int(2.22) = 2 rows. 89 characters takes the else branch and
                            ' reserves 4 rows. Together with the increment at the start of this
                            ' answer, a 200-character answer moves count by 3 and an 89-character
                            ' one by 5.
                            count = count + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            count = count + 4
                        End If
                    End If
                End If
            End If
            ' unir holds scratch text for joined lists. It is cleared here so the next joining
            ' section starts empty.
            unir.Text = ""
        End If

        '********BOXPADRÃO COMEÇAR

        If count < 68 Then
            ' Section 8 uses a strict bound, so it starts only while count is 67 or less. Its
            ' heading and four items need five rows plus a trailing blank. Starting at 67, the
            ' last item lands on row 71 and count ends at 73. If count were already 68 here,
            ' acabou(8) would keep whatever value an earlier call gave it.
            acabou(8) = "sim"
            ' In VB, And binds tighter than Or, so the pri(8) test here qualifies only the last
            ' CheckBox term. The nested If below is what stops a second print.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then
                If pri(8) <> "foi" Then
                    ' Pattern used by every checkbox section: y takes the row at count, count
                    ' moves on by one, then the text is drawn at y. After the heading, one row is
                    ' used per checked item. On exit, count sits one past the next free row, which
                    ' leaves one blank row after each section.
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    ' Headings in this part of the page use pdfont, the same bold 9-point face as
                    ' the items. The underlined pdfont4 is used only for the headings of the
                    ' picture, palpation, pulse, diagnosis, goal and treatment blocks further
                    ' down.
                    e.Graphics.DrawString("Cabeça:", pdfont, Brushes.Black, leftM, y, New StringFormat())

                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    ' Items print in the order of these If blocks, not in the order they were
                    ' ticked, and an unchecked box takes no row. With only CheckBox114 checked,
                    ' the page shows the heading and then that one item on the row right after it,
                    ' followed by a blank row.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    ' parouno records the number of the section that printed last.
                    parouno = "8"
                    ' pri(8) is set only after every item row has been drawn, still inside the
                    ' guard. Once the head section has drawn anything, its whole list is on this
                    ' page, and a later call skips it.
                    pri(8) = "foi"
                End If
            End If
        End If

        '********BOXPADRÃO COMEÇAR

        If count <= 65 Then
            ' The hair section has up to 7 items. It starts only while count is at most 65.
            acabou(9) = "sim"
            ' This condition has no pri term, so it depends only on the seven hair boxes. The
            ' nested pri(9) test below is its only guard against a second print. Any of the seven
            ' boxes is enough to enter.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                If pri(9) <> "foi" Then
                    ' With count at 60 and all seven items checked, the heading sits on row 60,
                    ' the items fill rows 61 to 67, and count ends at 69. At a 14-unit line height
                    ' the last item is drawn at y = 938. The bound of 65 keeps the last item at
                    ' row 72 or above.
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Cabelos:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If

        '********BOXPADRÃO COMEÇAR

        If count <= 63 Then
            ' The eye section starts while count is 63 or less. Nine items plus the heading reach
            ' row 72 at that limit: heading on 63, items on 64 to 72, and count ends at 74.
            acabou(10) = "sim"
            ' As above, And binds tighter than Or, so the pri(10) test covers only CheckBox155.
            ' The nested If is what prevents a reprint.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then
                ' parouno is assigned before the pri(10) test. On a later call it therefore
                ' becomes "10" whenever one of the first eight eye boxes is checked, even if the
                ' eyes were printed earlier and nothing is drawn now. Code reading parouno after
                ' the call sees that value.
                parouno = "10"
                If pri(10) <> "foi" Then
                    pri(10) = "foi"
                    ' The eyes section has up to 9 items and the lowest fixed bound so far, 63.
                    linha = linha + 1
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Olhos:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    ' Items print in the order of these If blocks, from CheckBox153 first to
                    ' CheckBox155 last, whatever the box numbers. The trailing spaces in several
                    ' labels have no effect on layout, because each label is drawn on its own row.
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If

        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' Here acabou(11) is set only inside the pri(11) check. If the ears were printed on an
            ' earlier call, this leaves acabou(11) as it was.
            If pri(11) <> "foi" Then
                acabou(11) = "sim"

                ' And binds tighter than Or, so the pri(11) test qualifies only CheckBox174.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then
                    ' The ears need a heading and at most three items, so with the shared bound of
                    ' 66 the last item reaches row 69. Start at 66: heading on 66, items on 67 to
                    ' 69, count ending at 71.
                    parouno = "11"
                    pri(11) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Orelhas:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If

        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' The nose has five items. At the bound of 66 the heading is on row 66, the fifth item
            ' on row 71, and count ends at 73.
            acabou(12) = "sim"
            ' And binds tighter than Or, so the pri(12) test qualifies only CheckBox176. The
            ' nested If below blocks a reprint.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Nariz:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    ' The draw order is CheckBox177, 248, 176, 250, then 175. This differs from
                    ' the order in the outer condition. The printed order is set only by these If
                    ' blocks.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If

        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' The trismus answer is printed after its question on one point-form row, so a long
            ' answer is not wrapped. The bound of 66 keeps this two-row block at row 67 or above.
            acabou(13) = "sim"
            ' The question and answer share one row, and one blank row follows.
            If trism.Text <> "" And pri(13) <> "foi" Then
                ' The outer expression has one And and no Or, so the outer test already excludes
                ' an earlier print. The nested test repeats the same check and gives the same
                ' answer.
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " + trism.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                    linha = linha + 20
                    ' Starting at count 40, the answer is drawn on row 40 and the next section
                    ' begins at row 42.
                    count = count + 1
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 65 Then
            ' The lips have seven items, so the bound is 65. In the worst case the heading is on
            ' row 65, the items on 66 to 72, and count ends at 74.
            acabou(14) = "sim"
            ' And binds tighter than Or, so the pri(14) test qualifies only CheckBox178.
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then
                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Lábios:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 62 Then
            acabou(15) = "sim"

            ' Teeth and gums have up to 10 items, so this section starts only while count is at
            ' most 62.
            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True Then
                ' This outer condition has no pri term, so only this nested pri(15) test keeps the
                ' teeth and gums from printing twice.
                If pri(15) <> "foi" Then
                    parouno = "15"
                    pri(15) = "foi"
                    ' At the bound of 62 with all ten items checked, the heading is on row 62, the
                    ' items on 63 to 72, and count ends at 74. Any item added to this section
                    ' needs the bound lowered by one to keep the same last row.
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Dentes e gengivas:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' The throat answer takes the row at count plus one blank row, the same two-row
            ' footprint as the trismus answer. The bound of 66 keeps the answer at row 66 or
            ' above. The label and the ComboBox7 text are joined with one space and drawn
            ' unwrapped.
            acabou(16) = "sim"
            ' The throat answer takes one row plus one blank row.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Garganta " + ComboBox7.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                    linha = linha + 20
                    count = count + 1
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 56

        ' The sweat section's bound is 56 plus one for each of these 14 boxes left unchecked. The
        ' more items will print, the earlier the section must start. All unchecked gives 70, three
        ' checked gives 67, all fourteen checked gives 56.
        If CheckBox198.Checked = False Then
            ' Each unchecked box raises the bound by one, because an unchecked item prints no row.
            ' Counting starts from 56 so that all fourteen items, the heading and the blank row
            ' still fit. Starting at 55, the last item reaches row 69 and count ends at 71.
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
        ' Bounds built from unchecked boxes use a strict <, while the fixed bounds above use <=.
        If count < paradiminuir Then
            ' With every sweat box unchecked the bound is 70. The section then counts as reached
            ' for any count up to 69, even though nothing prints.
            acabou(17) = "sim"
            ' And binds tighter than Or, so the pri(17) test qualifies only CheckBox103.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Transpiração:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 68 Then
            ' The sleep block allows count up to 68 because its worst case is five rows. Starting
            ' at 68: bedtime answer on 68, blank on 69, quick-sleep answer on 70, blank on 71,
            ' sleep-quality answer on 72, and count ending at 73.
            acabou(18) = "sim"
            ' The sleep section prints if any of its three answers is filled. Each answer is drawn
            ' independently below.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                ' One guard covers all three sleep answers, so whichever of them are filled print
                ' together on the same call, in the fixed order bedtime, quick sleep, sleep
                ' quality.
                If pri(18) <> "foi" Then
                    ' The bedtime answer takes its row plus one blank row.
                    If TextBox6.Text <> "" Then
                        ' pri(18) and parouno are set inside each answer rather than once for the
                        ' block. The result is the same, because the block is entered only when at
                        ' least one answer is filled, so at least one of these assignments runs.
                        parouno = "18"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " + TextBox6.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If

                    ' This answer takes a single row with no blank row after it.
                    If dormerapid.Text <> "" Then
                        parouno = "18"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " + dormerapid.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                    End If

                    If comodorm.Text <> "" Then
                        parouno = "18"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        pri(18) = "foi"
                        ' y is recomputed after the increment, so this answer lands one row lower
                        ' and leaves a blank row above it.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como é teu sono? " + comodorm.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        ' This closing increment leaves count one past the sleep-quality row, so
                        ' the next section starts directly below it with no blank row. The blank
                        ' row for this answer is the one above it.
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 65 Then
            ' The dream block's bound is 65. In the worst case it uses a blank row, the dream
            ' answer and the dream description. From a start of 65 that is rows 65 to 67, with
            ' count ending at 68.
            acabou(19) = "sim"
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then
                If pri(19) <> "foi" Then
                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' The counter moves before y is taken, leaving a blank row above the dream
                        ' answer.
                        count = count + 1
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sonha? " + sonh.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If

                    ' The description takes y from count directly, with no blank row before it.
                    ' When the dream answer is empty, the description starts right at the current
                    ' count, without the blank row the dream answer would have added.
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como são seus sonhos? " + comosaosonhos.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 67 Then
            ' The bound of 67 covers the appetite block's worst case. Blank on 67, appetite on 68
            ' with the amount answer beside it, blank on 69, digestion note on 70, and count
            ' ending at 71.
            acabou(20) = "sim"
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then
                If pri(20) <> "foi" Then
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The appetite answer has a blank row above it and one below it. The next
                        ' two answers rely on y still holding this row.
                        count = count + 1
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Tem um bom apetite? " + ComboBox14.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Drawn on the same row y as the appetite answer, at a fixed x of 360, or
                        ' on a row of its own when that answer is empty.
                        If ComboBox14.Text = "" Then
                            ' When the appetite answer is empty, y would still hold the last row
                            ' set by an earlier section. It is recomputed here, and count moves
                            ' one row on, so the amount answer gets a row of its own.
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        ' x = 360 is an absolute page coordinate, not an offset from leftM. Moving
                        ' the margins shifts the appetite answer but not this one. The hearing
                        ' pair, by contrast, uses leftM + 360.
                        e.Graphics.DrawString("Come muito? " + ComboBox15.Text, pdfont, Brushes.Black, 360, y, New StringFormat())
                        linha = linha + 20
                    End If
                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The digestion note reads y from count after the appetite rows, so it
                        ' falls below the blank row that follows the appetite answer. With the
                        ' appetite answer empty and the amount answer filled, the note lands on
                        ' the row right after the amount answer, with no blank row between them.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre apetite e digestão: " + ComboBox16.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' The thirst block follows the appetite block row for row: blank, thirst answer with
            ' the drinking answer at x = 360 on the same row, blank, then the note. The bound of
            ' 66 keeps its last row at 69: blank 66, answer 67, blank 68, note 69.
            acabou(21) = "sim"
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then
                If pri(21) <> "foi" Then
                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' Same layout as the appetite answer: blank row, answer row, blank row.
                        count = count + 1
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Sente muita sede? " + ComboBox17.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' As in the appetite block, when ComboBox17 is empty the drinking answer
                        ' gets its own row at x = 360, and count advances by one for it.
                        If ComboBox17.Text = "" Then
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        e.Graphics.DrawString("Bebe muito líquido? " + ComboBox18.Text, pdfont, Brushes.Black, 360, y, New StringFormat())
                        linha = linha + 20
                    End If
                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre a sede: " + ComboBox20.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' The hearing block has the same four-row layout and the bound of 66. Its second
            ' answer is placed at leftM + 360, so its x moves with the left margin while the
            ' appetite and thirst pairs stay at 360.
            acabou(22) = "sim"
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then
                If pri(22) <> "foi" Then
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' Same layout as the appetite answer: blank row, answer row, blank row.
                        count = count + 1
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Ouve bem? " + ComboBox22.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' Shares the hearing answer's row, 360 units right of the margin, or
                        ' takes a row of its own when that answer is empty.
                        If ComboBox22.Text = "" Then
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " + senteouvidu.Text, pdfont, Brushes.Black, leftM + 360, y, New StringFormat())
                        linha = linha + 20
                    End If
                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos ouvidos? " + quesenteouvidos.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' The eyesight block repeats the four-row layout under the bound of 66. Its second
            ' answer, like the appetite and thirst pairs, is at the absolute x of 360.
            acabou(23) = "sim"
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then
                If pri(23) <> "foi" Then
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Same layout as the appetite answer: blank row, answer row, blank row.
                        count = count + 1
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Enxerga bem? " + ComboBox25.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Shares the eyesight answer's row at a fixed x of 360, or takes a row of
                        ' its own when that answer is empty.
                        If ComboBox25.Text = "" Then
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos olhos? " + algoolhos.Text, pdfont, Brushes.Black, 360, y, New StringFormat())
                        linha = linha + 20
                    End If
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " + sentenosolhos.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 42

        ' The speech bound is 42 plus one per unchecked box among these 10. It ranges from 52 with
        ' none checked down to 42 with all checked.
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

        ' A strict < with the computed bound: with no speech box checked count must be below 52,
        ' and with all ten checked below 42. Starting at 41 with all ten checked, the heading is
        ' on row 41, the last item on row 51, and count ends at 53.
        If count < paradiminuir Then

            acabou(24) = "sim"
            ' This condition has no pri term, so only the nested pri(24) test keeps the speech
            ' section from printing twice. Any one of the ten boxes is enough to enter.
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True Then
                If pri(24) <> "foi" Then
                    parouno = "24"
                    pri(24) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Fala:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 55

        ' The breathing bound is 55 plus one per unchecked box among these 17. It ranges from 72
        ' with none checked down to 55 with all checked.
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

        ' With all seventeen boxes checked the bound is 55, so the section starts no lower than
        ' row 54. CheckBox206's item is split over two DrawString calls and takes two rows, but
        ' the bound counts it as one. With everything checked the heading is on row 54 and the
        ' eighteen item rows run from 55 to 72.
        If count < paradiminuir Then

            acabou(25) = "sim"
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then
                If pri(25) <> "foi" Then
                    parouno = "25"
                    pri(25) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Respiração:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    ' Point-form DrawString does not wrap, so this long item is split across two
                    ' DrawString calls and takes two rows.
                    If CheckBox206.Checked = True Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 42

        ' The stool bound is 42 plus one per unchecked box among these 11, giving 53 with none
        ' checked.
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

        ' Eleven stool items: with all of them checked the bound is 42. The heading then starts at
        ' row 41 at most, the last item lands on row 52, and count ends at 54.
        If count < paradiminuir Then

            acabou(26) = "sim"
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True Then
                If pri(26) <> "foi" Then
                    parouno = "26"
                    pri(26) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Fezes:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1

                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 42

        ' The urine bound is 42 plus one per unchecked box among these 10, giving 52 with none
        ' checked.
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

        ' Ten urine items: with all of them checked the start must be below 42. The heading is
        ' then on row 41 at most and the last item on row 51.
        If count < paradiminuir Then
            acabou(27) = "sim"
            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True Then
                If pri(27) <> "foi" Then
                    parouno = "27"
                    pri(27) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Urina:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 56
        ' The menstruation bound is 56 plus one per unchecked box among these 15, giving 71 with
        ' none checked.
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

        ' Fifteen menstruation items: with all of them checked the bound is 56. The heading then
        ' starts at row 55 at most and the fifteenth item lands on row 70.
        If count < paradiminuir Then

            acabou(28) = "sim"
            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then
                If pri(28) <> "foi" Then
                    parouno = "28"
                    pri(28) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Menstruação:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 67
        ' The leucorrhoea bound is 67 plus one per unchecked box among these 5, giving 72 with
        ' none checked.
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

        ' Five leucorrhoea items: all checked gives a bound of 67. The heading is then at row 66
        ' at most and the last item on row 71.
        If count < paradiminuir Then
            acabou(29) = "sim"
            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True Then
                If pri(29) <> "foi" Then
                    parouno = "29"
                    pri(29) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Leucorréia:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1

                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 63
        ' The hiccup, belching and vomiting bound is 63 plus one per unchecked box among these 9,
        ' giving 72 with none checked.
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

        ' Nine hiccup, belching and vomiting items: all checked gives a bound of 63. The heading
        ' is then by row 62 and the last item on row 71.
        If count < paradiminuir Then
            acabou(30) = "sim"
            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True Then
                If pri(30) <> "foi" Then
                    parouno = "30"
                    pri(30) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Soluço, arroto e vômito:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1

                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 66
        ' The smell bound is 66 plus one per unchecked box among these 6, giving 72 with none
        ' checked.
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

        ' Six smell items: all checked gives a bound of 66. The heading is then by row 65 and the
        ' last item on row 71.
        If count < paradiminuir Then
            acabou(31) = "sim"
            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True Then
                If pri(31) <> "foi" Then
                    parouno = "31"
                    pri(31) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Olfação:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 42
        ' The dizziness bound is 42 plus one per unchecked box among these 6, giving 48 with none
        ' checked.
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

        ' Six dizziness items, with CheckBox245's text split over two rows: all checked gives a
        ' bound of 42. The heading is then at row 41 at most, and the seven item rows end on row
        ' 48 with count at 50. The bound counts CheckBox245 as one row.
        If count < paradiminuir Then
            acabou(32) = "sim"
            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True Then
                If pri(32) <> "foi" Then
                    parouno = "32"
                    pri(32) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Vertigens:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox245.Checked = True Then
                        ' This item is split over two DrawString calls because point-form text
                        ' does not wrap, so it takes two rows.
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox242.Checked = True Then
                        ' This long item is drawn as a single point-form row. Unlike CheckBox245's
                        ' text it is not split, so it takes one row whatever its length.
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 66 Then
            ' The pregnancy block's bound is 66. With both answers filled it takes four rows: the
            ' answer, a blank, the duration and another blank. Starting at 66, the duration is
            ' drawn on row 68 and count ends at 70.
            acabou(33) = "sim"

            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    ' The pregnancy answer takes its row plus one blank row.
                    e.Graphics.DrawString("Está grávida? " + ComboBox31.Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                    linha = linha + 20
                    count = count + 1
                    ' The duration is considered only inside the pregnancy block. A filled
                    ' TextBox20 with an empty ComboBox31 therefore prints nothing.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        ' The duration is drawn at the absolute x of 300 on its own row, below the
                        ' pregnancy answer and its blank row, not beside it.
                        e.Graphics.DrawString("Quanto tempo? " + TextBox20.Text, pdfont, Brushes.Black, 300, y, New StringFormat())
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If

        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 64 Then
            ' The other-symptoms section starts only while count is at most 64 and pri(34) is not
            ' yet "foi".
            If pri(34) <> "foi" Then
                Dim sizeauriclulas As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                ' count moves two rows before the minimum of 9 is applied. From count 5 it becomes
                ' 7 and is then raised to 9. From count 40 it becomes 42 and stays there.
                count = count + 1
                y = (count * pdfont.GetHeight(e.Graphics))
                count = count + 1
                ' The section never starts above row 9, which is 9 line heights from the page's
                ' top edge.
                If count < 9 Then
                    count = 9
                End If

                acabou(34) = "sim"
                ' acabou(34) is set before the list is checked, so an empty symptom list still
                ' counts as done.
                If sintomaspaciente.Items.Count <> 0 Then
                    ' pri(34) is set only when the symptom list has entries. With an empty list
                    ' the section is marked reached but not printed. A later call whose count is
                    ' at most 64 then enters this block again, adds its two rows and clears
                    ' unir.Text, though it still prints nothing.
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""
                    ' This read of Items(0) has no count test of its own. The enclosing
                    ' Items.Count <> 0 test is what keeps the index in range.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If
                    For i As Integer = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun + ", " + sintomaspaciente.Items(i).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' One more row before y is taken puts the symptom text three rows below the
                    ' count held when the section started. When the minimum of 9 applied, the text
                    ' starts at row 10, which is y = 140 at a 14-unit line height.
                    count = count + 1

                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    ' Ten rows are reserved after the wrapped symptom text. Text of 90 characters
                    ' or more adds Int(Len / 90) - 1 further rows, and shorter text adds 2. For
                    ' 400 characters that is Int(4.44) - 1 = 3 extra rows.
                    count = count + 10
                    Dim rect7 As New RectangleF(e.MarginBounds.Left, y + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' rect1 starts exactly at y with no extra drop, unlike the 6-unit drop for the
                    ' pain list and the 8-unit drop for the ear points.
                    Dim rect1 As New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Outros sintomas: " + unir.Text, pdfont, textoSize, formato, 50, 15)
                    e.Graphics.DrawString("Outros sintomas: " + unir.Text, pdfont, Brushes.Black, rect1, formato)
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    If Int(Len(unir.Text) / 90) > 0 Then
                        count = count + (Int(Len(unir.Text) / 90) - 1)
                    Else
                        count = count + 2
                    End If
                End If
                ' unir.Text is cleared whenever this block runs, whether or not the list was
                ' empty, so the shared buffer is blank again before the ear-point block reuses it.
                unir.Text = ""
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 25
        ' The face bound is 25 plus one per unchecked box among these 26. It is 51 with none
        ' checked and 25 with all checked.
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

        ' The tongue (36) and eye (37) sections are nested inside this face guard. When this bound
        ' fails, none of the three is considered and none of their acabou entries is set.
        If count < paradiminuir Then
            ' The minimum applies only after the face bound has passed. If count is 3 here it
            ' becomes 9, so at a 14-unit line height the face heading and the top of the picture
            ' are drawn at y = 126.
            If count < 9 Then
                ' The face section and the two nested under it never start above row 9.
                count = 9
            End If

            ' acabou(35) is set even when no face box is checked. The tongue and eye marks,
            ' acabou(36) and acabou(37), still depend on their own bounds below, inside this same
            ' block.
            acabou(35) = "sim"
            If CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True Then
                ' The face picture and the list both sit under this guard. The picture is
                ' therefore drawn once, on the call that prints the list, and is skipped with it
                ' on later calls.
                If pri(35) <> "foi" Then
                    ' The face picture is drawn beside the list. count16xx reserves 24 rows from
                    ' the heading so the next section starts below the picture even when few items
                    ' are checked.
                    Dim count16xx As Integer = count + 24
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    pri(35) = "foi"

                    ' The picture is drawn at the heading's row, 300 units right of the margin.
                    ' The point overload of DrawImage uses the image's own physical size.
                    Using imgFace As Image = My.Resources.face
                        e.Graphics.DrawImage(imgFace, leftM + 300, y)
                    End Using
                    ' The heading shares its y with the top of the picture. The picture starts 300
                    ' units to the right, so the text column on the left and the picture begin at
                    ' different x values.
                    e.Graphics.DrawString("Fisiognomonia:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1

                    ' Items print in the order of these If blocks, which matches neither the box
                    ' numbers nor the order in the condition above. CheckBox253 to 256, for
                    ' example, print between the region 2 and region 6 items.
                    If CheckBox67.Checked = True Then
                        e.Graphics.DrawString("Região 1 com edema", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox66.Checked = True Then
                        e.Graphics.DrawString("Região 1 escura", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox65.Checked = True Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox70.Checked = True Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox253.Checked = True Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox254.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox255.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox256.Checked = True Then
                        e.Graphics.DrawString("Região 5 com rugas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox69.Checked = True Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox68.Checked = True Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox73.Checked = True Then
                        e.Graphics.DrawString("Região 6 pálida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox72.Checked = True Then
                        e.Graphics.DrawString("Região 6 com rachaduras", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox71.Checked = True Then
                        e.Graphics.DrawString("Região 6 ressecada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox76.Checked = True Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox75.Checked = True Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox74.Checked = True Then
                        e.Graphics.DrawString("Região 7 pálida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox79.Checked = True Then
                        e.Graphics.DrawString("Região 7 com rachaduras", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox78.Checked = True Then
                        e.Graphics.DrawString("Região 7 ressecada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox77.Checked = True Then
                        e.Graphics.DrawString("Região 8 vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox84.Checked = True Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox83.Checked = True Then
                        e.Graphics.DrawString("Região 9 vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox82.Checked = True Then
                        e.Graphics.DrawString("Região 9 pálida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox81.Checked = True Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox80.Checked = True Then
                        e.Graphics.DrawString("Batimento das asas do nariz", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox85.Checked = True Then
                        e.Graphics.DrawString("Orelhas pálidas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                    End If

                    ' If the item list was shorter than the picture, count is pushed down to the
                    ' reserved row.
                    If count < count16xx Then
                        count = count16xx
                    End If
                End If
            End If

            '********BOXPADRÃO COMEÇAR
            paradiminuir = 3
            ' The tongue bound is 3 plus one per unchecked box among these 47. It is 50 with none
            ' checked and 40 with ten checked.
            If CheckBox4.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox3.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox40.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox44.Checked = False Then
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

            ' With the face printed from row 9, count16xx forces count to at least 33 here. The
            ' tongue bound is 50 minus the number of checked boxes, so the tongue then starts only
            ' if fewer than 17 of its boxes are checked. With 17 checked the bound is 33, and
            ' count 33 fails the strict test.
            If count < paradiminuir Then
                acabou(36) = "sim"
                If CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True Then
                    ' The tongue guard holds both the picture and the list. A tongue printed on an
                    ' earlier call is not redrawn, picture included.
                    If pri(36) <> "foi" Then
                        ' The heading takes one row plus a blank row. count17xx then reserves 20
                        ' more rows so following text clears the tongue picture drawn 240 units
                        ' right of the margin.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 2
                        pri(36) = "foi"
                        Dim count17xx As Integer = count + 20
                        Using imgLingua As Image = My.Resources.lingua2
                            ' The point overload of DrawImage places the picture's top-left corner
                            ' at (leftM + 240, y), the heading row. The face picture uses an
                            ' offset of 300 instead, and the iris picture 150.
                            e.Graphics.DrawImage(imgLingua, leftM + 240, y)
                        End Using
                        e.Graphics.DrawString("Língua:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        If CheckBox4.Checked = True Then
                            e.Graphics.DrawString("Pálida e úmida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox3.Checked = True Then
                            e.Graphics.DrawString("Pálida e seca", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox21.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox23.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox20.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox24.Checked = True Then
                            e.Graphics.DrawString("Centro da língua arroxeado", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox32.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox35.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox22.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox25.Checked = True Then
                            e.Graphics.DrawString("Centro da língua vermelho", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox62.Checked = True Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox31.Checked = True Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox34.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox33.Checked = True Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox29.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox28.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox27.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox26.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox30.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox49.Checked = True Then
                            e.Graphics.DrawString("Saburra cinza", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox50.Checked = True Then
                            e.Graphics.DrawString("Saburra seca e amarela", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox51.Checked = True Then
                            e.Graphics.DrawString("Saburra espessa no centro", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox36.Checked = True Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox52.Checked = True Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox41.Checked = True Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox37.Checked = True Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox53.Checked = True Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox40.Checked = True Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox48.Checked = True Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox39.Checked = True Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox47.Checked = True Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox46.Checked = True Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox61.Checked = True Then
                            e.Graphics.DrawString("Fissuras horizontais", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox60.Checked = True Then
                            e.Graphics.DrawString("Fissuras irregulares", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox55.Checked = True Then
                            e.Graphics.DrawString("Língua enrolada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox58.Checked = True Then
                            e.Graphics.DrawString("Língua desviada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox44.Checked = True Then
                            e.Graphics.DrawString("Língua trêmula", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox38.Checked = True Then
                            e.Graphics.DrawString("Língua rígida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox42.Checked = True Then
                            e.Graphics.DrawString("Lateral aumentada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        ' This item's text begins in lower case and reads as a continuation of the
                        ' item above. It is still drawn on its own row whenever CheckBox59 is
                        ' checked, whether or not CheckBox42 is.
                        If CheckBox59.Checked = True Then
                            e.Graphics.DrawString("na área do estômago", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox57.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e pálida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox56.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox43.Checked = True Then
                            e.Graphics.DrawString("Língua longa e vermelha", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox45.Checked = True Then
                            e.Graphics.DrawString("Língua com marcas de dentes", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox54.Checked = True Then
                            e.Graphics.DrawString("Língua ulcerada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox64.Checked = True Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox63.Checked = True Then
                            e.Graphics.DrawString("Coberta por feridas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        ' If the tongue list was shorter than the picture, count is pushed down to
                        ' the reserved row.
                        If count < count17xx Then
                            count = count17xx
                        End If
                    End If
                End If
            End If

            '********BOXPADRÃO COMEÇAR
            paradiminuir = 33
            ' The eye bound is 33 plus one per unchecked box among these 18, giving 51 with none
            ' checked.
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

            ' With all eighteen eye boxes checked the start must be at row 32 or above. The
            ' heading and the picture top are on row 32, the sub-heading on row 46, the items on
            ' rows 47 to 64, and count ends at 66.
            If count < paradiminuir Then
                If count < 9 Then
                    ' The eye section never starts above row 9.
                    count = 9
                End If

                ' acabou(36) and acabou(37) can be reached only through the face bound. A record
                ' with many face boxes checked can therefore hold back the diagnosis block until a
                ' call on which count is below that bound.
                acabou(37) = "sim"
                If CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True Then
                    If pri(37) <> "foi" Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        pri(37) = "foi"
                        Dim count18xx As Integer = count + 11
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            ' The iris picture is placed 150 units right of the margin, closer
                            ' than the face and tongue pictures. The heading is drawn on the same
                            ' row as the picture's top edge.
                            e.Graphics.DrawImage(imgIris, leftM + 150, y)
                        End Using
                        ' The heading is drawn on the picture's top row. Item rows start 14 rows
                        ' further down, below the iris picture drawn 150 units right of the
                        ' margin.
                        count = count + 14
                        e.Graphics.DrawString("Olho segundo a MTC:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1
                        ' A second, plain heading in pdfont follows 14 rows below the first, and
                        ' the items start on the row after it.
                        e.Graphics.DrawString("Sinais dos olhos:", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        count = count + 1

                        If CheckBox1.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox2.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox6.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox5.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox10.Checked = True Then
                            e.Graphics.DrawString("Esclera escura", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox9.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox7.Checked = True Then
                            e.Graphics.DrawString("Globo ocular protaído", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox14.Checked = True Then
                            e.Graphics.DrawString("Globo ocular afundado", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox13.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox12.Checked = True Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox11.Checked = True Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox18.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox17.Checked = True Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox16.Checked = True Then
                            e.Graphics.DrawString("Pálpebras escuras", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox15.Checked = True Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox19.Checked = True Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox252.Checked = True Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 56
        ' The Xi palpation bound is 56 plus one for each of the 12 point pairs with neither button
        ' on, giving 68 with none set.
        If RadioButton86.Checked = False And RadioButton87.Checked = False Then
            ' Each Xi point is a pair of buttons. A pair adds one to the bound only when neither
            ' button is on, because a point with either button on prints exactly one row. With all
            ' twelve points set the bound is 56, so the heading starts at row 55 at most and the
            ' last point prints on row 67.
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

        If count < paradiminuir Then
            ' acabou(38) is set whenever the Xi bound passes, even with no point set, because with
            ' all twelve pairs empty the bound is 68.
            acabou(38) = "sim"
            If RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                If pri(38) <> "foi" Then
                    pri(38) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Palpação pontos Xi:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1

                    'XI 1
                    If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                        ' Each point prints one row: "superficial" when the first button of its
                        ' pair is on, "profundo" otherwise.
                        If RadioButton86.Checked = True Then
                            e.Graphics.DrawString("P6 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            ' This Else branch is reached only when the second button of the pair
                            ' is on, because the enclosing If already requires one of the two.
                            ' "profundo" here therefore means RadioButton87 is checked.
                            e.Graphics.DrawString("P6 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'XI 2
                    If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                        If RadioButton88.Checked = True Then
                            e.Graphics.DrawString("PC4 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '3
                    If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                        If RadioButton90.Checked = True Then
                            e.Graphics.DrawString("C6 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("C6 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '4
                    If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                        If RadioButton92.Checked = True Then
                            e.Graphics.DrawString("BP8 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '5
                    If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                        If RadioButton94.Checked = True Then
                            e.Graphics.DrawString("F6 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F6 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '6
                    If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                        If RadioButton96.Checked = True Then
                            e.Graphics.DrawString("R5 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("R5 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '7
                    If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                        If RadioButton98.Checked = True Then
                            e.Graphics.DrawString("IG7 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '8
                    If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                        If RadioButton100.Checked = True Then
                            e.Graphics.DrawString("TA7 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '9
                    If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                        If RadioButton102.Checked = True Then
                            e.Graphics.DrawString("ID6 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '10
                    If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                        If RadioButton104.Checked = True Then
                            e.Graphics.DrawString("E34 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("E34 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '11
                    If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                        If RadioButton106.Checked = True Then
                            e.Graphics.DrawString("VB36 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    '12
                    If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                        If RadioButton108.Checked = True Then
                            e.Graphics.DrawString("B63 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B63 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 56
        ' The Shu palpation bound is 56 plus one for each of the 12 pairs with neither button on.
        If RadioButton61.Checked = False And RadioButton63.Checked = False Then
            ' The Shu pairs are not numbered in sequence: 61 pairs with 63, and 62 with 64. The
            ' draw blocks below use the same pairings, so the bound and the printed rows agree.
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

        ' With all twelve Shu points set the bound is 56, the same worst case as the Xi block:
        ' heading on row 55, last point on row 67.
        If count < paradiminuir Then
            acabou(39) = "sim"
            If RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                If pri(39) <> "foi" Then
                    pri(39) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Palpação pontos Shu:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    'shu 61
                    If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                        ' As in the Xi block, "superficial" comes from the first button of each
                        ' pair and "profundo" from the other. The printed order follows these
                        ' blocks, so B18 prints after B20 and before B23.
                        If RadioButton61.Checked = True Then
                            e.Graphics.DrawString("B13 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B13 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 62
                    If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                        If RadioButton62.Checked = True Then
                            e.Graphics.DrawString("B14 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B14 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 65
                    If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                        If RadioButton65.Checked = True Then
                            e.Graphics.DrawString("B15 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B15 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 68
                    If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                        If RadioButton68.Checked = True Then
                            e.Graphics.DrawString("B20 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B20 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 76
                    If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                        If RadioButton76.Checked = True Then
                            e.Graphics.DrawString("B18 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B18 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 74
                    If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                        If RadioButton74.Checked = True Then
                            e.Graphics.DrawString("B23 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B23 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 72
                    If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                        If RadioButton72.Checked = True Then
                            e.Graphics.DrawString("B25 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B25 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 70
                    If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                        If RadioButton70.Checked = True Then
                            e.Graphics.DrawString("B22 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B22 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 84
                    If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                        If RadioButton84.Checked = True Then
                            e.Graphics.DrawString("B27 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B27 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 82
                    If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                        If RadioButton82.Checked = True Then
                            e.Graphics.DrawString("B21 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B21 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 80
                    If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                        If RadioButton80.Checked = True Then
                            e.Graphics.DrawString("B19 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B19 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'shu 78
                    If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                        If RadioButton78.Checked = True Then
                            e.Graphics.DrawString("B28 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B28 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 56
        ' The Mo palpation bound is 56 plus one for each of the 12 pairs with neither button on.
        If RadioButton128.Checked = False And RadioButton129.Checked = False Then
            ' The Mo pairs run from 128 to 133 in sequence, then jump to 152 through 169. The gap
            ' in button numbers does not affect the bound, which still counts twelve pairs.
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

        ' This Mo block marks acabou(40) when count is below its computed bound. If the bound does
        ' not pass, a second copy of the block near the end gets another chance on the same call,
        ' with a fixed bound of 55.
        If count < paradiminuir Then
            acabou(40) = "sim"
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                If pri(40) <> "foi" Then
                    pri(40) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    'mo1
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo2
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo3
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo4
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo5
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo6
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo7
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo8
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo9
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo10
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo11
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo12
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 59
        ' The left-pulse bound is 59 plus one for each organ with neither strength button on.
        ' There are six organs, so the bound is 65 when none is set. Beat-count buttons do not
        ' affect the bound.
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

        ' With a strength set for all six left-pulse organs the bound is 59, so the block starts
        ' by row 58. If each organ has one strength and one count chosen, the blank row is 58, the
        ' heading 59, and the organ lines fill rows 60 to 65.
        If count < paradiminuir Then
            ' acabou(41) is the highest mark the peqUM loop checks. The left pulse is therefore
            ' the last section whose bound must pass before the diagnosis block can start.
            acabou(41) = "sim"
            If RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True Then
                If pri(41) <> "foi" Then
                    pri(41) = "foi"
                    ' This increment leaves a blank row above the pulse heading.
                    count = count + 1

                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    linha = linha + 20

                    'intestino delgado
                    If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                        ' A row prints only when both a strength (pleno or fino) and a beat count
                        ' are chosen for the organ. Either one alone prints nothing for that
                        ' organ, though the heading has already been drawn.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        ' Each organ line computes y from count, draws, then advances count.
                        ' Consecutive lines sit on consecutive rows with no blank row between them
                        ' or after the heading. With RadioButton1 and RadioButton5 on, only the
                        ' second of the six small-intestine tests passes, and one line prints.
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If

                    'vb
                    If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                        ' The gallbladder uses strength buttons 8 (pleno) and 9 (fino) with count
                        ' buttons 14, 15 and 13. In that order they stand for more than five, four
                        ' to five, and fewer than four beats.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    'bexiga
                    If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                        ' The bladder pairs strength buttons 10 and 11 with count buttons 7, 12
                        ' and 3. RadioButton7 gives "mais de cinco", 12 gives "quatro a cinco" and
                        ' 3 gives "menos de quatro".
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    'coração
                    If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                        ' The heart uses strength buttons 23 and 24 with count buttons 29, 30 and
                        ' 28, in the same more, four-to-five, fewer order as the other organs.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    'fígado
                    If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                        ' The liver uses strength buttons 21 and 22 with count buttons 26, 27 and
                        ' 25.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If

                    'rim
                    If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                        ' The kidney uses strength buttons 19 and 20 with count buttons 17, 18 and
                        ' 16.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                End If
            End If

        End If
        '********BOXPADRÃO COMEÇAR
        paradiminuir = 59
        ' The right-pulse bound works like the left one: 59 plus one per organ with no strength
        ' chosen, 65 at most.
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

        If count < paradiminuir Then
            ' acabou(42) is outside the range the peqUM loop checks, but inside the 7 to 45 range
            ' the consent block checks. The right-pulse bound must therefore pass on some call
            ' before the consent text prints.
            acabou(42) = "sim"
            If RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True Then
                If pri(42) <> "foi" Then
                    pri(42) = "foi"
                    count = count + 1

                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    linha = linha + 20

                    'Intestino grosso
                    If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                        ' Same rule as the left pulse: a row prints only for a strength and
                        ' beat-count pair that are both on.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If

                    'Estomago
                    If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                        ' The stomach uses strength buttons 36 and 37 with count buttons 41, 42
                        ' and 40.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If

                    'Triplo
                    If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                        ' The triple heater uses strength buttons 34 and 35 with count buttons 32,
                        ' 33 and 31.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If

                    'Pulmao
                    If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                        ' The lung uses strength buttons 53 and 54 with count buttons 59, 60 and
                        ' 58.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If

                    'baço pancreas
                    If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                        ' The spleen-pancreas uses strength buttons 51 and 52 with count buttons
                        ' 56, 57 and 55.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If

                    'pericárdio
                    If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                        ' The pericardium uses strength buttons 49 and 50 with count buttons 47,
                        ' 48 and 46.
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                        count = count + 1
                    End If
                End If
            End If
        End If
        '********BOXPADRÃO COMEÇAR

        If count <= 55 Then
            ' This repeats the Mo palpation block with a bound of 55. It draws only when pri(40)
            ' is still not "foi", that is, when the earlier Mo block did not print it.
            acabou(40) = "sim"
            ' The fixed bound of 55 matches the Mo block's worst case with all twelve points set:
            ' heading on row 55, points on rows 56 to 67. acabou(40) is set here whenever count is
            ' at most 55, even if the first Mo bound failed earlier on this call.
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                If pri(40) <> "foi" Then
                    pri(40) = "foi"
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    'mo1
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo2
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo3
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo4
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo5
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo6
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo7
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo8
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo9
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo10
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo11
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    'mo12
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", pdfont, Brushes.Black, leftM, y, New StringFormat())
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If

        ''*******************************fIM DIAGNÓSTICO************************************************
        Dim peqUM As String
        ' peqUM is "sim" only when acabou(7) through acabou(41) are all "sim". A single unset
        ' entry holds back everything that follows: diagnosis, goals, treatment, ear points,
        ' chiropractic and the consent block.
        peqUM = "sim"
        ' The loop stops at the first index whose mark is not "sim". One section that has not yet
        ' passed its bound on any call is enough to keep peqUM at "nao" for this whole call.
        For i As Integer = 7 To 41
            If acabou(i) <> "sim" Then
                peqUM = "nao"
                Exit For
            End If
        Next
        ' The treatment list takes one row per item, so each item lowers the bound by one. Five
        ' items need count below 44. With 49 or more items the block never starts.
        paradiminuir = 49 - pontostratado.Items.Count
        ' Both conditions are needed. count must leave room for the treatment list, and every
        ' section from 7 to 41 must have been reached on this or an earlier call. With three
        ' treatment items the bound is 46, so count 45 still passes.
        If count < paradiminuir And peqUM = "sim" Then
            ' pri(44) is set even when no diagnosis, goal or treatment text exists. The later
            ' blocks that need pri(44) = "foi" can therefore still run.
            count = count + 1
            ' count moves one row before y is taken, so a blank row separates the last section
            ' above from the diagnosis heading.
            y = topM + (count * pdfont.GetHeight(e.Graphics))
            ' acabou(44) is set each time this block's test passes, including on calls where
            ' pri(44) is already "foi" and nothing is drawn.
            acabou(44) = "sim"
            If pri(44) <> "foi" Then
                pri(44) = "foi"

                ' Each wrapped diagnosis entry advances a fixed number of rows whatever its
                ' length: 3 for DIAG and DIAG2, 2 for DIAGYINYANG.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    ' The heading is drawn only when at least one of the three diagnosis texts is
                    ' filled. With all three empty this part draws nothing and uses no rows.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    count = count + 1
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    If DIAG.Text <> "" Then
                        ' Each entry gets a rectangle as wide as the margins, starting at the
                        ' current row, and its text wraps inside it. At a 14-unit line height,
                        ' DIAG at row 50 is drawn from y = 700, and DIAG2, if present, from row 53
                        ' at y = 742.
                        Dim rect1 As New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG.Text, pdfont, textoSize, formato, 50, 15)
                        e.Graphics.DrawString("- " + DIAG.Text, pdfont, Brushes.Black, rect1, formato)
                        linha = linha + 20
                        count = count + 3
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                    End If
                    If DIAG2.Text <> "" Then
                        Dim rect1 As New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG2.Text, pdfont, textoSize, formato, 50, 15)
                        e.Graphics.DrawString("- " + DIAG2.Text, pdfont, Brushes.Black, rect1, formato)
                        linha = linha + 20
                        count = count + 3
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim rect1 As New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAGYINYANG.Text, pdfont, textoSize, formato, 50, 15)
                        e.Graphics.DrawString("- " + DIAGYINYANG.Text, pdfont, Brushes.Black, rect1, formato)
                        linha = linha + 20
                        count = count + 2
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                    End If
                End If
                ' This row is added even when the diagnosis heading was skipped. Goals therefore
                ' start one row below the position reached after the diagnosis entries.
                count = count + 1
                y = topM + (count * pdfont.GetHeight(e.Graphics))

                ' peqUM is already "sim" inside this block. Since And binds tighter than Or, that
                ' test would qualify only the last term anyway.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And peqUM = "sim" Then
                    ' The goal heading and its three entries mirror the diagnosis. obje1 and obje2
                    ' advance 3 rows each and objeyinyang advances 2, whatever their wrapped
                    ' length.
                    e.Graphics.DrawString("Objetivo:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    count = count + 1
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    If obje1.Text <> "" Then
                        Dim rect1 As New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje1.Text, pdfont, textoSize, formato, 50, 15)
                        e.Graphics.DrawString("- " + obje1.Text, pdfont, Brushes.Black, rect1, formato)
                        linha = linha + 20
                        count = count + 3
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then
                        Dim rect1 As New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje2.Text, pdfont, textoSize, formato, 50, 15)
                        e.Graphics.DrawString("- " + obje2.Text, pdfont, Brushes.Black, rect1, formato)
                        linha = linha + 20
                        count = count + 3
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim rect1 As New RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + objeyinyang.Text, pdfont, textoSize, formato, 50, 15)
                        e.Graphics.DrawString("- " + objeyinyang.Text, pdfont, Brushes.Black, rect1, formato)
                        linha = linha + 20
                        count = count + 2
                        y = topM + (count * pdfont.GetHeight(e.Graphics))
                    End If
                End If

                ' Items.Count - 1 >= 0 means at least one treatment item.
                If pontostratado.Items.Count - 1 >= 0 And peqUM = "sim" Then
                    ' A blank row comes before the treatment heading. With no goals, two
                    ' increments have run since the diagnosis entries ended, so the heading sits
                    ' two rows below the last diagnosis row.
                    count = count + 1
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Conduta definida pelo profissional:", pdfont4, Brushes.Black, leftM, y, New StringFormat())
                    count = count + 1
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    ' Each non-empty item takes one unwrapped row. The bound computed before this
                    ' block counted all items, including empty ones that print nothing here.
                    For i As Integer = 0 To pontostratado.Items.Count - 1
                        ' An item with an empty first column is skipped and takes no row. Each
                        ' printed item reads SubItems 0 to 2, so every row needs at least three
                        ' columns or indexing throws.
                        If pontostratado.Items(i).SubItems(0).Text <> "" Then
                            e.Graphics.DrawString(pontostratado.Items(i).SubItems(0).Text + " - " + pontostratado.Items(i).SubItems(1).Text + " - " + pontostratado.Items(i).SubItems(2).Text, pdfont, Brushes.Black, leftM, y, New StringFormat())
                            count = count + 1
                            y = topM + (count * pdfont.GetHeight(e.Graphics))
                        End If
                    Next
                End If
            End If

        End If
        ' Ear points print only after the diagnosis block has been drawn (pri(44) = "foi") and
        ' while count is below 65.
        If count < 65 And peqUM = "sim" And pri(44) = "foi" Then
            ' y is count times the line height without topM. Since topM is 0, the value matches
            ' the other rows. It is recomputed before the ear points are drawn.
            y = (count * pdfont.GetHeight(e.Graphics))
            ' acabou(43) is set whenever this test passes. Because the block follows the diagnosis
            ' in the handler, it can be set on the same call on which pri(44) is first marked.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim pontoauricular As String = ""

                ' The connection is closed and reopened through AbrirBanco before the query runs.
                ' The loop below reads oDataTable after CarregarDataSet.
                oDB.Close()
                AbrirBanco()
                pontoauricular = ""

                ' nome is matched by prefix (LIKE 'text%') and busca by equality, with rows
                ' ordered by ponto. Single quotes in both values are doubled so they stay inside
                ' the SQL string literals.
                pontoauricular = " SELECT * FROM auricula  WHERE nome LIKE '" + Replace(TextBox1.Text, "'", "''") + "%'  AND busca = '" + Replace(tud.Text, "'", "''") + "' ORDER BY ponto "

                Call CarregarDataSet(pontoauricular)
                unun = ""

                ' y2 counts rows so that only the first point goes in without a leading ", ".
                Dim y2 As Integer = 1
                For Each oDataRow In oDataTable.Rows
                    If Not oDataRow Is DBNull.Value Then
                        If y2 = 1 Then
                            ' The first row's ponto value starts the string, and every later row
                            ' appends ", " and its value. Points "A1", "B2" and "C3", returned in
                            ' that ponto order, become "A1, B2, C3".
                            unun = oDataRow("ponto")
                        End If
                        If y2 <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        y2 = y2 + 1
                    End If
                Next

                ' The joined points go through unir.Text, the same buffer the pain and symptom
                ' lists used. It is cleared again at the end of this block.
                unir.Text = unun
                ' An empty result prints nothing and uses no rows.
                If unun <> "" Then
                    ' Two rows come before the text is placed, one blank row and the text's own
                    ' row, and the rectangle drops a further 8 units below that row.
                    count = count + 1
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    Dim rect7 As New RectangleF(e.MarginBounds.Left, y + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " + unir.Text, pdfont, textoSize, formato, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " + unir.Text, pdfont, Brushes.Black, rect7, formato)
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    ' Same 90-character row estimate as the pain list. A short list reserves 5
                    ' rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' There is no extra row here, unlike the pain list. 180 characters adds
                        ' Int(2) = 2 rows, while 50 characters takes the else branch and adds 5.
                        count = count + Int(Len(unir.Text) / 90)
                    Else
                        count = count + 5
                    End If
                End If
                unir.Text = ""
            End If
        End If

        ' The chiropractic line prints only after the diagnosis block, while count is at most 66.
        If count <= 66 And peqUM = "sim" And pri(44) = "foi" Then
            ' unun is cleared on entry and again on the way out, so the vertebra string is not
            ' left in unun after this block.
            unun = ""
            'quiropraxia
            acabou(45) = "sim"

            ' pri(45) is set before the list is checked. An empty Listquiro therefore still marks
            ' the chiropractic section done, and a later call does not look at it again.
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' The first vertebra entry is taken as it is. Later empty entries are skipped.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The entries "C1", "" and "L4" print as "C1, L4", because the empty entry is
                    ' skipped by the test in the loop.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For i As Integer = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(i).SubItems(0).Text <> "" Then
                            unun = unun + ", " + Listquiro.Items(i).SubItems(0).Text
                        End If
                    Next
                    ' A blank row comes before the chiropractic line, and one row is taken for the
                    ' line itself, two rows in all. The bound of 66 therefore puts the line on row
                    ' 67 at most.
                    count = count + 1
                    y = topM + (count * pdfont.GetHeight(e.Graphics))
                    count = count + 1
                    ' One unwrapped row. A long vertebra list runs past the right margin on this
                    ' single row.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " + unun, pdfont, Brushes.Black, leftM, y, New StringFormat())
                    linha = linha + 20
                End If
            End If
            unun = ""
        End If

        ' The consent block advances count by 17 rows (2+1+1+1+4+6+1+1). Starting at the bound of
        ' 55, it ends by row 72.
        If count <= 55 And peqUM = "sim" Then
            acabou(46) = "sim"
            Dim todos As String
            todos = "sim"
            For i As Integer = 7 To 45
                If acabou(i) <> "sim" Then
                    todos = "nao"
                    Exit For
                End If
            Next
            If todos = "sim" AndAlso pri(46) <> "foi" Then
                ' pula is set to "nao" only at the moment the consent block is drawn.
                pula = "nao"
                pri(46) = "foi"
                ' These two rows separate the consent text from whatever printed above it. The y
                ' taken here is taken again on the next line before anything is drawn.
                count = count + 2
                y = topM + (count * pdfont.GetHeight(e.Graphics))

                y = topM + (count * pdfont.GetHeight(e.Graphics))
                count = count + 1
                ' The consent statement is pre-broken into three point-form rows with hard-coded
                ' spacing. Changing the font size or the margins does not reflow it.
                e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", pdfont, Brushes.Black, leftM, y, New StringFormat())
                y = topM + (count * pdfont.GetHeight(e.Graphics))
                count = count + 1
                e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", pdfont, Brushes.Black, leftM, y, New StringFormat())
                y = topM + (count * pdfont.GetHeight(e.Graphics))
                count = count + 1
                e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", pdfont, Brushes.Black, leftM, y, New StringFormat())
                ' Four blank rows separate the statement from the place-and-date line, which is
                ' drawn on the fifth row below the last statement row.
                count = count + 4
                y = topM + (count * pdfont.GetHeight(e.Graphics))
                e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", pdfont, Brushes.Black, leftM, y, New StringFormat())
                y = topM + (count * pdfont.GetHeight(e.Graphics))
                ' Five blank rows separate the date line from the signature rule. The rule is
                ' drawn on the sixth row below the date line.
                count = count + 6
                y = topM + (count * pdfont.GetHeight(e.Graphics))
                ' Centering uses the full page width, not the margin width. On a page 850 wide
                ' with text 160 wide, x = (850 - 160) / 2 = 345.
                tamanhoString = e.Graphics.MeasureString("_______________________", pdfont, e.PageBounds.Width)
                x = (e.PageBounds.Width - tamanhoString.Width) / 2

                e.Graphics.DrawString("_______________________", pdfont, Brushes.Black, x, y, New StringFormat())
                count = count + 1
                y = topM + (count * pdfont.GetHeight(e.Graphics))
                ' The caption is centred the same way, across the full page width, on the row
                ' right below the rule.
                tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", pdfont, e.PageBounds.Width)
                x = (e.PageBounds.Width - tamanhoString.Width) / 2
                e.Graphics.DrawString("Assinatura do cliente", pdfont, Brushes.Black, x, y, New StringFormat())
                y = topM + (count * pdfont.GetHeight(e.Graphics))
                count = count + 1
            End If
        End If

        ' PaginaAtual is 6 while this page's footer is drawn and 7 when the handler returns.
        PaginaAtual = 6

        ' The footer rule sits 10 units above the bottom margin. The footer text is drawn at the
        ' margin line itself, inside the bottom margin area.
        e.Graphics.DrawLine(boxP, leftM, bottomM - 10, rightM, bottomM - 10)
        Dim Datadip As Date

        ' The short date string is converted back into a Date. The & below turns it into text
        ' again for the footer.
        Datadip = FormatDateTime(Date.Now, DateFormat.ShortDate)

        ' The footer line starts with rodinha, followed by the print date.
        e.Graphics.DrawString(rodinha + " -- Data da impressão " & Datadip, drawFont, Brushes.Black, leftM, bottomM, New StringFormat)
        ' The page label is fixed at 6, not read from PaginaAtual. It starts 50 units left of the
        ' right margin.
        e.Graphics.DrawString("Página : 6", drawFont, Brushes.Black, rightM - 50, bottomM, New StringFormat)

        PaginaAtual = PaginaAtual + 1
        ' The pen, the fonts and the shared StringFormat objects created at the top are released
        ' here. The three pictures were already released by their Using blocks.
        boxP.Dispose()
        pdfont.Dispose()
        pdfont4.Dispose()
        printFont3.Dispose()
        titulonegritoundeline.Dispose()
        printFontNEG.Dispose()
        drawFont.Dispose()
        pdfont2.Dispose()
        formato.Dispose()
        centralizar.Dispose()
        drawFormat.Dispose()
    End Sub
End Class
End Namespace
