Imports System.Data.OleDb
Imports System.Management
Imports System.Drawing.Printing

Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the sixth intake page. Each block is a numbered section: it starts only while
    ''' count6 is under that block's limit, and count6 counts rows of fontToUse6 line height. A
    ''' block sets acabou(n) = "sim" once its limit test has passed, and sets pri(n) = "foi"
    ''' once it has printed. Neither array is reset in this handler, so a section printed on an
    ''' earlier call is skipped on later calls. The closing blocks wait until every section from
    ''' 7 on has been reached.
    ''' </summary>
    Private Sub pdd6_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' The pen draws only the footer rule near the bottom margin. It is disposed with the other
        ' drawing objects at the end of the handler.
        Dim pen6 As New Pen(Color.Black, 1F)
        ' strFormat6 is shared by every block drawn into a layout rectangle: the pain list, the
        ' other symptoms, the diagnosis, the objective and the ear points. Single-row lines each
        ' get a fresh default StringFormat instead.
        Dim strFormat6 As New StringFormat
        ' Word trimming: text that runs past its layout rectangle is cut at a whole word
        ' rather than mid-word.
        strFormat6.Trimming = StringTrimming.Word
        ' leftMargin6 gives the x of every left-column line. rightMargin6 and bottomMargin6 are
        ' read only by the footer rule and footer text at the end.
        Dim leftMargin6 As Single
        Dim topMargin6 As Single
        Dim rightMargin6 As Single
        Dim bottomMargin6 As Single
        Dim line6 As String = RichTextBox1.Text
        Dim linesPerPage6 As Single = 0
        ' yPos6 is the y of the next line in page units. Most assignments take it as topMargin6
        ' plus count6 times the fontToUse6 row height, so lines fall on whole rows. Blocks drawn
        ' into rectangles add small drops of 6, 8 or 20 on top.
        Dim yPos6 As Single = 0
        ' count6 is local and starts at 0 on every call, so each page is laid out from the top
        ' again. Which sections already ran is recorded in the pri and acabou arrays. Every limit
        ' below is tested against count6, so rows added by one block lower the room left for later
        ' blocks on the same call.
        Dim count6 As Integer = 0
        Dim kk6 As Integer
        Dim x6 As Single
        Dim y6 As Integer
        Dim width6 As Single
        Dim widthstring6 As String

        ' Every left-aligned line below is drawn at this x. The few second-column answers and the
        ' three pictures use fixed offsets instead.
        leftMargin6 = e.MarginBounds.Left
        ' topMargin6 is 0, so every row position is measured from the top edge of the page,
        ' not from MarginBounds.Top.
        topMargin6 = 0

        ' rightMargin6 sets the right end of the footer rule and, less 50, the x of the page
        ' number.
        rightMargin6 = e.MarginBounds.Right
        ' bottomMargin6 is the y of the footer text and, less 10, of the footer rule. Body rows
        ' are never tested against it, only against the count6 limits.
        bottomMargin6 = e.MarginBounds.Bottom
        widthstring6 = (e.MarginBounds.Location.X).ToString
        x6 = e.MarginBounds.X
        Dim strFormatCenter6 As New StringFormat
        strFormatCenter6.Alignment = StringAlignment.Center

        width6 = 0
        ' fontToUse6 (Arial 9 bold) sets the height of every row step on this page. Headings
        ' in fontToUse1 are placed on the same row grid. In the default printer units of
        ' hundredths of an inch, a row is roughly 14.4, so row 68 lands near 980. On a letter
        ' page with 1-inch margins that is just above the 1000 bottom margin.
        Dim fontToUse6 As New Font("Arial", 9, FontStyle.Bold)
        ' fontToUse1 is the underlined heading font for the face, tongue, eye, palpation, pulse,
        ' diagnosis, objective and treatment headings. The shorter section headings such as
        ' "Cabeça:" use fontToUse6. Rows still step by fontToUse6 height, so a fontToUse1 heading
        ' is a little taller than its row.
        Dim fontToUse1 As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fontToUse11 As New Font("Arial", 15, FontStyle.Bold)
        Dim fontToUse112 As New Font("Arial", 15, FontStyle.Underline)

        Dim ft6 As Font = New Font("Arial", 12, FontStyle.Bold)
        ' fontToUse66 (Arial 8, regular) is used for the two footer strings.
        Dim fontToUse66 As New Font("Arial", 8)
        ' fontToUse7 is the regular weight of the row font. Its height is read only for
        ' linesPerPage6 and the first yPos6 value, and all other rows step by fontToUse6.
        Dim fontToUse7 As New Font("Arial", 9)
        ' linha is set to 700 at the start of each call, and this handler only ever increases it,
        ' by 1, 2 or 20 as blocks print.
        linha = 700

        Dim area As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        ' area6 is the layout size passed to each MeasureString call below: the full margin width
        ' by the margin height less 500.
        Dim area6 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim bh As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim bw As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim b6 As New RectangleF(kk6, y6, bw, bh)

        Dim stringt As New StringFormat(StringFormatFlags.LineLimit)
        linesPerPage6 = e.MarginBounds.Height / fontToUse7.GetHeight(e.Graphics) - 9

        ' linha grows by 2 before any section is tried, so it starts each call at 702.
        linha = linha + 2

        ' count6 is still 0 here, so yPos6 is 0 and the first block below always runs.
        yPos6 = count6 * fontToUse7.GetHeight(e.Graphics)

        ' The limit here is 60, but since count6 is 0 at this test the block never waits for room,
        ' and only the pri(7) mark keeps it from printing twice.
        If count6 <= 60 Then
            ' Because the test above cannot fail, acabou(7) becomes "sim" on the first call.
            ' Section 7 never holds up the tudo check near the end.
            acabou(7) = "sim"
            ' The section opens when the pain list has entries or the free-text reply is filled.
            ' VB's Or evaluates both sides, which works here because neither side reads an item of
            ' the list.
            If dorpaciente.Items.Count <> 0 Or (RichTextBox4.Text <> "") Then
                If pri(7) <> "foi" Then
                    ' parouno is set to the section's number as text. Sections 7 to 34 set it as
                    ' they print, so after a call it holds the number of the most recent of those
                    ' sections to set it, on this call or an earlier one.
                    parouno = "7"
                    ' pri(7) is marked before anything is drawn. The nested reply block below
                    ' therefore needs no repeat test of its own.
                    pri(7) = "foi"
                    ' unir.Text holds a joined list only while it is drawn and is emptied
                    ' again after each use.
                    unir.Text = ""
                    ' unun is the shared join buffer for the pain list, the other-symptoms list,
                    ' the ear points and the spinal list. Each of those uses clears it first, so
                    ' one list never leaks into another.
                    unun = ""
                    ' AndAlso matters here. The outer test also passes when only RichTextBox4
                    ' has text, and reading Item(0) of an empty list would throw.
                    If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items.Item(0).SubItems.Item(0).Text <> "" Then
                        ' With the list A, B, C this takes A, and the loop below appends ", B" and
                        ' ", C", giving "A, B, C". Only the first column of each item is read.
                        unun = dorpaciente.Items.Item(0).SubItems.Item(0).Text
                    End If
                    ' The first entry is taken above, so joining starts at index 1. With a
                    ' single entry the loop does not run and no comma is added.
                    For ii As Integer = 1 To dorpaciente.Items.Count - 1 'For para os caracteristicas
                        unun = unun & ", " & dorpaciente.Items.Item(ii).SubItems.Item(0).Text
                    Next ii
                    unir.Text = unun
                    ' count6 is 0 here, so yPos6 is 0 and the pain text starts near the top edge
                    ' of the sheet. The step that follows reserves row 0 for the label row.
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' After this step count6 is 1. The wrap estimate below adds its rows on top of
                    ' that 1.
                    count6 += 1

                    ' The rectangle starts 6 units below row 0 and spans the full margin width, so
                    ' the label and list wrap inside the margin box. Its height is the full margin
                    ' height, which leaves room for many wrapped lines.
                    Dim area43 As New RectangleF(e.MarginBounds.Left, yPos6 + 6, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, fontToUse6, area6, strFormat6, 50, 15)
                    ' DrawString into a rectangle the width of the margins wraps long text at
                    ' word boundaries. The rows the wrapped text fills are not measured, so
                    ' count6 relies on the character estimate below.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, fontToUse6, Brushes.Black, area43, strFormat6)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' Rough wrap estimate of about 90 characters per printed line, plus one row
                    ' for the label and the 6-unit drop. For example, 250 characters add
                    ' Int(2.78) + 1 = 3 rows. Text under 90 characters reserves a fixed 6 rows
                    ' instead.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Example: a 180-character list gives Int(2) + 1 = 3 rows, so count6 goes
                        ' from 1 to 4. An 89-character list gives Int(0.99) = 0 and falls to the
                        ' Else branch.
                        count6 = count6 + Int(Len(unir.Text) / 90) + 1
                    Else
                        ' The short-list branch takes count6 from 1 to 7. An empty join, when only
                        ' the reply is filled, also lands here, since Len of an empty string is 0.
                        count6 = count6 + 6
                    End If

                    ' The reply is nested inside the pri(7) test. It prints only on the call that
                    ' prints the pain list, and it starts just below the rows the estimate above
                    ' reserved.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' Trace with a short pain list: count6 is 7 here, so the question starts
                        ' on row 7 plus a 20-unit drop, and count6 moves to 8.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        ' The 20-unit drop and the full-width rectangle let the long question and
                        ' the reply wrap together across the margin box. The rectangle's height is
                        ' the whole margin height.
                        Dim area44 As New RectangleF(e.MarginBounds.Left, yPos6 + 20, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fontToUse6, area6, strFormat6, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fontToUse6, Brushes.Black, area44, strFormat6)

                        ' Same 90-character estimate. A reply under 90 characters reserves a
                        ' fixed 4 rows.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Example: a 200-character reply adds Int(2.22) = 2 rows, so count6
                            ' goes from 8 to 10. The fixed question text in front of the reply is
                            ' not counted in this estimate.
                            count6 = count6 + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            ' The short-reply branch adds 4 rows to the one already stepped, so a
                            ' short reply after a short pain list leaves count6 at 12.
                            count6 = count6 + 4
                        End If

                    End If
                End If
            End If

            ' This line runs whenever the block is reached, which is every call. unir.Text is
            ' therefore empty afterwards whether or not the pain section printed.
            unir.Text = ""
        End If

        'ate aqui os sintomas
        'cabeça oligofrenia, fontenelas, movimento da cabeça
        If count6 < 68 Then

            ' acabou(8) is set as soon as count6 is 67 or less, even when no head box is checked.
            ' An empty section still counts as reached for the tudo check near the end, and the
            ' same holds for every section below.
            acabou(8) = "sim"
            ' And binds tighter than Or, so the pri(8) test here applies only to CheckBox114.
            ' The inner If is what stops a second print.
            If (CheckBox117.Checked) Or (CheckBox116.Checked) Or (CheckBox115.Checked) Or (CheckBox114.Checked) And pri(8) <> "foi" Then
                ' Trace with two boxes checked and count6 at 10: "Cabeça:" goes on row 10, the
                ' findings on rows 11 and 12, and count6 ends at 14, leaving row 13 blank before
                ' the next section.
                If pri(8) <> "foi" Then
                    ' Row pattern used by every list below. yPos6 is set from count6, then
                    ' count6 steps. After the heading, yPos6 points at the first free row and
                    ' count6 runs one row ahead. The extra step left in count6 after the last
                    ' item becomes one blank row before the next section.
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Single-row lines like this are drawn at a point with a fresh default
                    ' StringFormat. They do not wrap at the margin, so each heading and finding
                    ' must fit on one line by itself.
                    e.Graphics.DrawString("Cabeça:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1

                    ' The findings print in checkbox order 117, 116, 115, 114. Each checked box
                    ' adds exactly one row, and unchecked boxes add nothing, so the head section
                    ' moves count6 by 2 plus the number checked.
                    If (CheckBox117.Checked) Then
                        e.Graphics.DrawString("Oligofrenia", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox116.Checked) Then
                        e.Graphics.DrawString("Fontanela afundada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox115.Checked) Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox114.Checked) Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    ' Here parouno and pri(8) are set after the list is drawn. Section 7 marks
                    ' itself before drawing instead. Both orders give the same result within one
                    ' call.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If

        ' Fixed limit: this section starts only while count6 is 65 or less. Sections below
        ' with a fixed number work the same way.
        If count6 <= 65 Then
            ' The limit stays at 65 however many hair boxes are checked. A hair list of n findings
            ' moves count6 by n + 2: for example, 5 findings started at row 40 leave count6 at 47.
            acabou(9) = "sim"
            ' This test has no pri term, so it is true on every call that has any hair box
            ' checked. The inner pri(9) test alone stops the list from printing again.
            If (CheckBox121.Checked) Or (CheckBox120.Checked) Or (CheckBox119.Checked) Or (CheckBox118.Checked) Or (CheckBox134.Checked) Or (CheckBox138.Checked) Or (CheckBox139.Checked) Then
                If pri(9) <> "foi" Then
                    ' CABELOS
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with all seven hair boxes checked from row 50: the heading is on row
                    ' 50, the findings on rows 51 to 57, and count6 ends at 59.
                    e.Graphics.DrawString("Cabelos:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox121.Checked) Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox120.Checked) Then
                        e.Graphics.DrawString("Queda de cabelos repentina", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox119.Checked) Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox118.Checked) Then
                        e.Graphics.DrawString("Cabelos brancos", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox134.Checked) Then
                        e.Graphics.DrawString("Queda de cabelos", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox138.Checked) Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox139.Checked) Then
                        e.Graphics.DrawString("Caspa", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    ' The hair section marks parouno and pri(9) only after its last finding, in
                    ' the same order as the head section above.
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If

        ' The eyes section has a fixed limit of 63. Nine boxes feed it, so with all of them
        ' checked the heading, findings and blank row take 11 rows.
        If count6 <= 63 Then

            acabou(10) = "sim"

            ' And binds tighter than Or, so the pri(10) test applies only to CheckBox155. The
            ' inner If stops a second print.
            If (CheckBox153.Checked) Or (CheckBox145.Checked) Or (CheckBox144.Checked) Or (CheckBox143.Checked) Or (CheckBox142.Checked) Or (CheckBox141.Checked) Or (CheckBox140.Checked) Or (CheckBox154.Checked) Or (CheckBox155.Checked) And pri(10) <> "foi" Then
                ' parouno is set here before the pri(10) test. It becomes "10" on any call where
                ' this block is reached with a box checked, even after the eye list has already
                ' printed.
                parouno = "10"
                If pri(10) <> "foi" Then
                    pri(10) = "foi"
                    ' linha moves by 1 here, while the single-answer blocks below move it by 20.
                    ' linha is not part of the row count, and count6 alone decides where lines go.
                    linha = linha + 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with three eye findings from row 30: "Olhos:" on row 30, findings on
                    ' rows 31 to 33, and count6 ends at 35.
                    e.Graphics.DrawString("Olhos:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox153.Checked) Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox145.Checked) Then
                        e.Graphics.DrawString("Órbitas inchadas ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox144.Checked) Then
                        e.Graphics.DrawString("Olhos fundos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox143.Checked) Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox142.Checked) Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox141.Checked) Then
                        e.Graphics.DrawString("Olhos avermelhados", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox140.Checked) Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox154.Checked) Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox155.Checked) Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                End If
            End If
        End If
        ' The ear section uses a fixed limit of 66. Unlike the sections before it, both acabou(11)
        ' and its box test sit inside the pri(11) test.
        If count6 <= 66 Then

            ' Here acabou(11) is set inside the pri(11) test, so once this section has
            ' printed, this block no longer sets it.
            If pri(11) <> "foi" Then
                acabou(11) = "sim"
                ' And binds tighter than Or, so the pri(11) test applies only to CheckBox174.
                ' The outer pri(11) test is what stops a second print.
                If (CheckBox156.Checked) Or (CheckBox157.Checked) Or (CheckBox174.Checked) And pri(11) <> "foi" Then
                    ' Three ear boxes feed this section, so with all of them checked it uses at
                    ' most 5 rows: heading, three findings and one blank row.
                    parouno = "11"
                    pri(11) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace from row 44 with one ear finding: "Orelhas:" on row 44, the finding on
                    ' row 45, and count6 ends at 47.
                    e.Graphics.DrawString("Orelhas:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox156.Checked) Then
                        e.Graphics.DrawString("Hélice flácida e negra", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox157.Checked) Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox174.Checked) Then
                        e.Graphics.DrawString("Hélice rosada ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                End If
            End If
        End If
        ' The nose section uses the same fixed limit of 66 as the ear section. Five boxes feed it,
        ' so a full list takes 7 rows.
        If count6 <= 66 Then

            acabou(12) = "sim"
            ' And binds tighter than Or, so the pri(12) test applies only to CheckBox176. The
            ' inner If stops a second print.
            If (CheckBox177.Checked) Or (CheckBox248.Checked) Or (CheckBox175.Checked) Or (CheckBox250.Checked) Or (CheckBox176.Checked) And pri(12) <> "foi" Then
                ' pri(12) is tested again inside because the outer test's And term applies only to
                ' CheckBox176. parouno and pri(12) are set before the list is drawn.
                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with two nose findings from row 20: heading on row 20, findings on
                    ' rows 21 and 22, and count6 ends at 24.
                    e.Graphics.DrawString("Nariz:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1

                    ' The findings print in the order 177, 248, 176, 250, 175, which differs from
                    ' the order in the test above. The test only decides whether the heading
                    ' appears.
                    If (CheckBox177.Checked) Then
                        e.Graphics.DrawString("Secreção aquosa ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox248.Checked) Then
                        e.Graphics.DrawString("Sinusite", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox176.Checked) Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox250.Checked) Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox175.Checked) Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                End If
            End If
        End If
        ' The bruxism question uses a fixed limit of 66. It prints one answer line, not a list.
        If count6 <= 66 Then

            acabou(13) = "sim"
            ' The text box must be non-empty. Whatever it holds is appended after the question on
            ' one row, drawn at a point, so a long answer runs past the margin rather than
            ' wrapping.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    ' Trace from row 30: the question prints on row 30, and the two steps leave
                    ' count6 at 32, so one blank row follows it.
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' The answer is drawn with the default format at leftMargin6, sharing the row
                    ' with the question text.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    ' linha grows by 20 here, as it does in most single-answer blocks. The row
                    ' position comes from count6, not from linha.
                    linha = linha + 20
                    count6 += 1
                End If
            End If
        End If
        ' The lips section has a fixed limit of 65, so it waits for a call where count6 is 65 or
        ' less.
        If count6 <= 65 Then

            'labios
            acabou(14) = "sim"

            ' And binds tighter than Or, so the pri(14) test applies only to CheckBox178. The
            ' inner If stops a second print.
            If (CheckBox184.Checked) Or (CheckBox183.Checked) Or (CheckBox182.Checked) Or (CheckBox181.Checked) Or (CheckBox180.Checked) Or (CheckBox179.Checked) Or (CheckBox178.Checked) And pri(14) <> "foi" Then
                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Seven lip boxes feed this section, so a full list takes 9 rows. Under the
                    ' fixed limit of 65 it may start as late as row 65.
                    e.Graphics.DrawString("Lábios:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox184.Checked) Then
                        e.Graphics.DrawString("Lábios pálidos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox183.Checked) Then
                        e.Graphics.DrawString("Lábios purpúreos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox182.Checked) Then
                        e.Graphics.DrawString("vermelho escuros ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox181.Checked) Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox180.Checked) Then
                        e.Graphics.DrawString("Sialorréia", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox179.Checked) Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox178.Checked) Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                End If
            End If
        End If

        ' The teeth and gums section has a fixed limit of 62 and the longest list among the
        ' fixed-limit checkbox sections, ten findings, so a full list runs 12 rows.
        If count6 <= 62 Then
            acabou(15) = "sim"
            ' This test has no pri term. All ten boxes are tested, and the inner pri(15) test
            ' stops a repeat.
            If (CheckBox191.Checked) Or (CheckBox190.Checked) Or (CheckBox189.Checked) Or (CheckBox188.Checked) Or (CheckBox246.Checked) Or (CheckBox187.Checked) Or (CheckBox186.Checked) Or (CheckBox185.Checked) Or (CheckBox112.Checked) Or (CheckBox247.Checked) Then
                If pri(15) <> "foi" Then
                    ' dentes
                    parouno = "15"
                    pri(15) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with four findings from row 40: "Dentes e gengivas:" on row 40,
                    ' findings on rows 41 to 44, and count6 ends at 46.
                    e.Graphics.DrawString("Dentes e gengivas:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox191.Checked) Then
                        e.Graphics.DrawString("Dentes secos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox190.Checked) Then
                        e.Graphics.DrawString("Dente seco como osso morto ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If


                    If (CheckBox189.Checked) Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox188.Checked) Then
                        e.Graphics.DrawString("Mastigar durante o sono ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox246.Checked) Then
                        e.Graphics.DrawString("Gengivite", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox187.Checked) Then
                        e.Graphics.DrawString("Gengiva pálida ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox186.Checked) Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox185.Checked) Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox112.Checked) Then
                        e.Graphics.DrawString("Dor das gengivas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox247.Checked) Then
                        e.Graphics.DrawString("Gengiva com hemorragia", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                End If
            End If

            ' garganta
        End If
        ' The throat line uses a fixed limit of 66. Like the bruxism line, it takes one row and
        ' leaves one blank row after it.
        If count6 <= 66 Then
            acabou(16) = "sim"
            ' The combo's Text property is tested and printed. An empty Text skips the whole
            ' block, and pri(16) stays unset, so a later call can still print it.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' The combo text follows the word "Garganta" and a space, with no colon
                    ' between them, on a single row at the left margin.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    linha = linha + 20
                    count6 += 1
                End If
            End If
        End If
        ' Room check for a checkbox section. Start at a base and add one for each unchecked
        ' box, so the limit drops by one for every finding that will need a row. Here the base
        ' is 56 and there are 14 boxes: with none checked the limit is 70, and with 3 checked
        ' it is 67, so the section starts only if count6 < 67.
        paradiminuir = 56
        ' paradiminuir is reassigned from a fresh base before each room check, so no limit carries
        ' over from one section to the next.
        If CheckBox198.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox197.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox196.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox195.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox194.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox193.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox104.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox203.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox202.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox201.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox200.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox199.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox192.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox103.Checked = False Then paradiminuir = paradiminuir + 1

        ' Example: at count6 50 with 5 boxes checked the limit is 65, so the test passes and the
        ' list takes rows 50 to 55, leaving count6 at 57. With all 14 checked the limit falls to
        ' 56.
        If count6 < paradiminuir Then
            acabou(17) = "sim"
            ' And binds tighter than Or, so the pri(17) test applies only to CheckBox103. The
            ' inner If stops a second print.
            If (CheckBox198.Checked) Or (CheckBox197.Checked) Or (CheckBox196.Checked) Or (CheckBox195.Checked) Or (CheckBox194.Checked) Or (CheckBox193.Checked) Or (CheckBox104.Checked) Or (CheckBox203.Checked) Or (CheckBox202.Checked) Or (CheckBox201.Checked) Or (CheckBox200.Checked) Or (CheckBox199.Checked) Or (CheckBox192.Checked) Or (CheckBox103.Checked) And pri(17) <> "foi" Then
                ' transpiracao
                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' "Transpiração:" uses the section-heading font and row pattern. The findings
                    ' below print in the same order as the room check lists the boxes.
                    e.Graphics.DrawString("Transpiração:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1


                    If (CheckBox198.Checked) Then
                        e.Graphics.DrawString("Transpiração espontânea ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox197.Checked) Then
                        e.Graphics.DrawString("Transpiração noturna ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox196.Checked) Then
                        e.Graphics.DrawString("Suor frio", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox195.Checked) Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox194.Checked) Then
                        e.Graphics.DrawString("Transpiração na cabeça ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox193.Checked) Then
                        e.Graphics.DrawString("Suor quente", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox104.Checked) Then
                        e.Graphics.DrawString("Não transpira", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox203.Checked) Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox202.Checked) Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox201.Checked) Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox200.Checked) Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox199.Checked) Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox192.Checked) Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox103.Checked) Then
                        e.Graphics.DrawString("Transpira pouco", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                End If

                'sono

            End If
        End If
        ' The sleep answers use a fixed limit of 68, the highest of the fixed limits in this
        ' handler.
        If count6 <= 68 Then
            acabou(18) = "sim"
            ' Any of the three answers opens the section. Each branch sets pri(18), so whenever
            ' the inner block runs, the section is marked as printed.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                If pri(18) <> "foi" Then

                    ' Trace with all three answers from row 30: the bedtime line on row 30 and
                    ' count6 at 32; the fall-asleep line on row 32 with count6 at 33; the sleep
                    ' line steps to 34 before drawing, so rows 31 and 33 stay blank and count6
                    ' ends at 35.
                    If TextBox6.Text <> "" Then
                        parouno = "18"
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If
                    ' This answer takes a single row with no blank row after it. When the
                    ' sleep-quality answer follows, that line's own step before drawing leaves the
                    ' gap.
                    If dormerapid.Text <> "" Then
                        parouno = "18"
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                    End If
                    If comodorm.Text <> "" Then
                        parouno = "18"
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        pri(18) = "foi"
                        ' yPos6 is taken again after the step, so this line prints one row lower
                        ' than the row first computed just above.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If


                End If
            End If
        End If
        ' The dream answers use a fixed limit of 65.
        If count6 <= 65 Then
            acabou(19) = "sim"
            ' Either answer opens the section. pri(19) is set inside each branch that prints.
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then
                If pri(19) <> "foi" Then

                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' Here the step comes before yPos6 is taken, so a blank row sits above the
                        ' "Sonha?" line. From row 40 the line prints on row 41 and count6 ends at
                        ' 42.
                        count6 += 1
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sonha? " & sonh.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' This line has no step before it and goes on the next free row. After the
                        ' line above that is row 42, and count6 ends at 43.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If
                End If

            End If
        End If
        ' The appetite answers use a fixed limit of 67.
        If count6 <= 67 Then
            acabou(20) = "sim"
            ' The first two answers can share a row, with the second at an absolute x of 360. The
            ' third always gets a row of its own at the left margin.
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then
                If pri(20) <> "foi" Then
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Trace from row 40: count6 steps to 41, the appetite line prints on row
                        ' 41, and two more steps leave count6 at 43, so rows 40 and 42 stay blank.
                        count6 += 1
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Shares the row of the previous answer at a fixed x of 360 from the
                        ' page edge, or takes a row of its own when that answer is empty.
                        If ComboBox14.Text = "" Then
                            ' With the appetite answer empty, this line takes row count6 and one
                            ' step. From row 40 it prints there and count6 becomes 41, but still
                            ' at the x of 360 rather than the left margin.
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        ' With the appetite answer present, yPos6 still holds that answer's row,
                        ' so the two answers sit side by side and count6 does not move.
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, fontToUse6, Brushes.Black, 360, yPos6, New StringFormat)
                        linha = linha + 20
                    End If

                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The digestion note takes the next free row at the left margin with one
                        ' step. After an appetite line started from row 40, that is row 43.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If



                End If

            End If
        End If
        ' The thirst answers use a fixed limit of 66 and follow the same three-answer layout as
        ' the appetite block.
        If count6 <= 66 Then
            acabou(21) = "sim"
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then
                If pri(21) <> "foi" Then
                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' The thirst answer follows the appetite pattern: one blank row, the
                        ' answer, then a blank row after it, three steps in all.
                        count6 += 1
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' Second column on the thirst row, at a fixed x of 360, or on a row of
                        ' its own when that answer is empty.
                        If ComboBox17.Text = "" Then
                            ' Only an empty thirst answer gives this line a row of its own.
                            ' Otherwise it is drawn beside the thirst answer and adds no rows.
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, fontToUse6, Brushes.Black, 360, yPos6, New StringFormat)
                        linha = linha + 20
                    End If

                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' "Sobre a sede" goes on the next free row at the left margin and advances
                        ' count6 by one.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                End If
            End If
        End If
        ' The hearing answers use a fixed limit of 66 and the same layout as the appetite and
        ' thirst blocks.
        If count6 <= 66 Then
            acabou(22) = "sim"
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then
                If pri(22) <> "foi" Then
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' Trace from row 50: count6 steps to 51, "Ouve bem?" prints on row 51, and
                        ' count6 ends at 53.
                        count6 += 1
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"

                        ' Second column on the "Ouve bem?" row, offset 360 from the left
                        ' margin, or on a row of its own when that answer is empty.
                        If ComboBox22.Text = "" Then
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        ' This second column is placed relative to leftMargin6. The matching
                        ' columns in the appetite, thirst and sight blocks use a plain x of 360
                        ' from the page edge.
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, fontToUse6, Brushes.Black, leftMargin6 + 360, yPos6, New StringFormat)
                        linha = linha + 20

                    End If

                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' "O que sente nos ouvidos?" takes the next free row at the left margin
                        ' and one step, like the closing note of the thirst block.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                End If
            End If
        End If
        ' The sight answers use a fixed limit of 66, the last of the three-answer blocks.
        If count6 <= 66 Then
            acabou(23) = "sim"
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then
                If pri(23) <> "foi" Then
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Trace from row 30: count6 steps to 31, "Enxerga bem?" prints on row 31,
                        ' and count6 ends at 33.
                        count6 += 1
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Second column on the "Enxerga bem?" row, at a fixed x of 360, or on
                        ' a row of its own when that answer is empty.
                        If ComboBox25.Text = "" Then
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        ' Like the appetite block's second column, this one sits at an absolute x
                        ' of 360, not at an offset from leftMargin6.
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, fontToUse6, Brushes.Black, 360, yPos6, New StringFormat)
                        linha = linha + 20
                    End If
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' The closing sight note takes the next free row at the left margin, after
                        ' the blank row the first answer left.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                End If
            End If

        End If

        ' Speech room check: base 42 plus one for each of 10 unchecked boxes gives 52 minus
        ' the number checked.
        paradiminuir = 42
        If CheckBox87.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox88.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox90.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox89.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox91.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox99.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox100.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox105.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox102.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox101.Checked = False Then paradiminuir = paradiminuir + 1

        ' Example: with 3 speech boxes checked the limit is 49, so the list starts only while
        ' count6 is 48 or less, and then it takes 5 rows.
        If count6 < paradiminuir Then

            acabou(24) = "sim"
            If (CheckBox87.Checked) Or (CheckBox88.Checked) Or (CheckBox90.Checked) Or (CheckBox89.Checked) Or (CheckBox91.Checked) Or (CheckBox99.Checked) Or (CheckBox100.Checked) Or (CheckBox105.Checked) Or (CheckBox102.Checked) Or (CheckBox101.Checked) Then
                If pri(24) <> "foi" Then
                    'fala
                    parouno = "24"
                    pri(24) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' "Fala:" starts the speech list. Ten boxes feed it, so a full list takes 12
                    ' rows.
                    e.Graphics.DrawString("Fala:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1

                    ' The findings print in the order 87, 88, 90, 89, 91, 99, 100, 105, 102, 101,
                    ' the same order the room check and the test use.
                    If (CheckBox87.Checked) Then
                        e.Graphics.DrawString("Fala incoerente", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox88.Checked) Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox90.Checked) Then
                        e.Graphics.DrawString("Afonia súbita", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox89.Checked) Then
                        e.Graphics.DrawString("Rouquidão", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox91.Checked) Then
                        e.Graphics.DrawString("Chorosa, gemência", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox99.Checked) Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox100.Checked) Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox105.Checked) Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox102.Checked) Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox101.Checked) Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                End If
            End If
        End If

        ' Breathing room check: base 55 plus one for each of 17 unchecked boxes gives 72 minus
        ' the number checked.
        paradiminuir = 55

        If CheckBox96.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox148.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox147.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox93.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox94.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox98.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox97.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox146.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox92.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox205.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox206.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox95.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox151.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox150.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox149.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox208.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox207.Checked = False Then paradiminuir = paradiminuir + 1

        ' Example: with 4 boxes checked the limit is 68, so the list starts at row 67 or earlier
        ' and then moves count6 by 6, or by 7 if CheckBox206 is among them, since that finding
        ' uses two rows.
        If count6 < paradiminuir Then
            acabou(25) = "sim"
            ' The test lists CheckBox206 last, but its finding prints between CheckBox205 and
            ' CheckBox95 below.
            If (CheckBox96.Checked) Or (CheckBox148.Checked) Or (CheckBox147.Checked) Or (CheckBox93.Checked) Or (CheckBox94.Checked) Or (CheckBox98.Checked) Or (CheckBox97.Checked) Or (CheckBox146.Checked) Or (CheckBox92.Checked) Or (CheckBox205.Checked) Or (CheckBox95.Checked) Or (CheckBox151.Checked) Or (CheckBox150.Checked) Or (CheckBox149.Checked) Or (CheckBox208.Checked) Or (CheckBox207.Checked) Or (CheckBox206.Checked) Then
                If pri(25) <> "foi" Then

                    parouno = "25"
                    pri(25) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with two breathing findings from row 60: heading on row 60, findings
                    ' on rows 61 and 62, and count6 ends at 64.
                    e.Graphics.DrawString("Respiração:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox96.Checked) Then
                        e.Graphics.DrawString("Respiração fraca", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox148.Checked) Then
                        e.Graphics.DrawString("Respiração ruidosa ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox147.Checked) Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox93.Checked) Then
                        e.Graphics.DrawString("Respiração forçada ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If

                    If (CheckBox94.Checked) Then
                        e.Graphics.DrawString("Tosse seca ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox98.Checked) Then
                        e.Graphics.DrawString("Tosse rouca ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox97.Checked) Then
                        e.Graphics.DrawString("Tosse clara ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox146.Checked) Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox92.Checked) Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox205.Checked) Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    ' This finding prints on two rows but counts as one in the room check
                    ' above.
                    If (CheckBox206.Checked) Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        ' The second piece starts with "ou" and continues the sentence. It is a
                        ' separate DrawString because text drawn at a point does not wrap at the
                        ' margin, and the step just before moves it to the next row.
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox95.Checked) Then
                        e.Graphics.DrawString("Falta de ar ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox151.Checked) Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If


                    If (CheckBox150.Checked) Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                    End If
                    If (CheckBox149.Checked) Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox208.Checked) Then
                        e.Graphics.DrawString("Bronquite 'em crise'", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox207.Checked) Then
                        e.Graphics.DrawString("Bronquite crônica", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                End If
            End If
        End If

        paradiminuir = 42

        ' Stool room check: base 42 plus one for each of 11 unchecked boxes gives 53 minus the
        ' number checked.
        If CheckBox209.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox111.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox110.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox109.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox108.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox107.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox214.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox213.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox212.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox106.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox210.Checked = False Then paradiminuir = paradiminuir + 1


        ' Example: with 2 stool boxes checked the limit is 51, and the section then uses 4 rows.
        If count6 < paradiminuir Then
            acabou(26) = "sim"
            If (CheckBox209.Checked) Or (CheckBox111.Checked) Or (CheckBox110.Checked) Or (CheckBox109.Checked) Or (CheckBox108.Checked) Or (CheckBox107.Checked) Or (CheckBox214.Checked) Or (CheckBox213.Checked) Or (CheckBox212.Checked) Or (CheckBox106.Checked) Or (CheckBox210.Checked) Then
                If pri(26) <> "foi" Then

                    'fezes
                    parouno = "26"
                    pri(26) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Eleven stool boxes feed this list, so a full list uses 13 rows. With all of
                    ' them checked, the limit of 42 means it starts only at row 41 or earlier.
                    e.Graphics.DrawString("Fezes:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox209.Checked) Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox111.Checked) Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox110.Checked) Then
                        e.Graphics.DrawString("Fezes retidas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox109.Checked) Then
                        e.Graphics.DrawString("Fezes finas com água ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox108.Checked) Then
                        e.Graphics.DrawString("Fezes com muco ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox107.Checked) Then
                        e.Graphics.DrawString("Fezes secas e duras", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox214.Checked) Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox213.Checked) Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox212.Checked) Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox106.Checked) Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox210.Checked) Then
                        e.Graphics.DrawString("Fezes vermelhas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                End If
            End If
        End If

        ' Urine room check: base 42 plus one for each of 10 unchecked boxes gives 52 minus the
        ' number checked.
        paradiminuir = 42
        If CheckBox129.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox128.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox127.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox126.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox113.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox125.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox124.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox123.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox122.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox215.Checked = False Then paradiminuir = paradiminuir + 1

        ' Example: with all 10 urine boxes checked the limit falls to 42, and the full list then
        ' uses 12 rows.
        If count6 < paradiminuir Then
            acabou(27) = "sim"
            If (CheckBox129.Checked) Or (CheckBox128.Checked) Or (CheckBox127.Checked) Or (CheckBox126.Checked) Or (CheckBox113.Checked) Or (CheckBox125.Checked) Or (CheckBox124.Checked) Or (CheckBox123.Checked) Or (CheckBox122.Checked) Or (CheckBox215.Checked) Then
                If pri(27) <> "foi" Then
                    parouno = "27"
                    pri(27) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with one urine finding from row 30: "Urina:" on row 30, the finding on
                    ' row 31, and count6 ends at 33.
                    e.Graphics.DrawString("Urina:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox129.Checked) Then
                        e.Graphics.DrawString("Escura", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox128.Checked) Then
                        e.Graphics.DrawString("Clara e abundante", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox127.Checked) Then
                        e.Graphics.DrawString("Muita urina", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox126.Checked) Then
                        e.Graphics.DrawString("Pouca urina", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox113.Checked) Then
                        e.Graphics.DrawString("Urina escassa e amarela ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox125.Checked) Then
                        e.Graphics.DrawString("Incontinência/solta ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox124.Checked) Then
                        e.Graphics.DrawString("Com  sangue /retenção ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox123.Checked) Then
                        e.Graphics.DrawString("Enurese noturna ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox122.Checked) Then
                        e.Graphics.DrawString("Noctúria", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox215.Checked) Then
                        e.Graphics.DrawString("Hematúria", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                End If
            End If
        End If
        ' Menstruation room check: base 56 plus one for each of 15 unchecked boxes gives 71
        ' minus the number checked.
        paradiminuir = 56
        If CheckBox137.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox136.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox249.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox130.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox132.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox133.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox218.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox135.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox221.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox220.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox219.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox223.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox224.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox225.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox211.Checked = False Then paradiminuir = paradiminuir + 1


        ' Example: with 6 boxes checked the limit is 65 and the list uses 8 rows. With all 15
        ' checked the limit is 56 and the list uses 17 rows.
        If count6 < paradiminuir Then

            acabou(28) = "sim"
            If (CheckBox137.Checked) Or (CheckBox136.Checked) Or (CheckBox249.Checked) Or (CheckBox130.Checked) Or (CheckBox132.Checked) Or (CheckBox133.Checked) Or (CheckBox218.Checked) Or (CheckBox135.Checked) Or (CheckBox221.Checked) Or (CheckBox220.Checked) Or (CheckBox219.Checked) Or (CheckBox223.Checked) Or (CheckBox224.Checked) Or (CheckBox225.Checked) Or (CheckBox211.Checked) Then
                If pri(28) <> "foi" Then
                    parouno = "28"
                    pri(28) = "foi"

                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' The menstruation findings print in the same order as the room check lists
                    ' them, one row each under the heading.
                    e.Graphics.DrawString("Menstruação:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1

                    If (CheckBox137.Checked) Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox136.Checked) Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox249.Checked) Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox130.Checked) Then
                        e.Graphics.DrawString("Hipomenorréia", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox132.Checked) Then
                        e.Graphics.DrawString("Amenorréia ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox133.Checked) Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox218.Checked) Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox135.Checked) Then
                        e.Graphics.DrawString("Metrorragia, irregular ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox221.Checked) Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox220.Checked) Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox219.Checked) Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox223.Checked) Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox224.Checked) Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox225.Checked) Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox211.Checked) Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                End If
            End If
        End If

        ' Leucorrhoea room check: base 67 plus one for each of 5 unchecked boxes gives 72
        ' minus the number checked.
        paradiminuir = 67
        If CheckBox227.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox226.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox228.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox222.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox131.Checked = False Then paradiminuir = paradiminuir + 1


        ' Example: with all five leucorrhoea boxes checked the limit is 67. With one checked it is
        ' 71, so a one-line list may start as late as row 70.
        If count6 < paradiminuir Then
            acabou(29) = "sim"
            If (CheckBox227.Checked) Or (CheckBox226.Checked) Or (CheckBox228.Checked) Or (CheckBox222.Checked) Or (CheckBox131.Checked) Then
                If pri(29) <> "foi" Then
                    parouno = "29"
                    pri(29) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with two findings from row 60: heading on row 60, findings on rows 61
                    ' and 62, and count6 ends at 64.
                    e.Graphics.DrawString("Leucorréia:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox227.Checked) Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox226.Checked) Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox228.Checked) Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox222.Checked) Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox131.Checked) Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                End If
            End If
        End If

        ' Hiccup, belching and vomiting room check: base 63 plus one for each of 9 unchecked
        ' boxes gives 72 minus the number checked.
        paradiminuir = 63
        If CheckBox232.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox231.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox230.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox229.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox216.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox235.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox234.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox233.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox217.Checked = False Then paradiminuir = paradiminuir + 1


        ' Example: with 3 boxes checked the limit is 69, and the section uses 5 rows.
        If count6 < paradiminuir Then
            acabou(30) = "sim"
            If (CheckBox232.Checked) Or (CheckBox231.Checked) Or (CheckBox230.Checked) Or (CheckBox229.Checked) Or (CheckBox216.Checked) Or (CheckBox235.Checked) Or (CheckBox234.Checked) Or (CheckBox233.Checked) Or (CheckBox217.Checked) Then
                If pri(30) <> "foi" Then
                    parouno = "30"
                    pri(30) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' The heading covers hiccups, belching and vomiting together. The nine
                    ' findings below print in the order the room check lists them.
                    e.Graphics.DrawString("Soluço, arroto e vômito:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox232.Checked) Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox231.Checked) Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox230.Checked) Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox229.Checked) Then
                        e.Graphics.DrawString("Arroto com som alto ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox216.Checked) Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox235.Checked) Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox234.Checked) Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox233.Checked) Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox217.Checked) Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                End If
            End If
        End If

        ' Smell room check: base 66 plus one for each of 6 unchecked boxes gives 72 minus the
        ' number checked.
        paradiminuir = 66
        If CheckBox241.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox240.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox239.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox238.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox237.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox236.Checked = False Then paradiminuir = paradiminuir + 1

        ' Example: one smell finding gives a limit of 71 and uses 3 rows. All six give a limit of
        ' 66 and use 8 rows.
        If count6 < paradiminuir Then

            acabou(31) = "sim"
            If (CheckBox241.Checked) Or (CheckBox240.Checked) Or (CheckBox239.Checked) Or (CheckBox238.Checked) Or (CheckBox237.Checked) Or (CheckBox236.Checked) Then
                If pri(31) <> "foi" Then
                    parouno = "31"
                    pri(31) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with one smell finding from row 66: "Olfação:" on row 66, the finding
                    ' on row 67, and count6 ends at 69.
                    e.Graphics.DrawString("Olfação:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    If (CheckBox241.Checked) Then
                        e.Graphics.DrawString("Hálito fétido na boca", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox240.Checked) Then
                        e.Graphics.DrawString("Hálito ácido ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox239.Checked) Then
                        e.Graphics.DrawString("Cheiro de peixe ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox238.Checked) Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox237.Checked) Then
                        e.Graphics.DrawString("Flatulência fétida ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox236.Checked) Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                End If
            End If
        End If

        ' Vertigo room check: base 42 plus one for each of 6 unchecked boxes gives 48 minus
        ' the number checked.
        paradiminuir = 42
        If CheckBox245.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox242.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox204.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox243.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox244.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox251.Checked = False Then paradiminuir = paradiminuir + 1

        ' The vertigo section has a low base. With 2 boxes checked the limit is 46, so once count6
        ' reaches 46 this list is skipped on the current call.
        If count6 < paradiminuir Then
            acabou(32) = "sim"
            If (CheckBox245.Checked) Or (CheckBox242.Checked) Or (CheckBox204.Checked) Or (CheckBox243.Checked) Or (CheckBox244.Checked) Or (CheckBox251.Checked) Then
                If pri(32) <> "foi" Then
                    parouno = "32"
                    pri(32) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Six vertigo boxes feed this list. CheckBox245 takes two rows, so with all
                    ' six checked the section moves count6 by 9.
                    e.Graphics.DrawString("Vertigens:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' This finding prints on two rows but counts as one in the room check
                    ' above.
                    If (CheckBox245.Checked) Then
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        ' This second piece finishes the CheckBox245 sentence on the next row,
                        ' because the text is drawn at a point and would not wrap by itself.
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox242.Checked) Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox204.Checked) Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox243.Checked) Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox244.Checked) Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox251.Checked) Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                End If
            End If
        End If

        ' The pregnancy question uses a fixed limit of 66.
        If count6 <= 66 Then
            ' gravida
            acabou(33) = "sim"
            ' The duration box TextBox20 is read only inside this branch, so a duration prints
            ' only when the pregnancy combo has a value.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace from row 50: the question is drawn on row 50, and with the step after
                    ' it count6 ends at 52.
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    linha = linha + 20
                    count6 += 1


                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        ' Continuing the trace: the duration goes on row 52 at an absolute x of
                        ' 300, and count6 ends at 54. Each of these two lines is followed by a
                        ' blank row.
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, fontToUse6, Brushes.Black, 300, yPos6, New StringFormat)
                        linha = linha + 20
                        count6 += 1
                    End If

                End If
            End If
        End If
        ' The other-symptoms block uses a fixed limit of 64, and its whole body sits inside the
        ' pri(34) test.
        If count6 <= 64 Then


            ' The pri(34) test also wraps acabou(34), so once this section has printed, this
            ' block no longer sets it.
            If pri(34) <> "foi" Then
                Dim area24 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)

                ' On any call that enters this block, count6 moves two rows and is then held at 9
                ' or more, before the list is even checked. From row 20 it becomes 22, and from
                ' row 3 it becomes 9.
                count6 += +1
                yPos6 = count6 * fontToUse6.GetHeight(e.Graphics)
                count6 += 1
                ' Keeps this block from starting above row 9.
                If count6 < 9 Then count6 = 9
                ' acabou(34) is set even when the symptom list is empty. pri(34) is set only when
                ' the list has entries, so with an empty list this block is entered again on later
                ' calls.
                acabou(34) = "sim"
                ' Items.Count <> 0 guards every read of Item(0) and of the loop below.
                If sintomaspaciente.Items.Count <> 0 Then
                    parouno = "34"
                    pri(34) = "foi"


                    unir.Text = ""
                    unun = ""
                    ' Reached only when the list has at least one entry, so Item(0) exists.
                    If sintomaspaciente.Items.Item(0).SubItems.Item(0).Text <> "" Then
                        unun = sintomaspaciente.Items.Item(0).SubItems.Item(0).Text
                    End If
                    For ii As Integer = 1 To sintomaspaciente.Items.Count - 1 'For para os caracteristicas
                        ' The join works like the pain list's: the first column of every later
                        ' entry follows ", ".
                        unun = unun & ", " & sintomaspaciente.Items.Item(ii).SubItems.Item(0).Text
                    Next ii
                    unir.Text = unun
                    ' Trace from count6 22: this step makes it 23, the label and list are drawn
                    ' from row 23, and count6 jumps to 33 before the length adjustment.
                    count6 += 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' Reserves 10 rows below the start, then adjusts with the wrap estimate.
                    ' 100 characters give Int(1.11) - 1 = 0 extra rows, for 10 in all. 300
                    ' characters give 3 - 1 = 2 extra, for 12. Text under 90 characters adds
                    ' 2, also 12.
                    count6 += 10
                    Dim area3333 As New RectangleF(e.MarginBounds.Left, yPos6 + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim area3333333 As New RectangleF(e.MarginBounds.Left, yPos6, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, fontToUse6, area6, strFormat6, 50, 15)
                    ' The text is drawn into area3333333, which starts on row count6 with no drop
                    ' and wraps across the margin width.
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, fontToUse6, Brushes.Black, area3333333, strFormat6)


                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' With 450 characters the adjustment is Int(5) - 1 = 4, so count6 moves from
                    ' 33 to 37.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        count6 = count6 + (Int(Len(unir.Text) / 90) - 1)
                    Else
                        count6 = count6 + 2
                    End If
                End If
                ' unir.Text is cleared whether or not the list had entries.
                unir.Text = ""
            End If
        End If
        ' Face room check: base 25 plus one for each of 26 unchecked boxes gives 51 minus the
        ' number checked.
        paradiminuir = 25
        If CheckBox67.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox66.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox65.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox70.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox69.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox68.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox73.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox72.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox71.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox76.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox75.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox74.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox79.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox78.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox77.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox84.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox83.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox82.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox81.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox86.Checked = False Then paradiminuir = paradiminuir + 1

        If CheckBox85.Checked = False Then paradiminuir = paradiminuir + 1

        If CheckBox256.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox255.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox254.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox253.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox80.Checked = False Then paradiminuir = paradiminuir + 1


        ' Example: with 6 face boxes checked the limit is 45. Because of the picture, a face
        ' section that prints then takes at least 24 rows from its heading.
        If count6 < paradiminuir Then
            ' Keeps the face block from starting above row 9.
            If count6 < 9 Then count6 = 9
            acabou(35) = "sim"
            ' The test order mixes the 25x boxes in early. The print order below runs by region
            ' number, Região 1 to Região 10, then the nose-wing line and the two ear lines.
            If CheckBox67.Checked Or CheckBox66.Checked Or CheckBox65.Checked Or CheckBox70.Checked Or CheckBox253.Checked Or CheckBox254.Checked Or CheckBox255.Checked Or CheckBox256.Checked Or CheckBox69.Checked Or CheckBox68.Checked Or CheckBox73.Checked Or CheckBox72.Checked Or CheckBox71.Checked Or CheckBox76.Checked Or CheckBox75.Checked Or CheckBox74.Checked Or CheckBox79.Checked Or CheckBox78.Checked Or CheckBox77.Checked Or CheckBox84.Checked Or CheckBox83.Checked Or CheckBox82.Checked Or CheckBox81.Checked Or CheckBox86.Checked Or CheckBox85.Checked Or CheckBox80.Checked Then

                ' face reserves 24 rows from the heading row for the face image drawn to the
                ' right of the findings. count6 is raised to it after the list, so the next
                ' section starts below the picture even when few findings are checked.
                ' Example: heading at row 20 and five findings leave count6 at 27, which is
                ' then raised to 44.
                If pri(35) <> "foi" Then

                    'fisiognomonia
                    Dim face As Integer = count6 + 24
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    pri(35) = "foi"
                    ' The face image is drawn 300 to the right of the margin, starting on the
                    ' heading's row. The findings run down the left beside it.
                    Using imgFace As Image = My.Resources.face
                        ' DrawImage with a point draws the picture at its own stored size and
                        ' resolution, not scaled to the rows. The Using block disposes the image
                        ' once it is drawn.
                        e.Graphics.DrawImage(imgFace, leftMargin6 + 300, yPos6)
                    End Using
                    ' The heading goes on the same row as the top of the picture, and the findings
                    ' start on the next row.
                    e.Graphics.DrawString("Fisiognomonia:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1


                    If (CheckBox67.Checked) Then
                        e.Graphics.DrawString("Região 1 com edema", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox66.Checked) Then
                        e.Graphics.DrawString("Região 1 escura", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox65.Checked) Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox70.Checked) Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox253.Checked) Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox254.Checked) Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox255.Checked) Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox256.Checked) Then
                        e.Graphics.DrawString("Região 5 com rugas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox69.Checked) Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox68.Checked) Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox73.Checked) Then
                        e.Graphics.DrawString("Região 6 pálida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox72.Checked) Then
                        e.Graphics.DrawString("Região 6 com rachaduras", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox71.Checked) Then
                        e.Graphics.DrawString("Região 6 ressecada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox76.Checked) Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox75.Checked) Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox74.Checked) Then
                        e.Graphics.DrawString("Região 7 pálida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox79.Checked) Then
                        e.Graphics.DrawString("Região 7 com rachaduras", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox78.Checked) Then
                        e.Graphics.DrawString("Região 7 ressecada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox77.Checked) Then
                        e.Graphics.DrawString("Região 8 vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox84.Checked) Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox83.Checked) Then
                        e.Graphics.DrawString("Região 9 vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox82.Checked) Then
                        e.Graphics.DrawString("Região 9 pálida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If

                    If (CheckBox81.Checked) Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox80.Checked) Then
                        e.Graphics.DrawString("Batimento das asas do nariz", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox86.Checked) Then
                        e.Graphics.DrawString("Orelhas vermelhas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    If (CheckBox85.Checked) Then
                        e.Graphics.DrawString("Orelhas pálidas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                    End If
                    ' Raises count6 to the reserved row so the next section clears the face
                    ' image.
                    If count6 < face Then count6 = face
                End If
            End If

            ' The tongue and eye checks sit inside the face block's room test, so they are
            ' tried only on a call where that test passed. Base 3 plus one for each of the 47
            ' unchecked boxes gives a limit of 50 minus the number checked, for example 40
            ' with 10 checked.
            paradiminuir = 3
            If CheckBox4.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox3.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox40.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox44.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox21.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox20.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox32.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox62.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox33.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox35.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox34.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox25.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox24.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox31.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox23.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox22.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox29.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox28.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox27.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox26.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox30.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox53.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox52.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox51.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox50.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox41.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox37.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox36.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox49.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox48.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox39.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox47.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox46.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox61.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox60.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox59.Checked = False Then paradiminuir = paradiminuir + 1

            If CheckBox58.Checked = False Then paradiminuir = paradiminuir + 1

            If CheckBox45.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox42.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox38.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox57.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox56.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox43.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox55.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox54.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox64.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox63.Checked = False Then paradiminuir = paradiminuir + 1

            ' When the face list printed on this call, count6 is already at or past its 24-row
            ' reserve here. The tongue limit is then tested against the row below the face
            ' picture.
            If count6 < paradiminuir Then
                acabou(36) = "sim"
                ' The test names the same tongue boxes as the room check above, in a different
                ' order. It only decides whether the heading and picture appear.
                If CheckBox4.Checked Or CheckBox3.Checked Or CheckBox21.Checked Or CheckBox23.Checked Or CheckBox20.Checked Or CheckBox24.Checked Or CheckBox32.Checked _
                    Or CheckBox35.Checked Or CheckBox22.Checked _
                    Or CheckBox25.Checked Or CheckBox62.Checked Or CheckBox31.Checked Or CheckBox34.Checked Or CheckBox33.Checked _
                    Or CheckBox29.Checked _
                    Or CheckBox28.Checked Or CheckBox27.Checked Or CheckBox26.Checked Or CheckBox30.Checked _
                    Or CheckBox49.Checked Or CheckBox50.Checked Or CheckBox51.Checked Or CheckBox36.Checked Or CheckBox52.Checked _
                    Or CheckBox41.Checked Or CheckBox37.Checked Or CheckBox53.Checked Or CheckBox40.Checked Or _
                    CheckBox48.Checked Or CheckBox39.Checked Or CheckBox47.Checked Or _
                    CheckBox46.Checked Or CheckBox61.Checked Or CheckBox60.Checked Or CheckBox55.Checked Or CheckBox58.Checked Or CheckBox44.Checked Or _
                    CheckBox38.Checked Or CheckBox42.Checked Or CheckBox59.Checked Or CheckBox57.Checked Or CheckBox56.Checked Or CheckBox43.Checked Or _
                    CheckBox45.Checked Or CheckBox54.Checked Or CheckBox64.Checked Or CheckBox63.Checked _
                    Then

                    If pri(36) <> "foi" Then

                        'lingua
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        ' Two steps: the heading shares its row with the top of the tongue
                        ' image, and one blank row follows it.
                        count6 += 2
                        ' The tongue section sets no parouno, and neither do the face, eye,
                        ' palpation, pulse and closing sections.
                        pri(36) = "foi"
                        ' Reserves 20 rows after the heading for the tongue image. count6 is
                        ' raised to this after the findings.
                        Dim lingua As Integer = count6 + 20
                        ' Trace from row 30: heading and picture top on row 30, count6 at 32 so
                        ' lingua is 52, the first finding on row 32, and with three findings
                        ' count6 reaches 36 before it is raised to 52.
                        Using imgLingua As Image = My.Resources.lingua2
                            ' The tongue picture sits 240 units right of the margin, nearer than
                            ' the face picture's 300, and the findings run down the left beside
                            ' it.
                            e.Graphics.DrawImage(imgLingua, leftMargin6 + 240, yPos6)
                        End Using
                        ' The heading uses fontToUse1 and shares its row with the top of the
                        ' picture, as the face heading does.
                        e.Graphics.DrawString("Língua:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                        If CheckBox4.Checked Then
                            e.Graphics.DrawString("Pálida e úmida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox3.Checked Then
                            e.Graphics.DrawString("Pálida e seca", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox21.Checked Then
                            e.Graphics.DrawString("Ponta da língua vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox23.Checked Then
                            e.Graphics.DrawString("Raiz da língua vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox20.Checked Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox24.Checked Then
                            e.Graphics.DrawString("Centro da língua arroxeado", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox32.Checked Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox35.Checked Then
                            e.Graphics.DrawString("Região do pulmão vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox22.Checked Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox25.Checked Then
                            e.Graphics.DrawString("Centro da língua vermelho", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox62.Checked Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox31.Checked Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox34.Checked Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox33.Checked Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If


                        If CheckBox29.Checked Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox28.Checked Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox27.Checked Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox26.Checked Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox30.Checked Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox49.Checked Then
                            e.Graphics.DrawString("Saburra cinza", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox50.Checked Then
                            e.Graphics.DrawString("Saburra seca e amarela", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox51.Checked Then
                            e.Graphics.DrawString("Saburra espessa no centro", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox36.Checked Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox52.Checked Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox41.Checked Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox37.Checked Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox53.Checked Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox40.Checked Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox48.Checked Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                        If CheckBox39.Checked Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox47.Checked Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox46.Checked Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox61.Checked Then
                            e.Graphics.DrawString("Fissuras horizontais", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox60.Checked Then
                            e.Graphics.DrawString("Fissuras irregulares", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox55.Checked Then
                            e.Graphics.DrawString("Língua enrolada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox58.Checked Then
                            e.Graphics.DrawString("Língua desviada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox44.Checked Then
                            e.Graphics.DrawString("Língua trêmula", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox38.Checked Then
                            e.Graphics.DrawString("Língua rígida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox42.Checked Then
                            e.Graphics.DrawString("Lateral aumentada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox59.Checked Then
                            e.Graphics.DrawString("na área do estômago", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox57.Checked Then
                            e.Graphics.DrawString("Língua aumentada e pálida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox56.Checked Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox43.Checked Then
                            e.Graphics.DrawString("Língua longa e vermelha", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox45.Checked Then
                            e.Graphics.DrawString("Língua com marcas de dentes", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox54.Checked Then
                            e.Graphics.DrawString("Língua ulcerada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox64.Checked Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        If CheckBox63.Checked Then
                            e.Graphics.DrawString("Coberta por feridas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                        ' Raises count6 to the reserved row so the next section clears the
                        ' tongue image.
                        If count6 < lingua Then count6 = lingua
                    End If
                End If
            End If

            ' Eye room check: base 33 plus one for each of 18 unchecked boxes gives 51 minus
            ' the number checked.
            paradiminuir = 33
            If CheckBox1.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox2.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox6.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox5.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox10.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox9.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox8.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox7.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox14.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox13.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox12.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox11.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox18.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox17.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox16.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox15.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox19.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox252.Checked = False Then paradiminuir = paradiminuir + 1

            ' Example: with 4 eye boxes checked the limit is 47. The eye check also sits inside
            ' the face block's room test, after the tongue block.
            If count6 < paradiminuir Then
                ' Keeps the eye block from starting above row 9.
                If count6 < 9 Then count6 = 9
                acabou(37) = "sim"
                ' The test names the same 18 boxes as the room check, so it passes exactly when at
                ' least one eye box is checked.
                If CheckBox1.Checked Or CheckBox2.Checked Or CheckBox6.Checked Or CheckBox5.Checked _
                    Or CheckBox10.Checked Or CheckBox9.Checked Or CheckBox8.Checked Or CheckBox7.Checked Or CheckBox14.Checked _
                    Or CheckBox13.Checked Or CheckBox12.Checked Or CheckBox11.Checked Or CheckBox18.Checked Or CheckBox17.Checked _
                    Or CheckBox16.Checked Or CheckBox15.Checked Or CheckBox19.Checked Or CheckBox252.Checked Then
                    If pri(37) <> "foi" Then

                        'olho
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        pri(37) = "foi"
                        Dim olho As Integer = count6 + 11
                        ' The iris picture is drawn 150 units right of the margin on the heading's
                        ' row. It is the closest of the three pictures to the left column.
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            e.Graphics.DrawImage(imgIris, leftMargin6 + 150, yPos6)
                        End Using
                        ' The findings start 14 rows below the top of the eye image. The
                        ' heading shares the image's top row.
                        count6 += 14

                        ' Trace from row 20: heading and picture top on row 20, "Sinais dos
                        ' olhos:" on row 34, and the first finding on row 35.
                        e.Graphics.DrawString("Olho segundo a MTC:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1

                        ' This extra sub-heading takes one row, so an eye list of n findings moves
                        ' count6 by n + 16 in all, counting the 14 rows skipped for the picture.
                        e.Graphics.DrawString("Sinais dos olhos:", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        count6 += 1
                        If CheckBox1.Checked Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox2.Checked Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox6.Checked Then
                            e.Graphics.DrawString("Esclera esverdeada", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox5.Checked Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1


                        End If
                        If CheckBox10.Checked Then
                            e.Graphics.DrawString("Esclera escura", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If

                        If CheckBox9.Checked Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1


                        End If
                        If CheckBox8.Checked Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox7.Checked Then
                            e.Graphics.DrawString("Globo ocular protaído", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox14.Checked Then
                            e.Graphics.DrawString("Globo ocular afundado", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox13.Checked Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If

                        If CheckBox12.Checked Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox11.Checked Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox18.Checked Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox17.Checked Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox16.Checked Then
                            e.Graphics.DrawString("Pálpebras escuras", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox15.Checked Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox19.Checked Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If
                        If CheckBox252.Checked Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1

                        End If

                    End If

                End If
            End If
        End If

        paradiminuir = 56
        ' Each radio pair is the superficial/profundo choice for one point. The limit grows by
        ' one for each point with neither chosen. With 12 pairs the limit is 68 minus the
        ' answered points, for example 63 with 5 answered.
        If RadioButton86.Checked = False And RadioButton87.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton88.Checked = False And RadioButton89.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton90.Checked = False And RadioButton91.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton92.Checked = False And RadioButton93.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton94.Checked = False And RadioButton95.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton96.Checked = False And RadioButton97.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton98.Checked = False And RadioButton99.Checked = False Then paradiminuir = paradiminuir + 1

        If RadioButton100.Checked = False And RadioButton101.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton102.Checked = False And RadioButton103.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton104.Checked = False And RadioButton105.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton106.Checked = False And RadioButton107.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton108.Checked = False And RadioButton109.Checked = False Then paradiminuir = paradiminuir + 1

        ' Each answered point prints one line, so with k points answered the section moves count6
        ' by k + 2, at most 14 when all 12 are answered.
        If count6 < paradiminuir Then
            acabou(38) = "sim"
            ' The test is true when any of the 24 buttons is checked. That happens exactly when at
            ' least one pair is answered, which is the same case that lowers the room limit above.
            If RadioButton86.Checked Or RadioButton87.Checked Or RadioButton88.Checked Or RadioButton89.Checked _
                Or RadioButton90.Checked Or RadioButton91.Checked Or RadioButton92.Checked Or RadioButton93.Checked _
                Or RadioButton94.Checked Or RadioButton95.Checked Or RadioButton96.Checked Or RadioButton97.Checked _
                Or RadioButton98.Checked Or RadioButton99.Checked Or _
                RadioButton100.Checked Or RadioButton101.Checked Or RadioButton102.Checked Or RadioButton103.Checked Or
                RadioButton104.Checked Or RadioButton105.Checked Or RadioButton106.Checked Or RadioButton107.Checked Or RadioButton108.Checked Or RadioButton109.Checked Then
                If pri(38) <> "foi" Then
                    pri(38) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' The heading uses the underlined fontToUse1 but still takes only one
                    ' fontToUse6 row in the count.
                    e.Graphics.DrawString("Palpação pontos Xi:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1


                    'P6
                    If RadioButton86.Checked Or RadioButton87.Checked Then
                        ' The outer test ensures one of the pair is checked, so the Else
                        ' branch means the second button, profundo.
                        If RadioButton86.Checked Then
                            e.Graphics.DrawString("P6 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("P6 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'PC4
                    If RadioButton88.Checked Or RadioButton89.Checked Then
                        ' Each Xi point pairs two consecutive buttons, first superficial then
                        ' profundo: PC4 uses 88 and 89, C6 90 and 91, and so on up to B63 with 108
                        ' and 109.
                        If RadioButton88.Checked Then
                            e.Graphics.DrawString("PC4 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'C6
                    If RadioButton90.Checked Or RadioButton91.Checked Then
                        If RadioButton90.Checked Then
                            e.Graphics.DrawString("C6 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("C6 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'BP8
                    If RadioButton92.Checked Or RadioButton93.Checked Then
                        If RadioButton92.Checked Then
                            e.Graphics.DrawString("BP8 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'F6
                    If RadioButton94.Checked Or RadioButton95.Checked Then
                        If RadioButton94.Checked Then
                            e.Graphics.DrawString("F6 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("F6 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'R5
                    If RadioButton96.Checked Or RadioButton97.Checked Then
                        If RadioButton96.Checked Then
                            e.Graphics.DrawString("R5 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("R5 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'IG7
                    If RadioButton98.Checked Or RadioButton99.Checked Then
                        If RadioButton98.Checked Then
                            e.Graphics.DrawString("IG7 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'TA7
                    If RadioButton100.Checked Or RadioButton101.Checked Then
                        If RadioButton100.Checked Then
                            e.Graphics.DrawString("TA7 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'ID6
                    If RadioButton102.Checked Or RadioButton103.Checked Then
                        If RadioButton102.Checked Then
                            e.Graphics.DrawString("ID6 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'E34
                    If RadioButton104.Checked Or RadioButton105.Checked Then
                        If RadioButton104.Checked Then
                            e.Graphics.DrawString("E34 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("E34 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VB36
                    If RadioButton106.Checked Or RadioButton107.Checked Then
                        If RadioButton106.Checked Then
                            e.Graphics.DrawString("VB36 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B63
                    If RadioButton108.Checked Or RadioButton109.Checked Then
                        If RadioButton108.Checked Then
                            e.Graphics.DrawString("B63 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B63 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                End If
            End If
        End If

        ' Shu room check: base 56 plus one for each of 12 unanswered pairs gives 68 minus the
        ' answered points.
        paradiminuir = 56
        If RadioButton61.Checked = False And RadioButton63.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton62.Checked = False And RadioButton64.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton65.Checked = False And RadioButton66.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton68.Checked = False And RadioButton69.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton76.Checked = False And RadioButton77.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton74.Checked = False And RadioButton75.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton72.Checked = False And RadioButton73.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton70.Checked = False And RadioButton71.Checked = False Then paradiminuir = paradiminuir + 1

        If RadioButton84.Checked = False And RadioButton85.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton82.Checked = False And RadioButton83.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton80.Checked = False And RadioButton81.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton78.Checked = False And RadioButton79.Checked = False Then paradiminuir = paradiminuir + 1

        ' The Shu pairs are not numbered in sequence: B13 uses RadioButton61 and 63, B14 uses 62
        ' and 64, and B18 uses 76 and 77. The room check above uses the same pairs.
        If count6 < paradiminuir Then
            acabou(39) = "sim"
            If RadioButton61.Checked Or RadioButton63.Checked Or RadioButton62.Checked Or RadioButton64.Checked Or RadioButton65.Checked _
            Or RadioButton66.Checked Or RadioButton68.Checked Or RadioButton69.Checked Or RadioButton76.Checked Or RadioButton77.Checked _
            Or RadioButton74.Checked Or RadioButton75.Checked Or RadioButton72.Checked Or RadioButton73.Checked Or _
            RadioButton70.Checked Or RadioButton71.Checked Or _
            RadioButton84.Checked Or RadioButton85.Checked Or RadioButton82.Checked Or RadioButton83.Checked Or RadioButton80.Checked Or _
            RadioButton81.Checked Or RadioButton78.Checked Or RadioButton79.Checked Then
                If pri(39) <> "foi" Then
                    pri(39) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Trace with three Shu points answered from row 40: heading on row 40, lines
                    ' on rows 41 to 43, and count6 ends at 45.
                    e.Graphics.DrawString("Palpação pontos Shu:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1


                    'B13
                    If RadioButton61.Checked Or RadioButton63.Checked Then
                        ' The first button of each pair prints "superficial", and the other button
                        ' of the pair prints "profundo".
                        If RadioButton61.Checked Then
                            e.Graphics.DrawString("B13 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B13 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B14
                    If RadioButton62.Checked Or RadioButton64.Checked Then
                        If RadioButton62.Checked Then
                            e.Graphics.DrawString("B14 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B14 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B15
                    If RadioButton65.Checked Or RadioButton66.Checked Then
                        If RadioButton65.Checked Then
                            e.Graphics.DrawString("B15 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B15 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'B20
                    If RadioButton68.Checked Or RadioButton69.Checked Then
                        If RadioButton68.Checked Then
                            e.Graphics.DrawString("B20 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B20 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B18
                    If RadioButton76.Checked Or RadioButton77.Checked Then
                        If RadioButton76.Checked Then
                            e.Graphics.DrawString("B18 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B18 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B23
                    If RadioButton74.Checked Or RadioButton75.Checked Then
                        If RadioButton74.Checked Then
                            e.Graphics.DrawString("B23 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B23 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B25
                    If RadioButton72.Checked Or RadioButton73.Checked Then
                        If RadioButton72.Checked Then
                            e.Graphics.DrawString("B25 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B25 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B22
                    If RadioButton70.Checked Or RadioButton71.Checked Then
                        If RadioButton70.Checked Then
                            e.Graphics.DrawString("B22 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B22 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If


                    'B27
                    If RadioButton84.Checked Or RadioButton85.Checked Then
                        If RadioButton84.Checked Then
                            e.Graphics.DrawString("B27 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B27 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B21
                    If RadioButton82.Checked Or RadioButton83.Checked Then
                        If RadioButton82.Checked Then
                            e.Graphics.DrawString("B21 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B21 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B19
                    If RadioButton80.Checked Or RadioButton81.Checked Then
                        If RadioButton80.Checked Then
                            e.Graphics.DrawString("B19 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B19 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'B28
                    If RadioButton78.Checked Or RadioButton79.Checked Then
                        If RadioButton78.Checked Then
                            e.Graphics.DrawString("B28 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("B28 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                End If
            End If
        End If

        ' Mo room check: base 56 plus one for each of 12 unanswered pairs gives 68 minus the
        ' answered points.
        paradiminuir = 56
        If RadioButton128.Checked = False And RadioButton129.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton130.Checked = False And RadioButton131.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton132.Checked = False And RadioButton133.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton152.Checked = False And RadioButton153.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton154.Checked = False And RadioButton155.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton156.Checked = False And RadioButton157.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton158.Checked = False And RadioButton159.Checked = False Then paradiminuir = paradiminuir + 1

        If RadioButton160.Checked = False And RadioButton161.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton162.Checked = False And RadioButton163.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton164.Checked = False And RadioButton165.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton166.Checked = False And RadioButton167.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton168.Checked = False And RadioButton169.Checked = False Then paradiminuir = paradiminuir + 1

        ' The Mo points have two chances: this room-based test, then a fixed limit of 55 after the
        ' pulse sections. Whichever passes first with a point answered prints the list and sets
        ' pri(40).
        If count6 < paradiminuir Then
            acabou(40) = "sim"
            If RadioButton128.Checked Or RadioButton129.Checked Or RadioButton130.Checked Or RadioButton131.Checked _
                            Or RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked _
                            Or RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or RadioButton157.Checked _
                Or RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or RadioButton161.Checked Or RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or RadioButton165.Checked Or RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked Then
                If pri(40) <> "foi" Then
                    pri(40) = "foi"
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' The Mo pairs are P1 128 and 129, VC17 130 and 131, VC14 132 and 133, then
                    ' 152 to 169 in consecutive pairs for F13 through VC3.
                    e.Graphics.DrawString("Palpação pontos Mo:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1

                    'P1
                    If RadioButton128.Checked Or RadioButton129.Checked Then
                        ' Each answered Mo point adds one row, so the section moves count6 by the
                        ' number answered plus 2.
                        If RadioButton128.Checked Then
                            e.Graphics.DrawString("P1 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                    End If
                    'VC17
                    If RadioButton130.Checked Or RadioButton131.Checked Then
                        If RadioButton130.Checked Then
                            e.Graphics.DrawString("VC17 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If


                    'VC14
                    If RadioButton132.Checked Or RadioButton133.Checked Then
                        If RadioButton132.Checked Then
                            e.Graphics.DrawString("VC14 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If


                    'F13
                    If RadioButton152.Checked Or RadioButton153.Checked Then
                        If RadioButton152.Checked Then
                            e.Graphics.DrawString("F13 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If


                    'F14
                    If RadioButton154.Checked Or RadioButton155.Checked Then
                        If RadioButton154.Checked Then
                            e.Graphics.DrawString("F14 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VB25
                    If RadioButton156.Checked Or RadioButton157.Checked Then
                        If RadioButton156.Checked Then
                            e.Graphics.DrawString("VB25 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'E25
                    If RadioButton158.Checked Or RadioButton159.Checked Then
                        If RadioButton158.Checked Then
                            e.Graphics.DrawString("E25 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC5
                    If RadioButton160.Checked Or RadioButton161.Checked Then
                        If RadioButton160.Checked Then
                            e.Graphics.DrawString("VC5 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC4
                    If RadioButton162.Checked Or RadioButton163.Checked Then
                        If RadioButton162.Checked Then
                            e.Graphics.DrawString("VC4 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC12
                    If RadioButton164.Checked Or RadioButton165.Checked Then
                        If RadioButton164.Checked Then
                            e.Graphics.DrawString("VC12 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VB24
                    If RadioButton166.Checked Or RadioButton167.Checked Then
                        If RadioButton166.Checked Then
                            e.Graphics.DrawString("VB24 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC3
                    If RadioButton168.Checked Or RadioButton169.Checked Then
                        If RadioButton168.Checked Then
                            e.Graphics.DrawString("VC3 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                End If
            End If
        End If

        ' Left pulse room check: only the six strength pairs count. That gives 65 minus the
        ' organs with a strength chosen, and the beat-count buttons do not change the limit.
        paradiminuir = 59
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton8.Checked = False And RadioButton9.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton10.Checked = False And RadioButton11.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton23.Checked = False And RadioButton24.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton21.Checked = False And RadioButton22.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton19.Checked = False And RadioButton20.Checked = False Then paradiminuir = paradiminuir + 1

        ' Example: with strengths chosen for 4 organs the limit is 61. Beat counts chosen without
        ' a strength leave the limit unchanged.
        If count6 < paradiminuir Then
            acabou(41) = "sim"
            ' The beat-count buttons are part of this test, so a beat count without a strength
            ' opens the section and prints only the heading.
            If RadioButton1.Checked Or RadioButton2.Checked Or RadioButton4.Checked Or RadioButton5.Checked Or RadioButton6.Checked Or RadioButton8.Checked Or RadioButton9.Checked Or RadioButton14.Checked _
            Or RadioButton15.Checked Or RadioButton13.Checked Or RadioButton10.Checked Or RadioButton11.Checked Or RadioButton7.Checked Or RadioButton12.Checked _
            Or RadioButton3.Checked Or RadioButton23.Checked Or RadioButton24.Checked Or RadioButton29.Checked Or RadioButton30.Checked Or RadioButton28.Checked Or _
            RadioButton21.Checked Or RadioButton22.Checked Or RadioButton26.Checked Or
            RadioButton27.Checked Or RadioButton25.Checked Or RadioButton19.Checked Or RadioButton20.Checked Or RadioButton17.Checked Or
            RadioButton18.Checked Or RadioButton16.Checked Then
                If pri(41) <> "foi" Then
                    pri(41) = "foi"
                    ' One blank row, then the heading row. The organ lines set yPos6 before
                    ' drawing and step after, so no blank row is left inside this list.
                    count6 += 1
                    ' Trace from row 40: count6 steps to 41, the heading prints on row 41, and
                    ' count6 is 42 when the first organ line takes row 42.
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' linha grows by 20 for the heading. The row position still comes from count6.
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    linha = linha + 20
                    ' An organ line prints only when both its strength (pleno/fino) and its
                    ' beat count are chosen. A strength alone still opens the section through
                    ' the Or test above but prints no line for that organ. For example,
                    ' RadioButton1 with RadioButton5 prints the four-to-five-beat line for the
                    ' small intestine.
                    If RadioButton1.Checked And RadioButton4.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton1.Checked And RadioButton5.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton1.Checked And RadioButton6.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    ' RadioButton2 is the fino and fraco side for the same organ and crosses with
                    ' the same beat-count buttons 4, 5 and 6.
                    If RadioButton2.Checked And RadioButton4.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton2.Checked And RadioButton5.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton2.Checked And RadioButton6.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    'vesicula biliar
                    If RadioButton8.Checked And RadioButton14.Checked Then
                        ' For the gallbladder the strength is RadioButton8 or 9, and the beat
                        ' counts are 14 for more than five, 15 for four to five, and 13 for fewer
                        ' than four.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton8.Checked And RadioButton15.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton8.Checked And RadioButton13.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton9.Checked And RadioButton14.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton9.Checked And RadioButton15.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton9.Checked And RadioButton13.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    'bexiga
                    If RadioButton10.Checked And RadioButton7.Checked Then
                        ' For the bladder the strength is RadioButton10 or 11, with beat counts 7,
                        ' 12 and 3 in that same order.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton10.Checked And RadioButton12.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton10.Checked And RadioButton3.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton11.Checked And RadioButton7.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton11.Checked And RadioButton12.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton11.Checked And RadioButton3.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    'coracao
                    If RadioButton23.Checked And RadioButton29.Checked Then
                        ' For the heart the strength is RadioButton23 or 24, with beat counts 29,
                        ' 30 and 28.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton23.Checked And RadioButton30.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton23.Checked And RadioButton28.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton24.Checked And RadioButton29.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton24.Checked And RadioButton30.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton24.Checked And RadioButton28.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If


                    'figado
                    If RadioButton21.Checked And RadioButton26.Checked Then
                        ' For the liver the strength is RadioButton21 or 22, with beat counts 26,
                        ' 27 and 25.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton21.Checked And RadioButton27.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton21.Checked And RadioButton25.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton22.Checked And RadioButton26.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton22.Checked And RadioButton27.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton22.Checked And RadioButton25.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    'rim
                    If RadioButton19.Checked And RadioButton17.Checked Then
                        ' For the kidney the strength is RadioButton19 or 20, with beat counts 17,
                        ' 18 and 16.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton19.Checked And RadioButton18.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton19.Checked And RadioButton16.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If


                    If RadioButton20.Checked And RadioButton17.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton20.Checked And RadioButton18.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    ' No blank step follows the last organ line, so the next section's first row
                    ' comes right after it. After a line on row 45, count6 is 46.
                    If RadioButton20.Checked And RadioButton16.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                End If
            End If
        End If

        ' PULSO DIREITO

        paradiminuir = 59
        ' Right pulse room check: six strength pairs, giving 65 minus the organs with a
        ' strength chosen.
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton36.Checked = False And RadioButton37.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton34.Checked = False And RadioButton35.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton53.Checked = False And RadioButton54.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton51.Checked = False And RadioButton52.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton49.Checked = False And RadioButton50.Checked = False Then paradiminuir = paradiminuir + 1

        ' Example: with strengths chosen for all six right-side organs the limit is 59.
        If count6 < paradiminuir Then
            acabou(42) = "sim"
            ' Same rule as the left pulse: a line needs both the strength and the beat count
            ' for that organ.
            If RadioButton38.Checked Or RadioButton39.Checked Or RadioButton44.Checked Or RadioButton45.Checked Or _
                   RadioButton43.Checked Or RadioButton36.Checked Or RadioButton37.Checked Or RadioButton41.Checked Or
                RadioButton42.Checked Or RadioButton40.Checked Or RadioButton34.Checked Or RadioButton35.Checked Or RadioButton32.Checked Or
                RadioButton33.Checked Or RadioButton31.Checked Or _
                 RadioButton53.Checked Or RadioButton54.Checked Or RadioButton59.Checked Or RadioButton60.Checked Or RadioButton58.Checked _
                  Or _
                 RadioButton51.Checked Or RadioButton52.Checked Or RadioButton56.Checked Or _
                 RadioButton57.Checked Or RadioButton55.Checked Or RadioButton49.Checked Or RadioButton50.Checked Or RadioButton47.Checked Or _
                RadioButton48.Checked Or RadioButton46.Checked Then
                If pri(42) <> "foi" Then
                    pri(42) = "foi"
                    ' This opens the same way as the left pulse: one blank row, then the heading
                    ' row, with count6 one row past the heading.
                    count6 += 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    linha = linha + 20
                    ' For the large intestine the strength is RadioButton38 or 39, with beat
                    ' counts 44 for more than five, 45 for four to five and 43 for fewer than
                    ' four.
                    If RadioButton38.Checked And RadioButton44.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton38.Checked And RadioButton45.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton38.Checked And RadioButton43.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton39.Checked And RadioButton44.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton39.Checked And RadioButton45.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton39.Checked And RadioButton43.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    'ESTOMAGO
                    If RadioButton36.Checked And RadioButton41.Checked Then
                        ' For the stomach the strength is RadioButton36 or 37, with beat counts
                        ' 41, 42 and 40.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton36.Checked And RadioButton42.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton36.Checked And RadioButton40.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton37.Checked And RadioButton41.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton37.Checked And RadioButton42.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton37.Checked And RadioButton40.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    'triplo aquecedor
                    If RadioButton34.Checked And RadioButton32.Checked Then
                        ' For the triple heater the strength is RadioButton34 or 35, with beat
                        ' counts 32, 33 and 31.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton34.Checked And RadioButton33.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton34.Checked And RadioButton31.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton35.Checked And RadioButton32.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton35.Checked And RadioButton33.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton35.Checked And RadioButton31.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    'pulmao
                    If RadioButton53.Checked And RadioButton59.Checked Then
                        ' For the lung the strength is RadioButton53 or 54, with beat counts 59,
                        ' 60 and 58.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton53.Checked And RadioButton60.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton53.Checked And RadioButton58.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton54.Checked And RadioButton59.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton54.Checked And RadioButton60.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton54.Checked And RadioButton58.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    ' baco
                    If RadioButton51.Checked And RadioButton56.Checked Then
                        ' For the spleen-pancreas the strength is RadioButton51 or 52, with beat
                        ' counts 56, 57 and 55.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton51.Checked And RadioButton57.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton51.Checked And RadioButton55.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton52.Checked And RadioButton56.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton52.Checked And RadioButton57.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton52.Checked And RadioButton55.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    'pericárdio
                    If RadioButton49.Checked And RadioButton47.Checked Then
                        ' For the pericardium the strength is RadioButton49 or 50, with beat
                        ' counts 47, 48 and 46.
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton49.Checked And RadioButton48.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton49.Checked And RadioButton46.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If

                    If RadioButton50.Checked And RadioButton47.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    If RadioButton50.Checked And RadioButton48.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If
                    ' After the last pericardium line count6 sits on the next free row, as on the
                    ' left side, with no blank row left.
                    If RadioButton50.Checked And RadioButton46.Checked Then
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                        count6 += 1
                    End If


                End If
            End If
        End If


        ' palpação mo direita 55

        If count6 <= 55 Then


            ' A second chance to print the Mo palpation, under a fixed limit of 55. pri(40)
            ' keeps it from printing if the room-based block above already did.
            acabou(40) = "sim"

            ' The test repeats the room-based block's list of all 24 Mo buttons, so both blocks
            ' agree on when there is something to print.
            If RadioButton128.Checked Or RadioButton129.Checked Or RadioButton130.Checked Or RadioButton131.Checked _
                            Or RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked _
                            Or RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or RadioButton157.Checked _
                Or RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or RadioButton161.Checked _
                Or RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or RadioButton165.Checked Or RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked Then
                If pri(40) <> "foi" Then
                    pri(40) = "foi"
                    ' When this fallback prints, it lays out the heading and points exactly as the
                    ' room-based Mo block does: heading row, one row per answered point, and one
                    ' blank row.
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    e.Graphics.DrawString("Palpação pontos Mo:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1

                    'P1
                    If RadioButton128.Checked Or RadioButton129.Checked Then
                        If RadioButton128.Checked Then
                            e.Graphics.DrawString("P1 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If

                    End If
                    'VC17
                    If RadioButton130.Checked Or RadioButton131.Checked Then
                        If RadioButton130.Checked Then
                            e.Graphics.DrawString("VC17 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If


                    'VC14
                    If RadioButton132.Checked Or RadioButton133.Checked Then
                        If RadioButton132.Checked Then
                            e.Graphics.DrawString("VC14 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If


                    'F13
                    If RadioButton152.Checked Or RadioButton153.Checked Then
                        If RadioButton152.Checked Then
                            e.Graphics.DrawString("F13 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If


                    'F14
                    If RadioButton154.Checked Or RadioButton155.Checked Then
                        If RadioButton154.Checked Then
                            e.Graphics.DrawString("F14 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VB25
                    If RadioButton156.Checked Or RadioButton157.Checked Then
                        If RadioButton156.Checked Then
                            e.Graphics.DrawString("VB25 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If
                    'E25
                    If RadioButton158.Checked Or RadioButton159.Checked Then
                        If RadioButton158.Checked Then
                            e.Graphics.DrawString("E25 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC5
                    If RadioButton160.Checked Or RadioButton161.Checked Then
                        If RadioButton160.Checked Then
                            e.Graphics.DrawString("VC5 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC4
                    If RadioButton162.Checked Or RadioButton163.Checked Then
                        If RadioButton162.Checked Then
                            e.Graphics.DrawString("VC4 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC12
                    If RadioButton164.Checked Or RadioButton165.Checked Then
                        If RadioButton164.Checked Then
                            e.Graphics.DrawString("VC12 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VB24
                    If RadioButton166.Checked Or RadioButton167.Checked Then
                        If RadioButton166.Checked Then
                            e.Graphics.DrawString("VB24 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                    'VC3
                    If RadioButton168.Checked Or RadioButton169.Checked Then
                        If RadioButton168.Checked Then
                            e.Graphics.DrawString("VC3 superficial", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                            count6 += 1
                        End If
                    End If

                End If
            End If
        End If


        ' tudo stays "sim" only if every section from 7 to 41 has passed its limit test on
        ' this call or an earlier one. The diagnosis, ear points, spinal notes and signature
        ' all wait for that.
        Dim tudo As String = "sim"

        ' The loop stops at the first section from 7 to 41 whose acabou is not "sim". If section
        ' 28 has failed its limit on every call so far, tudo is "nao" and none of the closing
        ' blocks run on this call.
        For u As Integer = 7 To 41
            If acabou(u) <> "sim" Then
                tudo = "nao"
                Exit For
            End If
        Next u
        ' Room check for the diagnosis: each treatment point takes one row. With 6 points the
        ' block starts only while count6 is below 43.
        paradiminuir = 49 - pontostratado.Items.Count
        ' Example: with 4 treatment points the limit is 45, so the block needs count6 at 44 or
        ' less and tudo at "sim". Each call that passes steps count6 one row and sets acabou(44),
        ' even after pri(44) is set.
        If count6 < paradiminuir And tudo = "sim" Then
            count6 = count6 + 1
            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
            acabou(44) = "sim"
            ' pri(44) also gates the ear points and spinal notes below, so those print only
            ' after this block has run.
            If pri(44) <> "foi" Then
                ' pri(44) is set before any text is checked, so the diagnosis, objective and
                ' treatment parts get one chance. Fields that are empty on that call do not print
                ' on later calls either.
                pri(44) = "foi"

                ' The heading prints if any of the three diagnosis texts is filled.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then

                    ' Trace with count6 at 30 before the test: the step makes it 31, the heading
                    ' prints on row 31, and count6 moves to 32 for the first text.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    count6 += 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))

                    If DIAG.Text <> "" Then

                        ' Each diagnosis text is drawn into a full-width rectangle starting on its
                        ' row, so long text wraps at words across the margin width.
                        Dim area383 As New RectangleF(e.MarginBounds.Left, yPos6, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " & DIAG.Text, fontToUse6, area6, strFormat6, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, fontToUse6, Brushes.Black, area383, strFormat6)
                        linha = linha + 20
                        ' Each diagnosis text reserves 3 rows whatever its length; the
                        ' yin-yang text reserves 2. Text that wraps further is not counted.
                        count6 += 3
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    End If

                    ' Continuing the trace: the first text on row 32 leaves count6 at 35, so this
                    ' text starts on row 35 and leaves 38.
                    If DIAG2.Text <> "" Then

                        Dim area382 As New RectangleF(e.MarginBounds.Left, yPos6, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " & DIAG2.Text, fontToUse6, area6, strFormat6, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, fontToUse6, Brushes.Black, area382, strFormat6)
                        linha = linha + 20
                        count6 += 3
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    End If

                    ' The yin-yang text then starts on row 38 and reserves 2 rows, leaving count6
                    ' at 40.
                    If DIAGYINYANG.Text <> "" Then
                        Dim area38 As New RectangleF(e.MarginBounds.Left, yPos6, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, fontToUse6, area6, strFormat6, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, fontToUse6, Brushes.Black, area38, strFormat6)
                        linha = linha + 20
                        count6 += 2
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    End If
                End If

                ' This step runs even when no diagnosis printed, leaving one blank row before the
                ' objective heading. In the trace count6 becomes 41.
                count6 += 1

                yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))


                ' And binds tighter than Or, so tudo is tested only together with objeyinyang.
                ' Inside this block tudo is already "sim".
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And tudo = "sim" Then
                    ' The objective heading then prints on row 41 with count6 at 42, and its texts
                    ' reserve 3, 3 and 2 rows, as the diagnosis texts do.
                    e.Graphics.DrawString("Objetivo:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    count6 += 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))

                    ' Each objective text is drawn into a full-width rectangle on its own row, so
                    ' long text wraps at the margin.
                    If obje1.Text <> "" Then
                        Dim area36 As New RectangleF(e.MarginBounds.Left, yPos6, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " & obje1.Text, fontToUse6, area6, strFormat6, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, fontToUse6, Brushes.Black, area36, strFormat6)
                        linha = linha + 20
                        count6 += 3
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    End If

                    If obje2.Text <> "" Then
                        Dim area37 As New RectangleF(e.MarginBounds.Left, yPos6, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " & obje2.Text, fontToUse6, area6, strFormat6, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, fontToUse6, Brushes.Black, area37, strFormat6)
                        linha = linha + 20
                        count6 += 3
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    End If

                    If objeyinyang.Text <> "" Then
                        Dim area39 As New RectangleF(e.MarginBounds.Left, yPos6, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " & objeyinyang.Text, fontToUse6, area6, strFormat6, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, fontToUse6, Brushes.Black, area39, strFormat6)
                        linha = linha + 20
                        count6 += 2
                        yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    End If

                End If
                ' Count - 1 >= 0 means the list has at least one point.
                If pontostratado.Items.Count - 1 >= 0 And tudo = "sim" Then
                    ' The treatment heading comes after one blank row, and the point lines start
                    ' on the row after it.
                    count6 = count6 + 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' Each point line joins the first three columns with " - ". A row holding A, B
                    ' and C prints "A - B - C".
                    e.Graphics.DrawString("Conduta definida pelo profissional:", fontToUse1, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    count6 += 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' The loop walks the whole list, including items whose first column is empty,
                    ' but only the others are drawn and take rows.
                    For oo As Integer = 0 To pontostratado.Items.Count - 1

                        ' Rows with an empty first column are skipped and take no row.
                        If pontostratado.Items.Item(oo).SubItems.Item(0).Text <> "" Then

                            ' Columns 1 and 2 are read for each listed row, so every row needs
                            ' at least three columns.
                            e.Graphics.DrawString(pontostratado.Items.Item(oo).SubItems.Item(0).Text & " - " & pontostratado.Items.Item(oo).SubItems.Item(1).Text & " - " & pontostratado.Items.Item(oo).SubItems.Item(2).Text, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                            count6 += 1
                            yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))

                        End If
                    Next oo
                End If
            End If
        End If

        ' The ear points come only after the diagnosis block has run, marked by pri(44) =
        ' "foi".
        If count6 < 65 And tudo = "sim" And pri(44) = "foi" Then

            ' yPos6 is taken from count6 as it stands. It is set again before anything in this
            ' block is drawn.
            yPos6 = count6 * fontToUse6.GetHeight(e.Graphics)
            ' acabou(43) lies outside the 7 to 41 range tested for tudo, but inside the 7 to 45
            ' range the signature block tests.
            acabou(43) = "sim"
            ' pri(43) is set before the query runs, so the lookup happens once, whatever it
            ' returns.
            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim ss As String
                Dim num As Integer
                ss = ""
                ' The order is fixed: close oDB, call AbrirBanco, build the query, then call
                ' CarregarDataSet.
                oDB.Close()
                AbrirBanco()
                ss = ""
                ' Single quotes in TextBox1 and tud are doubled so they stay inside the SQL
                ' string literals. LIKE with a trailing % matches every nome that starts with
                ' the typed text, and ORDER BY ponto keeps the printed order the same on every
                ' print.
                ss = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                ' The loop below reads oDataTable, so it relies on CarregarDataSet having loaded
                ' the rows for ss into it.
                CarregarDataSet(ss)

                unun = ""
                num = 1
                ' num marks the first row, so the ", " separator goes only between points and
                ' never before the first.
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If num = 1 Then
                            ' Example: rows whose ponto values are A, B and C give "A, B, C". With
                            ' a single row, no comma is added.
                            unun = oDataRow("ponto")
                        End If
                        If num <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        num = num + 1

                    End If

                Next
                ' unir.Text carries the joined points for the draw and the length estimate, and it
                ' is cleared after the block.
                unir.Text = unun
                ' When no rows match, nothing is drawn and count6 does not move. pri(43) is
                ' already set, so the ear points are not looked up again on later calls.
                If unun <> "" Then
                    count6 = count6 + 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))

                    ' Trace from row 50: count6 steps to 51 for the drop, the text starts on row
                    ' 51 plus 8 units, and count6 is 52 before the length estimate.
                    count6 += 1
                    Dim area4333 As New RectangleF(e.MarginBounds.Left, yPos6 + 8, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, fontToUse6, area6, strFormat6, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, fontToUse6, Brushes.Black, area4333, strFormat6)


                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' Same 90-character wrap estimate. A list under 90 characters reserves a
                    ' fixed 5 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Example: a 200-character list adds Int(2.22) = 2 rows, leaving count6 at
                        ' 54.
                        count6 = count6 + Int(Len(unir.Text) / 90)
                    Else
                        count6 = count6 + 5
                    End If

                End If
                ' unir.Text is cleared even when the lookup found nothing.
                unir.Text = ""
            End If
        End If
        ' The spinal section shares the pri(44) gate with the ear points and uses a fixed limit of
        ' 66.
        If count6 <= 66 And tudo = "sim" And pri(44) = "foi" Then
            unun = ""
            acabou(45) = "sim"
            ' pri(45) is set before the list is checked, so an empty list uses up this section's
            ' one chance.
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' The first entry is taken even if blank. Later blank entries are skipped, so
                ' no empty pieces appear between commas.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' Example: entries A, an empty one, then B give "A, B". The first entry is
                    ' read without a test.
                    unun = Listquiro.Items.Item(0).SubItems.Item(0).Text

                    For ili As Integer = 1 To Listquiro.Items.Count - 1 'For para os caracteristicas
                        If Listquiro.Items.Item(ili).SubItems.Item(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items.Item(ili).SubItems.Item(0).Text
                        End If

                    Next ili
                    ' Trace from row 50: the step leaves one blank row, the line goes on row 51,
                    ' and count6 ends at 52.
                    count6 = count6 + 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' Drawn at a point with no layout rectangle, so this line does not wrap.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    linha = linha + 20

                End If
            End If
            unun = ""
        End If



        ' The signature block needs count6 at 55 or less and every section from 7 to 45
        ' reached. That range includes the diagnosis, ear point and spinal sections.
        If count6 <= 55 And tudo = "sim" Then
            ' acabou(46) is set before the tudo2 loop but lies outside its 7 to 45 range.
            acabou(46) = "sim"

            ' tudo2 extends the tudo check to sections 42 to 45, so the signature waits for the
            ' right pulse, diagnosis, ear point and spinal sections too.
            Dim tudo2 As String = "sim"


            For u As Integer = 7 To 45
                If acabou(u) <> "sim" Then
                    tudo2 = "nao"

                    Exit For
                End If
            Next u

            If tudo2 = "sim" Then
                If pri(46) <> "foi" Then

                    pula = "nao"
                    pri(46) = "foi"
                    ' Trace from count6 30: count6 becomes 32, the three consent lines print on
                    ' rows 32 to 34, the place and date line on row 39, the signature rule on row
                    ' 45 and the caption on row 46, leaving count6 at 47.
                    count6 = count6 + 2
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))

                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    ' The consent text is split over three fixed lines because lines drawn at a
                    ' point do not wrap.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)

                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)

                    ' Four rows of space between the consent text and the place and date line.
                    count6 += 4

                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' The place and date line is drawn on the row the four-row gap reached, at the
                    ' left margin.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", fontToUse6, Brushes.Black, leftMargin6, yPos6, New StringFormat)
                    ' yPos6 is taken again with count6 unchanged, so it still points at the date
                    ' row until the six-row step below.
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' Six rows of space for the signature above the centered line.
                    count6 += 6
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' Measuring with the page width as the limit gives the rule's width on one
                    ' line. Half of the remaining page width becomes its left edge: an 850-wide
                    ' page and a 150-wide string give 350.
                    Me.tamanhoString = e.Graphics.MeasureString("_______________________", fontToUse6, e.PageBounds.Width)
                    ' The centering uses PageBounds, the full sheet, not MarginBounds.
                    Me.x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("_______________________", fontToUse6, Brushes.Black, x, yPos6, New StringFormat)
                    count6 += 1
                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    ' The caption is measured and centered the same way, one row below the rule.
                    Me.tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", fontToUse6, e.PageBounds.Width)
                    Me.x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", fontToUse6, Brushes.Black, x, yPos6, New StringFormat)

                    yPos6 = topMargin6 + (count6 * fontToUse6.GetHeight(e.Graphics))
                    count6 += 1

                End If
            End If
        End If

        ' PaginaAtual is 7 when this handler returns.
        PaginaAtual = 6
        ' The footer rule sits 10 units above the bottom margin, and the footer text starts on
        ' the margin line itself.
        e.Graphics.DrawLine(pen6, leftMargin6, bottomMargin6 - 10, rightMargin6, bottomMargin6 - 10)
        ' FormatDateTime gives the short date text, and assigning it back to a Date drops the
        ' time. VB leaves a midnight time out when a Date is joined into a string, so only the
        ' date prints.
        Dim datadahora As Date = FormatDateTime(Date.Now, DateFormat.ShortDate)
        ' The footer is drawn on every call, whatever sections printed. rodinha leads the text and
        ' the print date follows it.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & datadahora, fontToUse66, Brushes.Black, leftMargin6, bottomMargin6, New StringFormat)
        ' The page number is fixed at 6 and starts 50 units left of the right margin.
        e.Graphics.DrawString("Página : 6", fontToUse66, Brushes.Black, rightMargin6 - 50, bottomMargin6, New StringFormat)
        PaginaAtual += 1

        ' This disposes the pen, the three StringFormat objects declared at the top and the seven
        ' fonts. Brushes.Black is a shared system brush and is not disposed.
        pen6.Dispose()
        strFormat6.Dispose()
        strFormatCenter6.Dispose()
        stringt.Dispose()
        fontToUse6.Dispose()
        fontToUse1.Dispose()
        fontToUse11.Dispose()
        fontToUse112.Dispose()
        ft6.Dispose()
        fontToUse66.Dispose()
        fontToUse7.Dispose()

    End Sub

End Class
