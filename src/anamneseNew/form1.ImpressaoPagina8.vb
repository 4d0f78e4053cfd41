Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Prints page 8. Sections are numbered 7 to 46, and each number indexes two flag arrays.
    ''' pri(n) becomes "foi" once the section has been drawn. acabou(n) becomes "sim" once a page
    ''' had room to reach it. Nothing in this handler clears pri, so a section drawn on one call is
    ''' skipped on every later call. A section whose row limit is not met stays pending.
    ''' </summary>
    Private Sub pdd8_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Trimming for the wrapped blocks drawn into rectangles. Text longer than its rectangle is
        ' cut at a word boundary.
        Dim ag As New StringFormat()
        ag.Trimming = StringTrimming.Word
        Dim textoRichTextBox1 As String = RichTextBox1.Text
        Dim linesPerPage4 As Single = 0
        ' yPos is never advanced on its own. Before each string the code sets it to topMargin4
        ' plus lineCount4 times lft's line height, so every vertical position on the page comes
        ' from the row counter. To move later text, change lineCount4; changing yPos alone affects
        ' only the next string drawn before it is recomputed.
        Dim yPos As Single = 0
        ' Row counter for the page, 0 at the start of every call. Each section checks it against
        ' its own limit before drawing, and every drawn row adds 1. The limits below are row
        ' numbers, not pixels.
        Dim lineCount4 As Integer = 0
        ' Left x for every plain row on the page. The wrapped blocks use e.MarginBounds.Left,
        ' which is the same value. The side-by-side answers use an absolute 360, leftMargin4 +
        ' 360, or 300 for the pregnancy duration.
        Dim leftMargin4 As Single = e.MarginBounds.Left
        ' Stays 0, so a row's position is lineCount4 times the line height of lft, measured from
        ' the Graphics origin rather than from MarginBounds.Top. With a line height of 14 units,
        ' row 10 is at y = 140.
        Dim topMargin4 As Single = 0
        ' Right end of the footer rule, and the anchor for the page number, which is drawn 50
        ' units to its left.
        Dim rightMargin4 As Single = e.MarginBounds.Right
        ' Footer position: the rule is drawn 10 units above this value and the footer strings at
        ' it. The rows are not clipped against it; only the per-section row limits keep body text
        ' above the footer.
        Dim bottomMargin4 As Single = e.MarginBounds.Bottom
        Dim margemX As String = e.MarginBounds.Location.X.ToString
        Dim posX As Single = e.MarginBounds.X

        Dim f9 As New StringFormat()
        f9.Alignment = StringAlignment.Center
        ' Used only for the footer rule. It is disposed with the fonts at the end of the handler.
        Dim p8 As New Pen(Color.Black, 1) 'Cor da Caneta

        Dim FD As Single = 0.0!

        ' lft's line height is the row height for the whole page, including headings drawn in the
        ' larger linhaunder font.
        Dim lft As New Font("Arial", 9, FontStyle.Bold)
        Dim linhaunder As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)

        Dim tit As New Font("Arial", 15, FontStyle.Bold)
        Dim titsu As New Font("Arial", 15, FontStyle.Underline)
        Dim tit2 As New Font("Arial", 12, FontStyle.Bold)
        ' 8-point regular font for the footer text and the page number, smaller than the 9-point
        ' bold body rows.
        Dim lfr As New Font("Arial", 8)
        ' dck's height is used only in the two computations near the top. Every row position after
        ' that uses lft's height, so changing dck does not move any printed row.
        Dim dck As New Font("Arial", 9)

        ' linha is a form-level field, not declared here. It is reset to 700 at the start of every
        ' call and only increased afterwards. None of the drawing positions in this handler are
        ' computed from it, since rows come from lineCount4.
        linha = 700


        Dim R4 As New RectangleF(e.MarginBounds.Left, 310.0F, e.MarginBounds.Width, e.MarginBounds.Height)
        ' Layout size passed to every MeasureString call on this page: the full margin width, and
        ' the margin height less 500 units.
        Dim tamanhodesc As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim totalPageHeight As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom ' Calculate the total pixels to print
        Dim totalPageWidth As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right ' Calculate the total pixels to print
        Dim totalPageHeightpaint As Integer
        Dim totalPageWidthpaint As Integer
        Dim PageRectPaint As New RectangleF(totalPageWidthpaint, totalPageHeightpaint, totalPageWidth, totalPageHeight)

        Dim f23 As New StringFormat(StringFormatFlags.LineLimit)
        linesPerPage4 = e.MarginBounds.Height / dck.GetHeight(e.Graphics) - 9

        linha = linha + 2
        ' lineCount4 is still 0, so yPos starts at 0. Each section sets its own yPos before
        ' drawing, and the first section that prints lands on row 0 at the Graphics origin.
        yPos = lineCount4 * dck.GetHeight(e.Graphics)
        ' lineCount4 is still 0 here, so the pain section always has room.
        If lineCount4 <= 60 Then
            'quero conhecer a dor do paciente
            acabou(7) = "sim"
            ' acabou(7) is already "sim" before this test, so section 7 counts as reached even
            ' when the pain list and RichTextBox4 are both empty and nothing prints. The Or
            ' evaluates both sides, which only reads two properties.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then

                ' On a later call in the same print job pri(7) is already "foi". The pain block is
                ' then skipped, and the first section with pending content starts at row 0
                ' instead.
                If pri(7) <> "foi" Then
                    ' parouno is a form-level string holding the number of the last section that
                    ' drew. Sections 7 to 34 write it when they print. The image, palpation, pulse
                    ' and closing sections leave it unchanged.
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir and unun are scratch holders shared by the pain, symptom and ear-point
                    ' lists. Both are cleared first, so text from an earlier section or an earlier
                    ' call does not leak into this join.
                    unir.Text = ""
                    unun = ""
                    ' AndAlso stops Items(0) from being read when the list is empty, which happens
                    ' when only RichTextBox4 has text. A blank first cell leaves unun empty before
                    ' the loop appends the other rows.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' Joins the first column of every row with ", ".
                    For w As Integer = 1 To dorpaciente.Items.Count - 1
                        unun = unun & ", " & dorpaciente.Items(w).SubItems(0).Text
                    Next
                    ' The joined text is stored in unir's Text. The measuring call, the drawing
                    ' call and the length estimate below then all read the same string.
                    unir.Text = unun


                    ' yPos is taken before the increment, so the block starts on the row being
                    ' counted.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' The label row is counted before the block is drawn, so lineCount4 runs one
                    ' ahead of the row yPos points to. Example: on the first call this leaves yPos
                    ' at 0 and lineCount4 at 1.
                    lineCount4 += 1

                    ' Draws the Text on the page
                    Dim R2 As New RectangleF(e.MarginBounds.Left, yPos + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, lft, tamanhodesc, ag, 50, 15)
                    ' R2 starts 6 units below the counted row and is as tall as the whole margin
                    ' area. DrawString therefore wraps the label and list at the margin width and
                    ' can keep going down over rows the estimate does not reserve. The count below
                    ' is all that keeps the next section clear of this text.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, lft, Brushes.Black, R2, ag)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    ' DrawString does not report how many lines it wrapped to, so rows are
                    ' estimated at 90 characters per line from the list text, plus one row for the
                    ' label and the 6-unit drop. Example: 250 characters gives Int(2.78) + 1 = 3
                    ' extra rows. Anything under 90 characters reserves a fixed 6 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        lineCount4 = lineCount4 + Int(Len(unir.Text) / 90) + 1

                    Else
                        ' Example: a 40-character list moves lineCount4 from 1 to 7, like any list
                        ' under 90 characters. A list of 90 to 179 characters gets Int = 1 and
                        ' adds only 2 rows, so it reserves fewer rows than a short list.
                        lineCount4 += 6
                    End If
                    ' Optional free-text answer, drawn 20 units below its row.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' Example: after a 40-character list the counter is 7. This answer's
                        ' rectangle then starts 20 units below row 7, and the counter becomes 8
                        ' before the answer's own estimate.
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                        Dim R3 As New RectangleF(e.MarginBounds.Left, yPos + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, lft, tamanhodesc, ag, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, lft, Brushes.Black, R3, ag)
                        ' Same 90-character estimate. Under 90 characters it reserves 4 rows.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' No extra row is added here, unlike the list estimate above. Example:
                            ' 200 characters add Int(2.22) = 2 rows. Anything under 90 characters
                            ' takes the Else and adds 4.
                            lineCount4 = lineCount4 + Int(Len(RichTextBox4.Text) / 90)

                        Else
                            ' Example continued: a 40-character list and a 60-character answer end
                            ' the pain section at row 12, far below the head section's limit of
                            ' 68.
                            lineCount4 += 4
                        End If
                    End If

                End If
            End If
            ' unir is a control used as scratch space for the joined list. Clearing it keeps this
            ' text out of the next section that uses it.
            unir.Text = ""
        End If

        'CABEÇA
        If lineCount4 < 68 Then
            ' Fixed limit: the head section starts only while fewer than 68 rows are used.
            acabou(8) = "sim"
            ' acabou(8) was set just above, before any content test, so section 8 counts as
            ' reached at any row up to 67 whether or not a box is checked. In this condition VB's
            ' And binds tighter than Or, so the pri(8) test joins only the CheckBox114 term. The
            ' inner If on pri(8) is what stops the head list from printing a second time.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then

                If pri(8) <> "foi" Then


                    ' Heading row first, then one row per checked box. yPos is always taken before
                    ' lineCount4 advances, so each string lands on the row just counted.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' Example: entering at row 12, "Cabeça:" is drawn on row 12 and the counter
                    ' becomes 13. The next two statements then point yPos at row 13 and move the
                    ' counter to 14 for the first item.
                    lineCount4 += 1
                    ' Drawn at a point with a default StringFormat, so the text stays on one line
                    ' and is not wrapped at the right margin. Most plain rows on this page are
                    ' drawn the same way.
                    e.Graphics.DrawString("Cabeça:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Each checked box draws on the row already in yPos, then moves yPos and the
                    ' counter down one row. Example: heading on row 10 and two boxes checked: the
                    ' items use rows 11 and 12, yPos ends on row 13 and lineCount4 on 14, so the
                    ' next section starts after one blank row.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    ' The flags are written after drawing. Nothing in the block can leave early,
                    ' so within this call the order makes no difference. The flag matters on later
                    ' calls, where it stops the head list from printing again.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If


        ' Example: entering at row 65 with all seven hair boxes checked, the heading, the list
        ' start and seven items bring lineCount4 to 74.
        If lineCount4 <= 65 Then
            ' Fixed limit of 65 rows. The hair list can add up to 9 rows.
            acabou(9) = "sim"
            ' The Or list is in parentheses and joined with AndAlso, so the pri(9) test applies to
            ' every hair box and no inner pri check is needed.
            If (CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True) AndAlso pri(9) <> "foi" Then
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading on its own row. The first hair item goes on the next row.
                e.Graphics.DrawString("Cabelos:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox121.Checked = True Then
                    ' Example: with boxes 121 and 139 checked and the heading on row 30, the items
                    ' use rows 31 and 32 and lineCount4 ends at 34. Items print in the order of
                    ' these If blocks, with CheckBox134 after CheckBox118.
                    e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox120.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos repentina", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox119.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos em jovens", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox118.Checked = True Then
                    e.Graphics.DrawString("Cabelos brancos", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox134.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox138.Checked = True Then
                    e.Graphics.DrawString("Cabelos secos e quebradiços", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox139.Checked = True Then
                    e.Graphics.DrawString("Caspa", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                ' Set only when the hair list prints. A call that reaches this section with no box
                ' checked still sets acabou(9), but leaves parouno and pri(9) as they were.
                parouno = "9"
                pri(9) = "foi"
            End If
        End If

        ' Example: starting at row 63 with all nine eye boxes checked, the heading, the list start
        ' and nine items bring lineCount4 to 74.
        If lineCount4 <= 63 Then
            ' Fixed limit of 63 rows. The eye list can add up to 11 rows.
            acabou(10) = "sim"
            '10 =Olhos 
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then
                ' parouno is written before the inner pri(10) test. On a later call where the eyes
                ' already printed, it still becomes "10" whenever one of the first eight eye boxes
                ' is checked, even though nothing is drawn.
                parouno = "10"
                If pri(10) <> "foi" Then
                    ' pri(10) is set before drawing, while the head and hair sections set their
                    ' flag afterwards. Within one call the result is the same.
                    pri(10) = "foi"
                    linha = linha + 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Heading row. Each checked eye box then takes one row below it, in the order
                    ' of the If blocks.
                    e.Graphics.DrawString("Olhos:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox155.Checked = True Then
                        ' Drawn at a point on one row, so a long text like this is not wrapped.
                        ' Only the CheckBox206 and CheckBox245 texts are split by hand into two
                        ' rows.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1

                    End If
                End If
            End If
        End If

        'ORELHAS
        If lineCount4 <= 66 Then
            ' Here acabou(11) is set only while the ear section is still pending.
            If pri(11) <> "foi" Then
                ' Section 11 only becomes reached while its own pri flag is unset. On a later call
                ' after the ears printed, this statement is skipped, and acabou(11) keeps the
                ' "sim" it got on that earlier call, since nothing in this handler clears it.
                acabou(11) = "sim"
                ' Through And, the pri(11) term joins only CheckBox174. The pri(11) test at the
                ' top of the section already covers all three boxes.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then
                    ' parouno and pri(11) are set before the heading is drawn.
                    parouno = "11"
                    pri(11) = "foi"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Example: entering at row 20 with boxes 156 and 174 checked, the heading uses
                    ' row 20, the items use rows 21 and 22, and lineCount4 ends at 24.
                    e.Graphics.DrawString("Orelhas:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
            End If
        End If

        'NARIZ
        If lineCount4 <= 66 Then
            ' Fixed limit of 66 rows for the nose list of up to 5 items.
            acabou(12) = "sim"
            ' And binds the pri(12) term to CheckBox176 alone. The inner If guards the whole nose
            ' list.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Example: entering at row 40 with all five nose boxes checked, the heading is
                    ' on row 40, the items on rows 41 to 45, and lineCount4 ends at 47. A start at
                    ' the limit of 66 would end at 73.
                    e.Graphics.DrawString("Nariz:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Items print in the order 177, 248, 176, 250, 175, which differs from the
                    ' order of the condition. Moving a block here changes only the printed order.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
            End If
        End If

        'TRISMO OU BRUXISMO
        If lineCount4 <= 66 Then
            ' One-line answer, followed by a blank row.
            acabou(13) = "sim"
            ' And evaluates both sides, which here only reads two fields. The inner test on
            ' pri(13) repeats the one in this condition.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    ' Example: entering at row 24, the trismus line goes on row 24 and the counter
                    ' ends at 26, with row 25 left blank.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Label and answer share one row drawn at a point, so a long answer is not
                    ' wrapped.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    ' The second increment leaves the row after the answer empty.
                    lineCount4 += 1
                End If
            End If
        End If

        ' Example: starting at row 65 with all seven lip boxes checked, the heading, the list
        ' start and seven items bring lineCount4 to 74.
        If lineCount4 <= 65 Then
            ' Fixed limit of 65 rows for the lip list of up to 7 items.
            acabou(14) = "sim"
            'LÁBIOS
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then

                ' As in the earlier sections, the pri(14) term in the condition binds only to
                ' CheckBox178. This inner If is the guard for the whole lip list.
                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"

                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Heading row. Each checked lip box follows on its own row, in the order of
                    ' the If blocks from CheckBox184 down to CheckBox178.
                    e.Graphics.DrawString("Lábios:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
            End If
        End If
        'DENTES E GENGIVAS
        If lineCount4 <= 62 Then
            ' Fixed limit of 62 rows. The teeth and gums list can reach 12 rows with all 10 boxes
            ' checked.
            acabou(15) = "sim"
            ' Parentheses and AndAlso make the pri(15) test cover all ten boxes, so this section
            ' has no inner pri check.
            If (CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True) AndAlso pri(15) <> "foi" Then
                ' Example: starting at row 62 with all ten boxes checked, the heading, the list
                ' start and ten items bring lineCount4 to 74.
                parouno = "15"
                pri(15) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading row. The items follow in the order of the If blocks: CheckBox246 comes
                ' after CheckBox188, and CheckBox112 and CheckBox247 come last.
                e.Graphics.DrawString("Dentes e gengivas:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox191.Checked = True Then
                    e.Graphics.DrawString("Dentes secos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox190.Checked = True Then
                    e.Graphics.DrawString("Dente seco como osso morto ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox189.Checked = True Then
                    e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox188.Checked = True Then
                    e.Graphics.DrawString("Mastigar durante o sono ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox246.Checked = True Then
                    e.Graphics.DrawString("Gengivite", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox187.Checked = True Then
                    e.Graphics.DrawString("Gengiva pálida ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox186.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox185.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox112.Checked = True Then
                    e.Graphics.DrawString("Dor das gengivas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox247.Checked = True Then
                    e.Graphics.DrawString("Gengiva com hemorragia", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'GARGANTA
        If lineCount4 <= 66 Then
            ' One-line answer plus a blank row, like the trismus line.
            acabou(16) = "sim"
            ' One combo box decides whether the throat line appears. An empty Text leaves only
            ' acabou(16) set. And evaluates both sides, and the inner If repeats the pri(16) test.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    ' Example: entering at row 28, the throat line goes on row 28 and the counter
                    ' ends at 30.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' "Garganta " and the combo text are joined by a space only, with no question
                    ' mark or colon between them.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
            End If
        End If



        'SUAR
        paradiminuir = 56

        ' The Transpiração limit starts at 56 and gains 1 for every box left unchecked, so it
        ' equals 70 minus the number of checked boxes. Each checked box costs a row, so the more
        ' that will print, the earlier the section must start. With 3 of the 14 boxes checked the
        ' limit is 67, so lineCount4 must be 66 or less.
        If CheckBox198.Checked = False Then
            ' Each unchecked box raises the limit by one. Example: with none of the 14 boxes
            ' checked the limit is 70, so section 17 counts as reached while lineCount4 is 69 or
            ' less, even though nothing prints.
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

        ' Strict less-than, unlike the fixed limits above, which mostly use <=. Example: with all
        ' 14 boxes checked the limit is 56, and a start at row 55 ends at row 71. When this test
        ' fails, acabou(17) stays unset but later sections are still tried against their own
        ' limits. The sleep section (limit 68) can then print on this page while the perspiration
        ' list waits for the next call.
        If lineCount4 < paradiminuir Then
            acabou(17) = "sim"
            ' The final pri(17) term binds only to CheckBox103 through And. The inner If applies
            ' the test to the whole perspiration list.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                If pri(17) <> "foi" Then
                    ' Example: with boxes 198 and 197 checked and entering at row 30, the heading
                    ' is on row 30, the items on rows 31 and 32, and lineCount4 ends at 34.
                    parouno = "17"
                    pri(17) = "foi"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    e.Graphics.DrawString("Transpiração:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox203.Checked = True Then
                        ' Long texts such as this one are drawn at a point on one row, with no
                        ' wrapping.
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
            End If
        End If

        'sono dorme rapido
        If lineCount4 <= 68 Then
            ' Each sleep answer prints only when filled in. pri(18) is set as soon as any one of
            ' them draws.
            acabou(18) = "sim"
            ' The parenthesised Or list and AndAlso let pri(18) guard the whole sleep section. The
            ' three answers inside are then tested one by one.
            If (TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "") AndAlso pri(18) <> "foi" Then
                ' Example: entering at row 30 with all three answers filled, the bedtime line goes
                ' on row 30, "Dorme rapidamente?" on row 32 and "Como é teu sono?" on row 34.
                ' lineCount4 ends at 35, with rows 31 and 33 blank.
                If TextBox6.Text <> "" Then
                    parouno = "18"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1

                    pri(18) = "foi"
                    e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If

                ' Only one increment here. The answer goes on the row counted just before it, and
                ' no blank row follows.
                If dormerapid.Text <> "" Then
                    parouno = "18"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    pri(18) = "foi"
                    e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                End If

                If comodorm.Text <> "" Then
                    parouno = "18"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    pri(18) = "foi"
                    ' yPos is recomputed after the increment, so this answer sits one row lower
                    ' and leaves a blank row above it.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
            End If
        End If

        ' Fixed limit of 65 for the dream answers, which use at most three rows: one blank row and
        ' two text rows.
        If lineCount4 <= 65 Then
            ' Set whenever lineCount4 is 65 or less, even when both dream answers are empty.
            acabou(19) = "sim"
            ' AndAlso lets pri(19) cover both dream answers.
            If (sonh.Text <> "" Or comosaosonhos.Text <> "") AndAlso pri(19) <> "foi" Then
                ' Example: entering at row 40 with both answers filled, row 40 stays blank,
                ' "Sonha?" goes on row 41, "Como são seus sonhos?" on row 42, and lineCount4 ends
                ' at 43.
                If sonh.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"
                    ' The increment before yPos leaves a blank row above "Sonha?".
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Sonha? " & sonh.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If

                ' No leading increment. This answer lands directly below "Sonha?" when both are
                ' filled, or on the current row when "Sonha?" is empty.
                If comosaosonhos.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
            End If
        End If

        'SOBRE APETITE E DIGESTÃO
        If lineCount4 <= 67 Then
            ' Set whenever lineCount4 is 67 or less, even with all three appetite answers empty.
            acabou(20) = "sim"
            ' AndAlso lets pri(20) cover all three appetite answers.
            If (ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "") AndAlso pri(20) <> "foi" Then
                ' Example: entering at row 20 with all three filled, row 20 is left blank, "Tem um
                ' bom apetite?" and "Come muito?" share row 21, row 22 is blank, and "Sobre
                ' apetite e digestão:" goes on row 23. lineCount4 ends at 24.
                If ComboBox14.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    ' One blank row above the appetite answer and one row counted after it.
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If

                If ComboBox15.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' Drawn on the same row as "Tem um bom apetite?", or on a row of its own when
                    ' that answer is empty. The x of 360 is absolute, not offset by the margin.
                    If ComboBox14.Text = "" Then
                        ' With the first answer empty, the row is counted here, so "Come muito?"
                        ' gets a row of its own at x = 360 with nothing to its left.
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    ' x is the absolute 360, not an offset from leftMargin4. A different left
                    ' margin moves the left column but not this one.
                    e.Graphics.DrawString("Come muito? " & ComboBox15.Text, lft, Brushes.Black, 360.0F, yPos, New StringFormat)
                    linha = linha + 20
                End If

                If ComboBox16.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' Goes on the row after the appetite line's trailing increment.
                    e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
            End If
        End If

        'BEBIDAS SEDE
        If lineCount4 <= 66 Then
            ' Set whenever lineCount4 is 66 or less, whether or not any thirst answer is filled.
            acabou(21) = "sim"
            ' AndAlso lets pri(21) cover the three thirst answers.
            If (ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "") AndAlso pri(21) <> "foi" Then
                ' Same row pattern as appetite: a blank row, the thirst and drink answers on one
                ' row, a blank row, then "Sobre a sede:". Example: entering at row 35 with all
                ' three filled, they land on rows 36, 36 and 38, and lineCount4 ends at 39.
                If ComboBox17.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If

                If ComboBox18.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    ' Same row as the thirst answer, in the right column at x = 360.
                    If ComboBox17.Text = "" Then
                        ' With no thirst answer the row is counted here, so the drink answer still
                        ' gets its own row at x = 360.
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, lft, Brushes.Black, 360.0F, yPos, New StringFormat)
                    linha = linha + 20
                End If

                If ComboBox20.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    ' Example: with only ComboBox20 filled and entering at row 50, the line goes
                    ' on row 50 and lineCount4 ends at 51.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
            End If
        End If

        'AUDIÇÃO
        If lineCount4 <= 66 Then
            ' Set whenever lineCount4 is 66 or less, whether or not any hearing answer is filled.
            acabou(22) = "sim"
            ' AndAlso lets pri(22) cover the three hearing answers.
            If (ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "") AndAlso pri(22) <> "foi" Then
                ' Same layout as thirst: a blank row, "Ouve bem?" with "Sente algo nos ouvidos?"
                ' beside it, a blank row, then "O que sente nos ouvidos?".
                If ComboBox22.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If

                If senteouvidu.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    ' Same row as "Ouve bem?", 360 units right of the left margin.
                    If ComboBox22.Text = "" Then
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    ' This right column is at leftMargin4 + 360, while the appetite, thirst and
                    ' vision answers use an absolute 360. This column therefore sits further right
                    ' by the left margin's value.
                    e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, lft, Brushes.Black, leftMargin4 + 360.0F, yPos, New StringFormat)
                    linha = linha + 20
                End If
                If quesenteouvidos.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    ' No leading increment. This line lands on the row after the blank row left by
                    ' the "Ouve bem?" block, directly below "Sente algo nos ouvidos?" when only
                    ' that answer printed, or on the current row when neither printed.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
            End If
        End If

        'VISÃO
        If lineCount4 <= 66 Then
            ' Set whenever lineCount4 is 66 or less, whether or not any vision answer is filled.
            acabou(23) = "sim"
            ' AndAlso lets pri(23) cover the three vision answers.
            If (ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "") AndAlso pri(23) <> "foi" Then
                ' Example: entering at row 26 with all three filled, row 26 is blank, "Enxerga
                ' bem?" and "Sente algo nos olhos?" share row 27, and "O que sente nos olhos?"
                ' goes on row 29. lineCount4 ends at 30.
                If ComboBox25.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
                If algoolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    ' Same row as "Enxerga bem?", at x = 360.
                    If ComboBox25.Text = "" Then
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    ' Absolute x of 360, the same column as "Come muito?" and "Bebe muito
                    ' líquido?".
                    e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, lft, Brushes.Black, 360.0F, yPos, New StringFormat)
                    linha = linha + 20
                End If
                If sentenosolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                End If
            End If
        End If

        'FALA 
        paradiminuir = 42
        ' Fala limit: 42 plus one per unchecked box of the 10, which is 52 minus the checked
        ' count. With 4 checked, the section must start before row 48.
        If CheckBox87.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox88.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox90.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox89.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox91.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox99.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox100.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox105.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox102.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox101.Checked = False Then
            paradiminuir += 1
        End If

        ' Strict less-than. Example: with all ten speech boxes checked the limit is 42, and a
        ' start at row 41 ends at row 53.
        If lineCount4 < paradiminuir Then
            acabou(24) = "sim"
            ' Parentheses and AndAlso apply the pri(24) test to every speech box.
            If (CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True) AndAlso pri(24) <> "foi" Then
                ' Example: entering at row 12 with boxes 89 and 99 checked, the heading is on row
                ' 12, "Rouquidão" on row 13 and "Fala muito e em voz alta" on row 14. lineCount4
                ' ends at 16.
                parouno = "24"
                pri(24) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                e.Graphics.DrawString("Fala:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox87.Checked = True Then
                    e.Graphics.DrawString("Fala incoerente", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox88.Checked = True Then
                    e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox90.Checked = True Then
                    e.Graphics.DrawString("Afonia súbita", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox89.Checked = True Then
                    e.Graphics.DrawString("Rouquidão", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox91.Checked = True Then
                    e.Graphics.DrawString("Chorosa, gemência", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox99.Checked = True Then
                    e.Graphics.DrawString("Fala muito e em voz alta ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox100.Checked = True Then
                    e.Graphics.DrawString("Fala pouco e em voz baixa", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox105.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz alta e forte ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox102.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz baixa e fraca ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox101.Checked = True Then
                    e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'RESPIRAÇÃO 
        paradiminuir = 55
        ' Respiração limit: 55 plus one per unchecked box of the 17, which is 72 minus the checked
        ' count. CheckBox206 prints two rows but lowers the limit by only one.
        If CheckBox96.Checked = False Then
            ' Example: with all 17 boxes checked the limit is 55. A start at row 54 then uses the
            ' heading, the list start, 17 items and CheckBox206's second row, ending at row 74.
            paradiminuir += 1
        End If
        If CheckBox148.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox147.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox93.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox94.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox98.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox97.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox146.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox92.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox205.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox206.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox95.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox151.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox150.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox149.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox208.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox207.Checked = False Then
            paradiminuir += 1
        End If

        ' Strict less-than. Example: with boxes 96, 94 and 95 checked the limit is 69, so the
        ' section is tried while lineCount4 is 68 or less.
        If lineCount4 < paradiminuir Then
            acabou(25) = "sim"
            ' Parentheses and AndAlso apply the pri(25) test to all 17 breathing boxes.
            If (CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True) AndAlso pri(25) <> "foi" Then
                parouno = "25"
                pri(25) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading row. The items print in the order of the If blocks below, which differs
                ' from the condition: CheckBox206 comes after CheckBox205 and before CheckBox95.
                e.Graphics.DrawString("Respiração:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox96.Checked = True Then
                    e.Graphics.DrawString("Respiração fraca", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox148.Checked = True Then
                    e.Graphics.DrawString("Respiração ruidosa ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox147.Checked = True Then
                    e.Graphics.DrawString("Respiração forte e ruidosa ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox93.Checked = True Then
                    e.Graphics.DrawString("Respiração forçada ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox94.Checked = True Then
                    e.Graphics.DrawString("Tosse seca ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox98.Checked = True Then
                    e.Graphics.DrawString("Tosse rouca ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox97.Checked = True Then
                    e.Graphics.DrawString("Tosse clara ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox146.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox92.Checked = True Then
                    e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox205.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                ' Example: with yPos on row 20, the first half goes on row 20, the second half on
                ' row 21, and yPos moves to row 22.
                If CheckBox206.Checked = True Then
                    e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Manual line break: the long asthma text continues on its own row.
                    e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox95.Checked = True Then
                    e.Graphics.DrawString("Falta de ar ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox151.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção fluida ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox150.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção branca ou amarela ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox149.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção esverdeada ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox208.Checked = True Then
                    e.Graphics.DrawString("Bronquite 'em crise'", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox207.Checked = True Then
                    e.Graphics.DrawString("Bronquite crônica", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'FEZES
        paradiminuir = 42

        ' Fezes limit: 42 plus one per unchecked box of the 11, which is 53 minus the checked
        ' count.
        If CheckBox209.Checked = False Then
            ' Example: with CheckBox209 and CheckBox110 checked, nine of these tests add one each
            ' and the limit is 51.
            paradiminuir += 1
        End If
        If CheckBox111.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox110.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox109.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox108.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox107.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox214.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox213.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox212.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox106.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox210.Checked = False Then
            paradiminuir += 1
        End If

        ' Strict less-than. Example: with three stool boxes checked the limit is 50, and a start
        ' at row 49 ends at row 54.
        If lineCount4 < paradiminuir Then
            acabou(26) = "sim"
            ' Parentheses and AndAlso apply the pri(26) test to all 11 stool boxes.
            If (CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True) AndAlso pri(26) <> "foi" Then
                parouno = "26"
                pri(26) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1

                ' Heading row, then one row per checked box in the order of the If blocks below,
                ' starting with CheckBox209.
                e.Graphics.DrawString("Fezes:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox209.Checked = True Then
                    e.Graphics.DrawString("Fezes finas e consistentes ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox111.Checked = True Then
                    e.Graphics.DrawString("Diarréia com alimentos não digeridos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox110.Checked = True Then
                    e.Graphics.DrawString("Fezes retidas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox109.Checked = True Then
                    e.Graphics.DrawString("Fezes finas com água ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox108.Checked = True Then
                    e.Graphics.DrawString("Fezes com muco ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox107.Checked = True Then
                    e.Graphics.DrawString("Fezes secas e duras", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox214.Checked = True Then
                    e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox213.Checked = True Then
                    e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox212.Checked = True Then
                    e.Graphics.DrawString("Fezes pegajosas como gelatina ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox106.Checked = True Then
                    e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox210.Checked = True Then
                    e.Graphics.DrawString("Fezes vermelhas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'URINA   
        paradiminuir = 42


        ' Urina limit: 42 plus one per unchecked box of the 10, which is 52 minus the checked
        ' count.
        If CheckBox129.Checked = False Then
            ' Example: with only CheckBox129 checked, nine tests add one each and the limit is 51.
            paradiminuir += 1
        End If
        If CheckBox128.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox127.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox126.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox113.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox125.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox124.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox123.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox122.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox215.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. Example: with all ten urine boxes checked the limit is 42, and a start
        ' at row 41 ends at row 53.
        If lineCount4 < paradiminuir Then
            acabou(27) = "sim"
            ' Parentheses and AndAlso apply the pri(27) test to all ten urine boxes.
            If (CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True) AndAlso pri(27) <> "foi" Then
                parouno = "27"
                pri(27) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1

                ' Heading row. The items follow in the order of the If blocks, starting with
                ' "Escura".
                e.Graphics.DrawString("Urina:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox129.Checked = True Then
                    e.Graphics.DrawString("Escura", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox128.Checked = True Then
                    e.Graphics.DrawString("Clara e abundante", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox127.Checked = True Then
                    e.Graphics.DrawString("Muita urina", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox126.Checked = True Then
                    e.Graphics.DrawString("Pouca urina", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox113.Checked = True Then
                    e.Graphics.DrawString("Urina escassa e amarela ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox125.Checked = True Then
                    e.Graphics.DrawString("Incontinência/solta ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox124.Checked = True Then
                    e.Graphics.DrawString("Com  sangue /retenção ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox123.Checked = True Then
                    e.Graphics.DrawString("Enurese noturna ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox122.Checked = True Then
                    e.Graphics.DrawString("Noctúria", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox215.Checked = True Then
                    e.Graphics.DrawString("Hematúria", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'MESTRUAÇÃO          

        paradiminuir = 56

        ' Menstruação limit: 56 plus one per unchecked box of the 15, which is 71 minus the
        ' checked count. With 2 checked, the section must start before row 69.
        If CheckBox137.Checked = False Then
            ' Example: with five of the 15 boxes checked, ten tests add one each and the limit is
            ' 66.
            paradiminuir += 1
        End If
        If CheckBox136.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox249.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox130.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox132.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox133.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox218.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox135.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox221.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox220.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox219.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox223.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox224.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox225.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox211.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. With all 15 menstruation boxes checked the limit is 56, and a start at
        ' row 55 ends at row 72.
        If lineCount4 < paradiminuir Then
            acabou(28) = "sim"
            ' Parentheses and AndAlso apply the pri(28) test to all 15 boxes.
            If (CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True) AndAlso pri(28) <> "foi" Then
                parouno = "28"
                pri(28) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading row, then the checked items in the order of the If blocks below.
                e.Graphics.DrawString("Menstruação:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox137.Checked = True Then
                    e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox136.Checked = True Then
                    e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox249.Checked = True Then
                    e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox130.Checked = True Then
                    e.Graphics.DrawString("Hipomenorréia", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox132.Checked = True Then
                    e.Graphics.DrawString("Amenorréia ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox133.Checked = True Then
                    e.Graphics.DrawString("Dismenorréia 'cólicas'", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox218.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox135.Checked = True Then
                    e.Graphics.DrawString("Metrorragia, irregular ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox221.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox220.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox219.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox223.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox224.Checked = True Then
                    e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox225.Checked = True Then
                    e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox211.Checked = True Then
                    e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'LEUCORRÉIA 
        paradiminuir = 67

        ' Leucorréia limit: 67 plus one per unchecked box of the 5, which is 72 minus the checked
        ' count.
        If CheckBox227.Checked = False Then
            ' Example: with no leucorrhoea box checked the limit is 72, so the section counts as
            ' reached at any row up to 71.
            paradiminuir += 1
        End If
        If CheckBox226.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox228.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox222.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox131.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. With all five boxes checked the limit is 67, and a start at row 66
        ' adds seven rows and ends at row 73.
        If lineCount4 < paradiminuir Then
            acabou(29) = "sim"
            ' Parentheses and AndAlso apply the pri(29) test to all five boxes.
            If (CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True) AndAlso pri(29) <> "foi" Then
                parouno = "29"
                pri(29) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading row, then one row per checked box.
                e.Graphics.DrawString("Leucorréia:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox227.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox226.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox228.Checked = True Then
                    e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If

                If CheckBox222.Checked = True Then
                    e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox131.Checked = True Then
                    e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'SOLUÇO VÔMITO
        paradiminuir = 63
        ' Soluço, arroto e vômito limit: 63 plus one per unchecked box of the 9, which is 72 minus
        ' the checked count.
        If CheckBox232.Checked = False Then
            ' Example: with four of the nine boxes checked the limit is 68.
            paradiminuir += 1
        End If
        If CheckBox231.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox230.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox229.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox216.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox235.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox234.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox233.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox217.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. Example: with two boxes checked the limit is 70, and a start at row 69
        ' ends at row 73.
        If lineCount4 < paradiminuir Then
            acabou(30) = "sim"
            ' Parentheses and AndAlso apply the pri(30) test to all nine boxes.
            If (CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True) AndAlso pri(30) <> "foi" Then
                parouno = "30"
                pri(30) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading row, then the hiccup, belch and vomit items in the order of the If
                ' blocks below.
                e.Graphics.DrawString("Soluço, arroto e vômito:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox232.Checked = True Then
                    e.Graphics.DrawString("Soluço ruidoso e forte ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox231.Checked = True Then
                    e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox230.Checked = True Then
                    e.Graphics.DrawString("Arroto com cheiro ácido ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox229.Checked = True Then
                    e.Graphics.DrawString("Arroto com som alto ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox216.Checked = True Then
                    e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox235.Checked = True Then
                    e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox234.Checked = True Then
                    e.Graphics.DrawString("Vômito amarelo de sabor amargo ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If

                If CheckBox233.Checked = True Then
                    e.Graphics.DrawString("Vômito ácido e fétido ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox217.Checked = True Then
                    e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'OLFAÇÃO
        paradiminuir = 66
        ' Olfação limit: 66 plus one per unchecked box of the 6, which is 72 minus the checked
        ' count.
        If CheckBox241.Checked = False Then
            ' Example: with one smell box checked the limit is 71.
            paradiminuir += 1
        End If
        If CheckBox240.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox239.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox238.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox237.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox236.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. With all six smell boxes checked the limit is 66, and a start at row
        ' 65 ends at row 73.
        If lineCount4 < paradiminuir Then
            acabou(31) = "sim"
            ' Parentheses and AndAlso apply the pri(31) test to all six boxes.
            If (CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True) AndAlso pri(31) <> "foi" Then
                parouno = "31"
                pri(31) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading row, then one row per checked smell box.
                e.Graphics.DrawString("Olfação:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox241.Checked = True Then
                    e.Graphics.DrawString("Hálito fétido na boca", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox240.Checked = True Then
                    e.Graphics.DrawString("Hálito ácido ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox239.Checked = True Then
                    e.Graphics.DrawString("Cheiro de peixe ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox238.Checked = True Then
                    e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox237.Checked = True Then
                    e.Graphics.DrawString("Flatulência fétida ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox236.Checked = True Then
                    e.Graphics.DrawString("Catarro com sangue com cheiro fétido", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'VERIGENS
        paradiminuir = 42

        ' Vertigens limit: 42 plus one per unchecked box of the 6, which is 48 minus the checked
        ' count. CheckBox245 prints two rows but counts once.
        If CheckBox245.Checked = False Then
            ' Example: with two of the six boxes checked the limit is 46.
            paradiminuir += 1
        End If
        If CheckBox242.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox204.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox243.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox244.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox251.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. Example: with only CheckBox245 checked the limit is 47. A start at row
        ' 46 ends at row 50, after the heading, the list start and that box's two rows.
        If lineCount4 < paradiminuir Then
            acabou(32) = "sim"
            ' Parentheses and AndAlso apply the pri(32) test to all six boxes.
            If (CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True) AndAlso pri(32) <> "foi" Then
                parouno = "32"
                pri(32) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Heading row, then one row per checked box. CheckBox245's text takes two rows.
                e.Graphics.DrawString("Vertigens:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If CheckBox245.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Manual line break for the long CheckBox245 text.
                    e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox242.Checked = True Then
                    ' Drawn at a point on one row, so this long text is not split the way the
                    ' CheckBox245 text above is.
                    e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox204.Checked = True Then
                    e.Graphics.DrawString("Tontura crônica com inicio gradual", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox243.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox244.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox251.Checked = True Then
                    e.Graphics.DrawString("Tontura aguda e forte com inicio subito", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
            End If
        End If

        'GRAVIDEZ
        If lineCount4 <= 66 Then
            ' Fixed limit of 66 for the pregnancy answers, which use up to four rows. A start at
            ' row 66 with both answers filled ends at row 70.
            acabou(33) = "sim"
            ' And evaluates both sides. The inner If repeats the pri(33) test.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"

                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                    lineCount4 += 1
                    ' Only looked at when the pregnancy answer is filled. Example: entering at row
                    ' 30, "Está grávida?" goes on row 30 and "Quanto tempo?" on row 32 at the
                    ' absolute x of 300. lineCount4 ends at 34, with rows 31 and 33 blank.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, lft, Brushes.Black, 300.0F, yPos, New StringFormat)
                        linha = linha + 20
                        lineCount4 += 1
                    End If
                End If
            End If
        End If

        ' MOSTRAR SINTOMAS RELATADOS PELO PACIENTE
        If lineCount4 <= 64 Then
            ' pri(34) is set only when the symptom list has rows. With an empty list, every call
            ' that reaches this point adds the two rows below and applies the row-9 floor without
            ' drawing anything.
            If pri(34) <> "foi" Then
                Dim Ds1 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                ' Example: entering at row 20, yPos points at row 21 and lineCount4 becomes 22.
                ' Entering at row 3, the floor below then lifts the counter to 9.
                lineCount4 = lineCount4 + 1
                yPos = lineCount4 * lft.GetHeight(e.Graphics)
                lineCount4 = lineCount4 + 1
                ' The symptom block never starts above row 9.
                If lineCount4 < 9 Then
                    lineCount4 = 9
                End If
                ' Set inside the pri(34) test. Once the symptoms have printed, later calls skip
                ' this statement and acabou(34) keeps its earlier "sim".
                acabou(34) = "sim"
                If sintomaspaciente.Items.Count <> 0 Then
                    parouno = "34"
                    pri(34) = "foi"

                    unir.Text = ""
                    unun = ""
                    ' The list is non-empty here, so Items(0) exists. A blank first cell leaves
                    ' unun empty before the loop.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If
                    ' Appends the first column of each later row after ", ", whether or not that
                    ' cell is blank. Example: "A", "", "C" gives "A, , C".
                    For w As Integer = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun & ", " & sintomaspaciente.Items(w).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' Example: entering the list at row 22, yPos is set to row 23 and the counter
                    ' jumps to 33 before drawing. 50 characters then add 2 rows, ending at 35. 180
                    ' characters add Int(2) - 1 = 1, ending at 34.
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    ' Ten rows are reserved before drawing, and the length estimate below adjusts
                    ' that. Example: 270 characters add Int(3) - 1 = 2 more rows.
                    lineCount4 = lineCount4 + 10
                    Dim R5 As New RectangleF(e.MarginBounds.Left, yPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim R6 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)

                    ' Draws the Text on the page
                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, lft, tamanhodesc, ag, 50, 15)
                    ' R6 starts at yPos with no drop. Like the pain rectangle, it is as tall as
                    ' the margin area, so the wrapped text fills downward over the ten rows
                    ' reserved above.
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, lft, Brushes.Black, R6, ag)


                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    ' Between 90 and 179 characters Int gives 1 and this adds nothing, so the ten
                    ' reserved rows are the whole allowance for that length.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        lineCount4 = lineCount4 + (Int(Len(unir.Text) / 90) - 1)
                    Else
                        lineCount4 = lineCount4 + 2
                    End If
                End If
                ' Clears the scratch text whether or not the list printed.
                unir.Text = ""
            End If
        End If
        'FISIOGNOMONIA

        paradiminuir = 25

        ' Fisiognomonia limit: 25 plus one per unchecked box among the 26 listed. With none
        ' checked it is 51, and each checked listed box lowers it by one.
        If CheckBox67.Checked = False Then
            ' Each test adds one for an unchecked face box. Example: with four boxes checked the
            ' limit is 47, so the face, tongue and iris blocks are only tried while lineCount4 is
            ' 46 or less.
            paradiminuir += 1
        End If
        If CheckBox66.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox65.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox70.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox69.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox68.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox73.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox72.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox71.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox76.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox75.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox74.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox79.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox78.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox77.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox84.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox83.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox82.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox81.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox86.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox85.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox256.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox255.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox254.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox253.Checked = False Then
            paradiminuir += 1
        End If
        If CheckBox80.Checked = False Then
            paradiminuir += 1
        End If
        ' The tongue and iris blocks below sit inside this If, so they are only tried on a call
        ' where the Fisiognomonia limit is met.
        If lineCount4 < paradiminuir Then

            ' Image sections start no higher than row 9.
            If lineCount4 < 9 Then
                lineCount4 = 9
            End If
            ' acabou(35) is set whenever the Fisiognomonia limit is met, whether or not any face
            ' box is checked.
            acabou(35) = "sim"
            ' Parentheses and AndAlso apply the pri(35) test to all 26 face boxes. The boxes print
            ' in the order of the If blocks below, not the order of this list.
            If (CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True) AndAlso pri(35) <> "foi" Then
                ' The face picture is drawn beside the list, so the section reserves at least 24
                ' rows from its start even when few boxes are checked. The test after the list
                ' pushes lineCount4 up to oD when the list is shorter.
                Dim oD As Integer = lineCount4 + 24
                ' This yPos is shared by the picture and the heading text, so both start on the
                ' same row.
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                pri(35) = "foi"
                ' The picture goes 300 units right of the margin, on the heading row. The list
                ' runs down the left side.
                Using imgFace As Image = My.Resources.Resources.face
                    ' Using releases the Image object as soon as it is drawn, so nothing from the
                    ' resource is held after this block.
                    e.Graphics.DrawImage(imgFace, leftMargin4 + 300.0F, yPos)
                End Using
                ' The heading uses the underlined font, but the rows still advance by lft's
                ' height.
                e.Graphics.DrawString("Fisiognomonia:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)

                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Face items print in the order of these If blocks. CheckBox253 to CheckBox256
                ' come after CheckBox70 and ahead of the Região 6 rows.
                If CheckBox67.Checked = True Then
                    e.Graphics.DrawString("Região 1 com edema", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1

                End If
                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                '  Região 3 com rugas profundas, sobrancelhas rareadas ou caídas
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                ' CheckBox80's row prints after the Região 10 row and before the two ear rows,
                ' although its term comes last in the limit tests above.
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                End If
                ' Example: starting at row 10 with 5 boxes checked, the list ends at row 17 and
                ' lineCount4 jumps to 34.
                If lineCount4 < oD Then
                    lineCount4 = oD
                End If
            End If
            'LÍNGUA

            paradiminuir = 3
            ' Língua limit: 3 plus one per unchecked box among the 47 listed, which is 50 minus
            ' the listed boxes that are checked.
            If CheckBox4.Checked = False Then
                ' Example: with ten tongue boxes checked the limit is 40.
                paradiminuir += 1
            End If
            If CheckBox3.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox40.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox44.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox21.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox20.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox32.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox62.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox33.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox35.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox34.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox25.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox24.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox31.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox23.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox22.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox29.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox28.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox27.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox26.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox30.Checked = False Then
                paradiminuir += 1
            End If

            If CheckBox53.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox52.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox51.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox50.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox41.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox37.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox36.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox49.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox48.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox39.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox47.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox46.Checked = False Then
                paradiminuir += 1
            End If

            If CheckBox61.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox60.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox59.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox58.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox45.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox42.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox38.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox57.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox56.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox43.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox55.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox54.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox64.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox63.Checked = False Then
                paradiminuir += 1
            End If
            ' Strict less-than. Example: with five tongue boxes checked the limit is 45, so the
            ' section can start at row 44 at the latest. The 20-row picture reserve is not part of
            ' this count: a start at row 44 sets lu to 66, and the section ends there.
            If lineCount4 < paradiminuir Then
                ' As with the face, acabou(36) is set whenever the limit is met, even with no
                ' tongue box checked.
                acabou(36) = "sim"
                ' Parentheses and AndAlso apply the pri(36) test to all 47 tongue boxes. The print
                ' order follows the If blocks below.
                If (CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' The heading takes two rows. lu then reserves 20 more rows for the tongue
                    ' picture drawn 240 units right of the margin.
                    lineCount4 += 2
                    pri(36) = "foi"
                    ' Example: with the heading at row 34, lineCount4 becomes 36 and lu becomes
                    ' 56. Three checked boxes use rows 36 to 38 and the counter reaches 40, then
                    ' the test at the end lifts it to 56.
                    Dim lu As Integer = lineCount4 + 20
                    Using imgLingua As Image = My.Resources.Resources.lingua2
                        ' Using releases the Image object once the tongue picture is drawn.
                        e.Graphics.DrawImage(imgLingua, leftMargin4 + 240.0F, yPos)
                    End Using
                    ' Underlined heading on the same row as the top of the picture.
                    e.Graphics.DrawString("Língua:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)

                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Tongue items print in the order of these If blocks. That order is neither
                    ' the order of the limit tests nor the order of the condition; for example,
                    ' CheckBox40 prints among the Saburra rows although it is counted third.
                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    ' Moves past the picture when the list is shorter, as in the face section.
                    If lineCount4 < lu Then
                        lineCount4 = lu
                    End If
                End If


            End If
            ' Iris limit: 33 plus one per unchecked box of the 18, which is 51 minus the checked
            ' count.
            paradiminuir = 33
            If CheckBox1.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox2.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox6.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox5.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox10.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox9.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox8.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox7.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox14.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox13.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox12.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox11.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox18.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox17.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox16.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox15.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox19.Checked = False Then
                paradiminuir += 1
            End If
            If CheckBox252.Checked = False Then
                paradiminuir += 1
            End If

            ' Strict less-than. Example: with three iris boxes checked the limit is 48. Like the
            ' tongue, this test sits inside the Fisiognomonia If, so it is not tried on a call
            ' where that earlier limit fails.
            If lineCount4 < paradiminuir Then
                ' Same floor of row 9 as the other image sections.
                If lineCount4 < 9 Then
                    lineCount4 = 9
                End If
                ' Set whenever this limit is met, whether or not any iris box is checked.
                acabou(37) = "sim"
                'IRIS DOS OLHOS E MTC
                If (CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then
                    ' Example: entering at row 20, the picture and the heading start on row 20 and
                    ' the counter jumps to 34. "Sinais dos olhos:" goes on row 34 and the first
                    ' checked box on row 35.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' pri(37) is set before drawing. The condition above already required at least
                    ' one checked iris box.
                    pri(37) = "foi"

                    Dim lu4 As Integer = lineCount4 + 11
                    ' The iris picture sits 150 units right of the margin, and the list starts 14
                    ' rows lower, below it. The heading still uses the yPos from before the jump,
                    ' so it sits beside the picture.
                    Using imgIris As Image = My.Resources.Resources.iris_chinesa2
                        ' Using releases the Image object once the iris picture is drawn.
                        e.Graphics.DrawImage(imgIris, leftMargin4 + 150.0F, yPos)
                    End Using
                    lineCount4 = lineCount4 + 14

                    e.Graphics.DrawString("Olho segundo a MTC:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1

                    ' Subheading in the plain font, on the first row after the 14-row jump.
                    e.Graphics.DrawString("Sinais dos olhos:", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1

                    ' Iris items print in the order of these If blocks, from CheckBox1 through to
                    ' CheckBox252.
                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
            End If
        End If
        'PALPAÇÃO
        paradiminuir = 59

        ' Xi palpation limit: 59 plus one per point whose superficial/profundo pair has neither
        ' button checked, which is 71 minus the answered points.
        If RadioButton86.Checked = False And RadioButton87.Checked = False Then
            ' Each test adds one to the limit for a point with neither button checked. With three
            ' points answered the limit is 68.
            paradiminuir += 1
        End If
        If RadioButton88.Checked = False And RadioButton89.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton90.Checked = False And RadioButton91.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton92.Checked = False And RadioButton93.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton94.Checked = False And RadioButton95.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton96.Checked = False And RadioButton97.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton98.Checked = False And RadioButton99.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton100.Checked = False And RadioButton101.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton102.Checked = False And RadioButton103.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton104.Checked = False And RadioButton105.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton106.Checked = False And RadioButton107.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton108.Checked = False And RadioButton109.Checked = False Then
            paradiminuir += 1
        End If
        'PALPAÇÃO PONTOS XI
        If lineCount4 < paradiminuir Then
            ' Strict less-than. Example: with all 12 points answered the limit is 59, and a start
            ' at row 58 ends at row 72.
            acabou(38) = "sim"
            ' The Or list covers both buttons of all 12 points, and AndAlso applies the pri(38)
            ' test to the whole section.
            If (RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True) AndAlso pri(38) <> "foi" Then
                pri(38) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Underlined heading. Each answered point then takes one row, in the fixed order
                ' P6, PC4, C6, BP8, F6, R5, IG7, TA7, ID6, E34, VB36, B63.
                e.Graphics.DrawString("Palpação pontos Xi:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Each point is a pair of radio buttons. The outer test makes sure one of them is
                ' checked, so the Else prints the second choice.
                If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                    ' Example: with RadioButton87 checked and RadioButton86 clear, the outer test
                    ' passes and the Else prints "P6 profundo".
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("P6 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("C6 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("F6 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("R5 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("E34 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If

                If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B63 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If

            End If
        End If
        ' Shu palpation limit: 59 plus one per unanswered pair of the 12, which is 71 minus the
        ' answered points.
        paradiminuir = 59
        ' Each test adds one for a Shu point with neither button checked. The pairs here are the
        ' same ones tested when the points are printed below.
        If RadioButton61.Checked = False And RadioButton63.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton62.Checked = False And RadioButton64.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton65.Checked = False And RadioButton66.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton68.Checked = False And RadioButton69.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton76.Checked = False And RadioButton77.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton74.Checked = False And RadioButton75.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton72.Checked = False And RadioButton73.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton70.Checked = False And RadioButton71.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton84.Checked = False And RadioButton85.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton82.Checked = False And RadioButton83.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton80.Checked = False And RadioButton81.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton78.Checked = False And RadioButton79.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than, with the same rule as the Xi points. With four of the 12 Shu points
        ' answered the limit is 67.
        If lineCount4 < paradiminuir Then
            acabou(39) = "sim"
            ' The Or list covers both buttons of each Shu pair, and AndAlso applies the pri(39)
            ' test to all of them.
            If (RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True) AndAlso pri(39) <> "foi" Then
                pri(39) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Underlined heading, then one row per answered Shu point in the order of the If
                ' blocks. That order does not follow the point numbers: B20 comes before B18, and
                ' B27 before B21.
                e.Graphics.DrawString("Palpação pontos Shu:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' RadioButton61 pairs with 63, and 62 with 64, so these pairs are not consecutive
                ' numbers. The limit count above uses the same pairs.
                If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B13 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B14 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If

                If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B15 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
                If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B20 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
                If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B18 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
                If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B23 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
                If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B25 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
                If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B22 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If

                If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B27 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If

                If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B21 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
                If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B19 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If
                If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("B28 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If

                End If

            End If
        End If
        ' Mo palpation limit: the same count over its 12 pairs.
        paradiminuir = 59
        ' Example: with five of the 12 Mo points answered the limit is 66.
        If RadioButton128.Checked = False And RadioButton129.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton130.Checked = False And RadioButton131.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton132.Checked = False And RadioButton133.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton152.Checked = False And RadioButton153.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton154.Checked = False And RadioButton155.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton156.Checked = False And RadioButton157.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton158.Checked = False And RadioButton159.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton160.Checked = False And RadioButton161.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton162.Checked = False And RadioButton163.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton164.Checked = False And RadioButton165.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton166.Checked = False And RadioButton167.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton168.Checked = False And RadioButton169.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than with the same count: 71 minus the answered Mo points, which is 59 when
        ' all 12 are answered.
        If lineCount4 < paradiminuir Then
            ' acabou(40) is set here when this limit is met. The second Mo block further down sets
            ' it again under its own fixed limit.
            acabou(40) = "sim"
            ' The Or list covers both buttons of the 12 Mo pairs, and AndAlso applies the pri(40)
            ' test to the whole section.
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                pri(40) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Underlined heading, then the answered points in the order P1, VC17, VC14, F13,
                ' F14, VB25, E25, VC5, VC4, VC12, VB24, VC3.
                e.Graphics.DrawString("Palpação pontos Mo:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("P1 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("F13 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("F14 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("E25 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
            End If
        End If
        'PULSOLOGIA esquerdo
        paradiminuir = 59
        ' Left pulse limit: 59 plus one per organ whose strength pair is unanswered, which is 65
        ' minus the answered organs. The beat-count buttons do not change it.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            paradiminuir += 1
        End If

        If RadioButton8.Checked = False And RadioButton9.Checked = False Then
            paradiminuir += 1
        End If

        If RadioButton10.Checked = False And RadioButton11.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton23.Checked = False And RadioButton24.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton21.Checked = False And RadioButton22.Checked = False Then
            paradiminuir += 1
        End If

        If RadioButton19.Checked = False And RadioButton20.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. Example: with three left-side organs given a strength the limit is 62.
        If lineCount4 < paradiminuir Then
            ' Set when the limit is met, even if no pulse button is checked.
            acabou(41) = "sim"
            ' The condition also counts the beat-count buttons. A checked count with no strength
            ' therefore opens the section and prints only the heading.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True) AndAlso pri(41) <> "foi" Then
                pri(41) = "foi"
                ' The increment before yPos leaves a blank row above the pulse heading.
                lineCount4 += 1
                ' Example: entering at row 40, row 40 is left blank, the heading goes on row 41,
                ' and the first organ row on row 42.
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                linha = linha + 20
                ' Each row pairs a strength choice (pleno or fino) with one of three beat counts.
                ' An organ prints only when both are set, so a strength without a count prints
                ' nothing.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    ' Pulse rows take yPos from the counter, draw, then advance, so lineCount4
                    ' ends on the next free row and no blank row follows the list. Small intestine
                    ' rows: strength RadioButton1 or 2, counts 4, 5 and 6.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                ' Example: RadioButton1 with RadioButton5 prints the four-to-five-beat line. The
                ' strength button and the count button together pick which of the six
                ' small-intestine rows appears.
                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If

                ' Gallbladder rows: strength RadioButton8 (pleno) or 9 (fino), with counts 14, 15
                ' and 13 for more than five, four to five, and fewer than four beats.
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If

                ' Bladder rows: strength RadioButton10 or 11, with counts 7, 12 and 3 in the same
                ' order of beats.
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                ' Heart rows: strength RadioButton23 or 24, with counts 29, 30 and 28.
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                ' Liver rows: strength RadioButton21 or 22, with counts 26, 27 and 25.
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                ' Kidney rows: strength RadioButton19 or 20, with counts 17, 18 and 16.
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If

            End If
        End If
        'DIREITO
        paradiminuir = 59
        ' Right pulse limit: the same count over its six strength pairs, 65 minus the answered
        ' organs.
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton36.Checked = False And RadioButton37.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton34.Checked = False And RadioButton35.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton53.Checked = False And RadioButton54.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton51.Checked = False And RadioButton52.Checked = False Then
            paradiminuir += 1
        End If
        If RadioButton49.Checked = False And RadioButton50.Checked = False Then
            paradiminuir += 1
        End If
        ' Strict less-than. With all six right-side organs given a strength the limit is 59, and
        ' with none it is 65.
        If lineCount4 < paradiminuir Then
            ' Set when the limit is met, even with no right pulse button checked.
            acabou(42) = "sim"
            ' As on the left, a checked beat count with no strength opens the section and prints
            ' only the heading.
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True) AndAlso pri(42) <> "foi" Then
                pri(42) = "foi"
                ' Same blank row above the heading as the left pulse, so each pulse heading is
                ' separated from whatever precedes it.
                lineCount4 += 1
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                linha = linha + 20
                ' Large intestine rows: strength RadioButton38 or 39, with counts 44, 45 and 43
                ' for more than five, four to five, and fewer than four beats.
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If

                ' Stomach rows: strength RadioButton36 or 37, with counts 41, 42 and 40.
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If

                ' Triple heater rows: strength RadioButton34 or 35, with counts 32, 33 and 31.
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                ' Lung rows: strength RadioButton53 or 54, with counts 59, 60 and 58.
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If

                ' Spleen-pancreas rows: strength RadioButton51 or 52, with counts 56, 57 and 55.
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                ' Pericardium rows: strength RadioButton49 or 50, with counts 47, 48 and 46.
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                End If
            End If

        End If
        'PALPAÇÃO PONTOS MO 40
        If lineCount4 <= 55 Then
            ' Second Mo palpation block, also guarded by pri(40). It draws only if the earlier Mo
            ' block has not, and it uses a fixed limit of 55 rows instead of the per-point count.
            acabou(40) = "sim"
            ' The condition matches the first Mo block, and pri(40) keeps the two from both
            ' drawing in one print job.
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                pri(40) = "foi"
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' Same underlined heading and point order as the first Mo block.
                e.Graphics.DrawString("Palpação pontos Mo:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("P1 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("F13 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("F14 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("E25 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                        lineCount4 += 1
                    End If
                End If
            End If
        End If

        ' The diagnosis and everything after it wait until every section from 7 to 41 has been
        ' reached, on this call or an earlier one.
        Dim segue As String = "sim"
        ' segue starts as "sim" and turns "nao" at the first section from 7 to 41 whose flag is
        ' not yet "sim", where Exit For stops. A section that misses its limit leaves its flag
        ' unset while later sections still print. This loop is what keeps the diagnosis from
        ' printing while any earlier section is pending.
        For yu As Integer = 7 To 41
            If acabou(yu) <> "sim" Then
                segue = "nao"
                Exit For
            End If
        Next
        ' Each treated point takes a row, so the diagnosis block has to start earlier the more
        ' points there are. With 5 points, lineCount4 must be below 44.
        paradiminuir = 49 - pontostratado.Items.Count
        'DIAGNOSTICO
        If lineCount4 < paradiminuir And segue = "sim" Then
            ' Example: entering at row 30, the counter becomes 31, and the diagnosis heading, if
            ' any, goes on row 31.
            lineCount4 = lineCount4 + 1
            yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
            ' Set before the pri test, so section 44 counts as reached on every call where the
            ' limit and segue allow it.
            acabou(44) = "sim"
            ' pri(44) is set even when every diagnosis and goal field is empty. The ear point and
            ' chiropractic sections test only this flag, so they open either way.
            If pri(44) <> "foi" Then
                pri(44) = "foi"

                ' With all three diagnosis fields empty, the heading and texts are skipped. Only
                ' the single row added after this If is spent.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' Each diagnosis text gets three rows whatever its length, and the last one
                    ' gets two. Longer text wraps inside its rectangle without moving the rows
                    ' after it.
                    If DIAG.Text <> "" Then

                        ' Example: heading on row 31, DIAG on row 32 with the counter moving to
                        ' 35, DIAG2 on row 35 moving it to 38, and DIAGYINYANG on row 38 moving it
                        ' to 40.
                        Dim R As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, lft, tamanhodesc, ag, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, lft, Brushes.Black, R, ag)
                        linha = linha + 20
                        lineCount4 = lineCount4 + 3
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    End If
                    If DIAG2.Text <> "" Then

                        Dim R2 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, lft, tamanhodesc, ag, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, lft, Brushes.Black, R2, ag)
                        linha = linha + 20
                        lineCount4 = lineCount4 + 3
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    End If
                    If DIAGYINYANG.Text <> "" Then

                        Dim R8 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, lft, tamanhodesc, ag, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, lft, Brushes.Black, R8, ag)
                        linha = linha + 20
                        lineCount4 = lineCount4 + 2
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    End If

                End If
                ' One row between the diagnosis block and the objectives, added even when the
                ' diagnosis fields are empty.
                lineCount4 += 1
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                ' And binds tighter than Or, so segue = "sim" joins only the objeyinyang test.
                ' Inside this block segue is already "sim", so the condition comes down to any of
                ' the three objective fields having text.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And segue = "sim" Then
                    e.Graphics.DrawString("Objetivo:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    If obje1.Text <> "" Then

                        ' Each objective gets the same allowance as the diagnosis texts: three
                        ' rows, or two for the last, whatever its length.
                        Dim R9 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, lft, tamanhodesc, ag, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, lft, Brushes.Black, R9, ag)
                        linha = linha + 20
                        lineCount4 = lineCount4 + 3
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then

                        Dim R5 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, lft, tamanhodesc, ag, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, lft, Brushes.Black, R5, ag)
                        linha = linha + 20
                        lineCount4 = lineCount4 + 3
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    End If

                    If objeyinyang.Text <> "" Then
                        Dim R7 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, lft, tamanhodesc, ag, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, lft, Brushes.Black, R7, ag)
                        linha = linha + 20
                        lineCount4 = lineCount4 + 2
                        yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    End If

                End If

                '------------------------------------------------------------------------------------
                'Agora as prescrições

                If pontostratado.Items.Count - 1 >= 0 And segue = "sim" Then

                    ' Leaves a blank row above the heading.
                    lineCount4 += 1
                    ' The treatment list follows a blank row. The diagnosis limit above already
                    ' subtracts one row per item, so the list has room.
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' Underlined heading. The list starts on the row below it.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", linhaunder, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    ' One row per treated point, showing the first three columns joined with " -
                    ' ". Items with an empty first column are skipped and take no row.
                    For wp As Integer = 0 To pontostratado.Items.Count - 1

                        ' Items whose first column is blank are skipped. For each printed item
                        ' SubItems(1) and SubItems(2) are read, so each non-blank item needs at
                        ' least three columns. Example: "A", "B", "C" prints as "A - B - C".
                        If pontostratado.Items(wp).SubItems(0).Text <> "" Then
                            e.Graphics.DrawString(pontostratado.Items(wp).SubItems(0).Text & " - " & pontostratado.Items(wp).SubItems(1).Text & " - " & pontostratado.Items(wp).SubItems(2).Text, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                            lineCount4 += 1
                            yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                        End If

                    Next

                End If
            End If


        End If
        'Pontos Auriculares
        If lineCount4 < 65 And segue = "sim" And pri(44) = "foi" Then
            ' Runs only after the diagnosis block has been drawn and every earlier section has
            ' been reached.
            yPos = lineCount4 * lft.GetHeight(e.Graphics)
            ' Set before the pri test, so section 43 counts as reached whenever this block's
            ' conditions hold.
            acabou(43) = "sim"
            ' pri(43) is set before the query, so an empty result still marks the section as done.
            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim tex As String = ""
                ' The connection is closed and reopened before the query.
                oDB.Close()
                AbrirBanco()
                tex = ""

                ' Selects ear points whose name starts with TextBox1's text and whose busca equals
                ' tud's text, sorted by ponto. Single quotes are doubled so an apostrophe in
                ' either field stays inside the SQL string literal. An empty TextBox1 matches
                ' every name.
                tex = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                ' The loop below reads oDataTable right after this call, so the code here depends
                ' on CarregarDataSet filling it with this query's rows.
                CarregarDataSet(tex)
                unun = ""
                ' ir counts the rows handled so far, starting at 1.
                Dim ir As Integer = 1
                ' oDataRow is declared outside this handler. Each pass assigns the next row of
                ' oDataTable to it.
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot System.DBNull.Value Then
                        ' ir only has to differ from 1 after the first row. The first row starts
                        ' the list and later rows are appended after ", ".
                        If ir = 1 Then
                            ' Example: rows with ponto "A", "B" and "C" give "A, B, C".
                            unun = oDataRow.Item("ponto")
                        End If
                        If ir <> 1 Then
                            unun = unun + ", " + oDataRow.Item("ponto")
                        End If
                        ir = ir + 1
                    End If
                Next
                ' The joined list goes through unir's Text, so the drawing and the length estimate
                ' read the same value.
                unir.Text = unun
                ' With no rows, unun stays empty and nothing is drawn. pri(43) is already set, so
                ' the section is not queried again on a later call.
                If unun <> "" Then
                    ' Example: entering at row 40, row 40 is left blank, the text starts 8 units
                    ' below row 41, and the counter is 42 before the length estimate.
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' R3 starts 8 units below the counted row and spans the margin width, so the
                    ' list wraps at the margins.
                    Dim R3 As New RectangleF(e.MarginBounds.Left, yPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' Draws the Text on the page
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, lft, tamanhodesc, ag, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, lft, Brushes.Black, R3, ag)
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))

                    ' Same 90-characters-per-row estimate as the pain list. Under 90 characters it
                    ' reserves 5 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Example: 180 characters add Int(2) = 2 rows, taking a block whose
                        ' estimate starts at row 42 to row 44. 60 characters take the Else and add
                        ' 5.
                        lineCount4 = lineCount4 + Int(Len(unir.Text) / 90)

                    Else
                        lineCount4 += 5
                    End If

                End If
                ' Cleared whether or not a list was drawn, so the next use of unir starts empty.
                unir.Text = ""
            End If
        End If
        'quiropraxia
        If lineCount4 <= 66 And segue = "sim" And pri(44) = "foi" Then
            ' Chiropractic section: vertebrae joined with ", ", skipping empty entries after the
            ' first.
            unun = ""
            ' Set before the pri test, so the chiropractic section counts as reached whenever the
            ' limit, segue and the diagnosis flag allow it.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' The first item is taken as it stands, even when blank. Later items are appended
                ' only when their first column has text. Example: "C1", "", "T4" gives "C1, T4".
                If Listquiro.Items.Count - 1 >= 0 Then
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For i As Integer = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(i).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items(i).SubItems(0).Text
                        End If

                    Next

                    ' Example: entering at row 50, row 50 is left blank, the line goes on row 51,
                    ' and the counter ends at 52.
                    lineCount4 += 1
                    yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                    lineCount4 += 1
                    ' Drawn at a point, so the list stays on one line and is not wrapped.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                    linha = linha + 20
                End If

            End If
            ' Cleared so the shared scratch string does not carry the vertebra list into later
            ' code.
            unun = ""
        End If

        ' Example: a start at row 55 passes this test, and the consent block's 17 rows end it at
        ' row 72.
        If lineCount4 <= 55 And segue = "sim" Then

            ' acabou(46) is set before cou is computed. The loop below checks only sections 7 to
            ' 45, so this flag does not affect the test.
            acabou(46) = "sim"
            ' cou follows the same rule as segue over the wider range 7 to 45, stopping at the
            ' first unset flag.
            Dim cou As String = "sim"
            ' The consent block waits for every section from 7 to 45, which includes the
            ' diagnosis, ear points and chiropractic. It also needs lineCount4 at 55 or less,
            ' because it advances 17 rows.
            For yu As Integer = 7 To 45
                If acabou(yu) <> "sim" Then
                    cou = "nao"
                    Exit For
                End If
            Next
            ' With AndAlso, the consent text is drawn once per print job, on the first call where
            ' every earlier section has been reached and the counter allows it.
            If cou = "sim" AndAlso pri(46) <> "foi" Then
                ' pula is set to "nao" only when the consent block is drawn.
                pula = "nao"
                pri(46) = "foi"
                ' Example: entering at row 40, the three consent lines go on rows 42 to 44, the
                ' place-and-date line on row 49, the signature rule on row 55 and its caption on
                ' row 56. lineCount4 ends at 57.
                lineCount4 += 2
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                ' The consent text is split into three fixed lines by hand. The extra spaces pad
                ' the middle line out to a similar width.
                e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                ' The three consent rows are drawn one after another, with no blank row between
                ' them.
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1
                e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                ' Leaves four rows for the patient to write in before the place-and-date line.
                lineCount4 += 4
                ' After the four-row gap, yPos is recomputed for the place-and-date line.
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                ' Place and date are printed as underscore blanks, to be filled in by hand.
                e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", lft, Brushes.Black, leftMargin4, yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                ' Six rows of space for the signature above its line.
                lineCount4 += 6
                ' yPos for the signature rule. The counter chooses the row, and the centring below
                ' chooses the x.
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                ' tamanhoString and x are declared outside this handler and are overwritten here
                ' before each use. Measuring with the page width as the wrap width gives the
                ' single-line size of this short string.
                tamanhoString = e.Graphics.MeasureString("_______________________", lft, e.PageBounds.Width)
                ' Centers on the full page width, not the margins. Example: a page width of 850
                ' and a measured width of 150 give x = 350.
                x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)

                ' The rule is drawn at the centred x, on the row reached after the six-row gap.
                e.Graphics.DrawString("_______________________", lft, Brushes.Black, CSng(x), yPos, New StringFormat)
                lineCount4 += 1

                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                ' The caption is measured and centred on its own, so its x differs from the rule's
                ' when the two strings measure differently.
                tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", lft, e.PageBounds.Width)
                x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)

                e.Graphics.DrawString("Assinatura do cliente", lft, Brushes.Black, CSng(x), yPos, New StringFormat)
                yPos = topMargin4 + (lineCount4 * lft.GetHeight(e.Graphics))
                lineCount4 += 1

            End If

        End If

        '------------------------------------------------------------------------------------
        PaginaAtual = 8
        ' Footer rule 10 units above the bottom margin. The footer text is drawn at the margin
        ' itself, below the rule.
        e.Graphics.DrawLine(p8, leftMargin4, bottomMargin4 - 10.0F, rightMargin4, bottomMargin4 - 10.0F)

        ' Converting the short-date text back to Date drops the time of day, so only the date is
        ' printed.
        Dim DataDaImpressao As Date = FormatDateTime(Now, vbShortDate)
        ' rodinha is a form-level string printed at the left of the footer, followed by the print
        ' date. The footer text and the page number share the y of bottomMargin4.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & DataDaImpressao, lfr, Brushes.Black, leftMargin4, bottomMargin4, New StringFormat)

        ' The page number is fixed at 8. PaginaAtual is set to 8 and then advanced to 9.
        e.Graphics.DrawString("Página : 8", lfr, Brushes.Black, rightMargin4 - 50.0F, bottomMargin4, New StringFormat)

        ' PaginaAtual ends at 9 after this handler, whatever its value before the call.
        PaginaAtual += 1
        ' Each pen, font and StringFormat created at the top is disposed here, after the last
        ' draw, whichever sections printed.
        p8.Dispose()
        lft.Dispose()
        linhaunder.Dispose()
        tit.Dispose()
        titsu.Dispose()
        tit2.Dispose()
        lfr.Dispose()
        dck.Dispose()
        ag.Dispose()
        f9.Dispose()
        f23.Dispose()


    End Sub

End Class
End Namespace
