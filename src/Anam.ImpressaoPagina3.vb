Partial Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws page 3 of the intake form. The y position is never measured from the text drawn. It is
    ''' rebuilt from a line counter, linesFilled, times the height of h1. The counter starts at 0 on
    ''' every call, so each section's place depends on how many lines the sections before it used.
    ''' Each numbered section n follows one protocol. If the counter is still under that section's
    ''' limit, acabou(n) becomes "sim", meaning the section was reached. If there is something to
    ''' print and pri(n) is not "foi", the section draws, sets pri(n) to "foi" and sets parouno to
    ''' n. pri and acabou are not declared here, so their values outlive this call, and a section
    ''' already marked "foi" is not drawn again on a later call. The footer at the end is drawn on
    ''' every call.
    ''' </summary>
    Private Sub pdd3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' d is a centred StringFormat created and disposed within this call. Every DrawString on
        ' this page passes either a fresh New StringFormat() or spa, so rows begin at their x
        ' position instead of being centred on it. The two signature lines near the end get their
        ' centring from an x worked out by measuring the text, not from this format.
        Dim d As New StringFormat
        d.Alignment = StringAlignment.Center
        ' tPen is a solid black pen one unit wide. The footer rule at the bottom of the page is
        ' the only line drawn with it. It is disposed together with the fonts and formats once the
        ' footer has been drawn.
        Dim tPen As New Drawing.Pen(Drawing.Color.Black, 1)
        ' v is the offset added to every computed y. It stays 0 in this method, so rows are
        ' counted from the origin of the page graphics and are not shifted by MarginBounds.Top.
        Dim v = 0.0F
        ' h1 is the body font. Every line height in this method comes from h1.GetHeight, including
        ' the rows that carry an h2 heading, so row spacing is uniform even where the heading font
        ' is larger.
        Dim h1 As Font = New Font("Arial", 9, System.Drawing.FontStyle.Bold)
        ' h2 is the heading font for the examination sections (bold and underlined, one point
        ' larger than h1). It shares the h1 row height.
        Dim h2 As Font = New Font("Arial", 10, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Dim bld15r As System.Drawing.Font = New Font("Arial", 15, System.Drawing.FontStyle.Bold)
        Dim bld15rsub As System.Drawing.Font = New Font("Arial", 15, System.Drawing.FontStyle.Underline)
        Dim bld12r As System.Drawing.Font = New Font("Arial", 12, System.Drawing.FontStyle.Bold)
        ' smallfont is Arial 8 regular. Both footer strings, the text ending in the print date and
        ' the page label, are drawn with it, so the footer prints smaller than the 9-point h1 body
        ' rows.
        Dim smallfont As System.Drawing.Font = New Font("Arial", 8)

        ' myFont is Arial 9 regular. Its height is read only for pageLines and for the first value
        ' of filled. Every row placed after that is spaced by h1's height, so changing myFont does
        ' not move any printed row on this page.
        Dim myFont As System.Drawing.Font = New Font("Arial", 9)
        Dim texto As String = RichTextBox1.Text
        Dim spa As New System.Drawing.StringFormat
        ' With word trimming, text that overruns its layout rectangle is cut at a word boundary,
        ' not mid-word. It applies to every block drawn into a rectangle with spa.
        spa.Trimming = StringTrimming.Word
        Dim pageLines As Single = 0.0
        ' filled is the y coordinate of the row about to be drawn. It is rebuilt from linesFilled
        ' each time instead of being accumulated, so a change to the counter anywhere moves every
        ' row drawn after it by the same number of rows.
        Dim filled As Single = 0.0
        ' linesFilled counts h1-height rows down from the top of the page graphics. Every fit
        ' check below compares it with a number of rows, such as 66 or paradiminuir, never with a
        ' y coordinate. A limit change of one therefore moves the cut-off by exactly one printed
        ' row.
        Dim linesFilled As Integer = 0

        ' leftMargin is the x of most rows. The exceptions are second answers set beside another
        ' on the same row (x 360, leftMargin + 360 or 300), the pictures placed right of the face,
        ' tongue and MTC eye headings, the centred signature lines, and the page label in the
        ' footer.
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim posX As Integer
        Dim y As Integer
        ' rightMargin and bottomMargin are read only by the footer. The rule runs from leftMargin
        ' to rightMargin, and both footer strings use bottomMargin as their y, which puts them on
        ' the bottom margin line itself.
        Dim rightMargin As Single = e.MarginBounds.Right
        Dim bottomMargin As Single = e.MarginBounds.Bottom
        Dim topMargin As String = e.MarginBounds.Location.X.ToString

        Dim rightMargine As Single = e.MarginBounds.X
        Dim nomede = 0.0F

        ' linha starts at 700 and is advanced in many places below, but no y position in this
        ' method is read from it. Placement comes only from linesFilled and filled.
        linha = 700

        Dim taint As Integer
        Dim tem As String
        Dim it As Integer
        Dim sm As String
        Dim t As Integer
        Dim par As Integer
        Dim i As Integer
        Dim data As Date
        Dim pageSizeMenor As SizeF

        Dim rectu As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        ' pageSize is the layout size passed to every MeasureString call on this page: the margin
        ' width, and the margin height less 500 units. Example: a 650 by 900 margin box gives a
        ' 650 by 400 measuring area. The rectangles built into pageSizee for drawing use the full
        ' margin height instead.
        Dim pageSize As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim pageH As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim pageW As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        ' pageSizee is replaced with a rectangle at the current y before each wrapped draw, so
        ' these starting values are never used for placement.
        Dim pageSizee As New RectangleF(posX, y, pageW, pageH)
        Dim strFormat As StringFormat = New StringFormat(StringFormatFlags.LineLimit)
        ' charsFitted and linesFilled2 are passed by reference to each MeasureString call, which
        ' writes into them how many characters and lines of that text fit in pageSize. Each call
        ' overwrites what the previous one left, so a value read after a later call describes only
        ' the later text.
        Dim charsFitted As Integer
        Dim linesFilled2 As Integer

        ' Example: a margin box 900 units high with a myFont height of 15 gives 900 / 15 − 9 = 51.
        ' The result depends on e.Graphics, because GetHeight returns the font height for that
        ' output device.
        pageLines = (e.MarginBounds.Height / myFont.GetHeight(e.Graphics)) - 9

        ' linha begins this call at 702. Later steps add 20 to it after most single-answer rows
        ' and the pulse headings, and 1 in the eye findings block, independently of linesFilled.
        linha = linha + 2
        ' With linesFilled still 0, filled is 0 here no matter how tall myFont is. The pain
        ' section sets filled again from h1 before drawing anything.
        filled = linesFilled * myFont.GetHeight(e.Graphics)
        ' linesFilled is still 0 here on every call, so the pain section always counts as reached.
        If linesFilled <= 60 Then
            ' acabou(7) is set before the content test, so an empty pain list with an empty
            ' RichTextBox4 still counts section 7 as reached. That matters for the check at the
            ' end of the method, which holds back the closing blocks until every section from 7 to
            ' 41 has been reached.
            acabou(7) = "sim"
            ' This Or evaluates both sides. With an empty list but text in RichTextBox4, the block
            ' is still entered: the "Dores do cliente: " label is drawn with nothing after it, and
            ' the follow-up question and answer are drawn below it.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then

                ' Once pri(7) is "foi", later calls skip both the pain list and the follow-up
                ' question, because both sit inside this one test. acabou(7) is still refreshed
                ' above on those calls.
                If pri(7) <> "foi" Then
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir.Text and unun are shared scratch buffers for building joined lists.
                    ' They are emptied before the list is built, and unir.Text again after the
                    ' section, so no text carries into the next block that uses them.
                    unir.Text = ""
                    unun = ""

                    ' Joins the pain list into one comma-separated string. The first item starts
                    ' it and later items are appended after ", ". Example: items "lombar" and
                    ' "joelho" give "lombar, joelho".
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        ' The first item is taken only when its text is not empty. When it is
                        ' empty, unun stays "" and the loop still puts ", " before the second
                        ' item. Example: items "" and "joelho" give ", joelho". Items "lombar" and
                        ' "" give "lombar, ".
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' With a single item the bounds are 1 To 0 and the body does not run, so unun
                    ' holds just that item. Items are read only from SubItems(0), the first column
                    ' of each row.
                    For it = 1 To dorpaciente.Items.Count - 1
                        unun = unun + ", " + dorpaciente.Items(it).SubItems(0).Text
                    Next

                    ' unir is a shared control used as a text buffer. Its Text is what is drawn
                    ' below, and its length, not the measured wrap, decides how many rows the
                    ' block claims on the counter.
                    unir.Text = unun

                    ' First row of the section. filled takes the y of the current line, and the
                    ' counter moves on one.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' For the pain block, which comes first on the page, the label row is row 0:
                    ' filled was 0, so the text block starts at y = 6 and the counter becomes 1.
                    linesFilled += 1
                    ' The rectangle spans the full margin width and height, so DrawString wraps
                    ' the text at the margin. The extra 6 units set the block slightly below its
                    ' computed row.
                    pageSizee = New RectangleF(e.MarginBounds.Left, filled + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                    ' The label and the list are drawn as one wrapped string, so the label's
                    ' characters share the first printed line. The row estimate below counts only
                    ' unir.Text, not the label in front of it.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, h1, Brushes.Black, pageSizee, spa)
                    ' filled now points at the row after the label's first line. The extra rows
                    ' added next are counted from there, before the follow-up question is placed.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' The wrapped height is estimated at 90 characters per printed line, not
                    ' measured, plus one line for the label and the 6-unit drop. Example: a
                    ' 250-character list adds Int(2.78) + 1 = 3 lines. A list of 89 characters or
                    ' fewer adds a flat 6 lines.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' The estimate has a step at 90 characters. A list of exactly 90
                        ' characters gives Int(1) = 1 and adds 2 rows, while an 89-character list
                        ' takes the Else branch and adds 6 rows.
                        linesFilled += Int(Len(unir.Text) / 90) + 1
                    Else
                        linesFilled += 6
                    End If

                    ' The follow-up is nested inside the pain block, so the text in RichTextBox4
                    ' prints only on the call that prints the pain list, and it is placed below
                    ' the rows that list claimed.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' Worked path: a 250-character list entered at counter 0 leaves the
                        ' counter at 1 + 3 = 4. The question block then starts at y = 4 × h1
                        ' height + 20, and the counter becomes 5 before the answer-length estimate
                        ' is added.
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1

                        ' The follow-up question is set 20 units below its computed row. It is
                        ' drawn as one wrapped block with the answer appended to the question
                        ' text.
                        pageSizee = New RectangleF(e.MarginBounds.Left, filled + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, h1, Brushes.Black, pageSizee, spa)

                        ' Same 90-characters-per-line estimate, based on the answer alone without
                        ' the question text in front. Example: a 180-character answer adds 2
                        ' lines. A shorter one adds a flat 4.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' A 100-character answer adds Int(1.11) = 1 row. An 89-character
                            ' answer takes the Else branch and adds 4, and a 270-character answer
                            ' adds 3.
                            linesFilled += Int(Len(RichTextBox4.Text) / 90)
                        Else
                            linesFilled += 4
                        End If

                    End If

                End If
            End If
            ' Runs whether or not the pain block drew, so unir never keeps the pain list into
            ' later sections.
            unir.Text = ""
        End If

        ' Head section. The limit is fixed at 68 (strictly below), with no adjustment for how many
        ' findings are ticked.
        If linesFilled < 68 Then
            ' acabou(8) is refreshed on every call that reaches this check, even after the head
            ' block has drawn. In this method acabou entries are only ever set to "sim" and never
            ' cleared.
            acabou(8) = "sim"

            ' In Visual Basic, And binds tighter than Or. The pri(8) test here therefore joins
            ' only the last checkbox term, and any of the other ticked boxes passes the outer test
            ' whatever pri(8) holds. The inner If on pri(8) is what keeps the head block from
            ' being drawn a second time. The same grouping applies to every section below that
            ' chains Or terms and ends with "And pri(n) <> "foi"" without parentheses. Those
            ' sections all rely on their inner pri test in the same way.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then
                If pri(8) <> "foi" Then
                    ' Common draw pattern used by every list section. Before a row is drawn,
                    ' filled holds the y of the current line and the counter moves one ahead.
                    ' After the row, filled is recomputed from the advanced counter. Example: with
                    ' an h1 height of 14 and a counter of 10, the row goes at y = 140 and the
                    ' counter becomes 11. Each section therefore takes its heading row plus one
                    ' row per ticked finding.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked layout: entering at counter 10 with two findings ticked, the heading
                    ' goes on row 10, the findings on rows 11 and 12, and the counter ends at 14,
                    ' so row 13 is left blank. Every section built on this heading-then-findings
                    ' pattern ends with one such blank row before the next block.
                    e.Graphics.DrawString("Cabeça:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Only ticked boxes draw and advance the counter, so an unticked finding
                    ' leaves no gap in the printed list. With all four head findings ticked the
                    ' block moves the counter 6 rows.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    ' parouno records the number of the last section that drew. It is set only on
                    ' the draw path.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If

        ' The hair check uses the counter left by the pain and head blocks. Its outer test carries
        ' no pri term, so the inner test on pri(9) alone keeps it from drawing twice.
        If linesFilled <= 65 Then
            acabou(9) = "sim"
            ' With all seven boxes ticked the hair block moves the counter 9 rows: the heading,
            ' seven findings and the trailing blank row. Entering at 65, the highest counter this
            ' check allows, it ends at 74.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                If pri(9) <> "foi" Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' The heading row comes from the counter as the hair block found it. With no
                    ' head or pain block drawn on this call, that can be row 0.
                    e.Graphics.DrawString("Cabelos:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If

        ' Eye findings section. Fixed limit of 63 (inclusive). With all 9 findings ticked the
        ' block takes 10 rows, heading included.
        If linesFilled <= 63 Then
            ' acabou(10) is set whether or not any eye finding is ticked, once the counter is at
            ' 63 or less.
            acabou(10) = "sim"
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then
                ' parouno is set before the inner pri test, so it becomes "10" whenever a finding
                ' here is ticked and pri(10) has not yet been set.
                parouno = "10"
                If pri(10) <> "foi" Then
                    pri(10) = "foi"
                    linha += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' This "Olhos:" list is separate from the later MTC eye section, which has its
                    ' own picture, its own computed limit and its own flag, pri(37).
                    e.Graphics.DrawString("Olhos:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        ' With all nine findings ticked the counter ends 11 rows past its entry
                        ' value: heading, nine findings and the trailing blank row. Entering at 63
                        ' leaves it at 74.
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Unlike its neighbours, this fit check includes the pri(11) test. acabou(11) is therefore
        ' refreshed only while the ear section is still pending, and keeps its earlier value once
        ' the section has drawn.
        If linesFilled <= 66 AndAlso pri(11) <> "foi" Then
            acabou(11) = "sim"
            ' There is no inner pri test in this section. The AndAlso on pri(11) in the enclosing
            ' If is what stops a second draw.
            If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then
                parouno = "11"
                pri(11) = "foi"
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                ' With all three ear findings ticked the block moves the counter 5 rows: heading,
                ' three findings and the trailing blank row. Entering at 66 leaves it at 71.
                e.Graphics.DrawString("Orelhas:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                If CheckBox156.Checked = True Then
                    e.Graphics.DrawString("Hélice flácida e negra", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox157.Checked = True Then
                    e.Graphics.DrawString("Secreção purulenta do ouvido interno ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox174.Checked = True Then
                    e.Graphics.DrawString("Hélice rosada ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
            End If
        End If

        ' Nose section. Fixed limit of 66 (inclusive).
        If linesFilled <= 66 Then
            acabou(12) = "sim"
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' With all five nose findings ticked the block moves the counter 7 rows.
                    ' Entering at 66, the highest counter allowed, it ends at 73.
                    e.Graphics.DrawString("Nariz:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' The findings print in the order 177, 248, 176, 250, 175, which differs from
                    ' the order in the test above. The printed order is the one that matters for
                    ' layout.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Trismus/bruxism answer. Fixed limit of 66, and shown only when the answer box has text.
        If linesFilled <= 66 Then
            acabou(13) = "sim"
            ' This And has only two terms and both must hold: text in trism and pri(13) not yet
            ' "foi". The inner test repeats the pri check, so the block draws once.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' The answer row is preceded by one counter step and followed by another, so
                    ' this section advances the counter by 2 for a single printed line.
                    linesFilled += 1
                    ' Worked: entering at counter 30, the answer is drawn on row 30 and the
                    ' counter ends at 32, leaving row 31 blank before the next block.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If

        ' Lips section. Fixed limit of 65 (inclusive). Seven possible findings plus the heading.
        If linesFilled <= 65 Then
            acabou(14) = "sim"
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then
                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' With all seven lip findings ticked the block moves the counter 9 rows.
                    ' Entering at 65, the highest counter allowed, it ends at 74.
                    e.Graphics.DrawString("Lábios:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Teeth and gums section. At 62 (inclusive), this is the lowest fixed limit here, because
        ' up to 10 findings plus the heading can follow.
        If linesFilled <= 62 Then
            acabou(15) = "sim"
            ' Here the Or group is in parentheses and joined with AndAlso, so the pri(15) test
            ' covers the whole group and no inner test is needed.
            If (CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True) AndAlso pri(15) <> "foi" Then
                parouno = "15"
                pri(15) = "foi"
                ' Worked: entering at 62 with all ten findings ticked, the heading is on row 62,
                ' the findings fill rows 63 to 72, row 73 stays blank and the counter ends at 74.
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                e.Graphics.DrawString("Dentes e gengivas:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                If CheckBox191.Checked = True Then
                    e.Graphics.DrawString("Dentes secos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox190.Checked = True Then
                    e.Graphics.DrawString("Dente seco como osso morto ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox189.Checked = True Then
                    e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox188.Checked = True Then
                    e.Graphics.DrawString("Mastigar durante o sono ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox246.Checked = True Then
                    e.Graphics.DrawString("Gengivite", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox187.Checked = True Then
                    e.Graphics.DrawString("Gengiva pálida ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox186.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox185.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox112.Checked = True Then
                    e.Graphics.DrawString("Dor das gengivas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
                If CheckBox247.Checked = True Then
                    e.Graphics.DrawString("Gengiva com hemorragia", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
            End If
        End If
        ' Throat answer. Fixed limit of 66. Like trismus, it takes one printed row and advances
        ' the counter by 2.
        If linesFilled <= 66 Then
            acabou(16) = "sim"
            ' ComboBox7 is read through its Text, so whatever the box shows counts, whether typed
            ' or picked. An empty Text skips the throat row and leaves the counter where it was.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' The row prints "Garganta " followed directly by the box text. Entering at
                    ' 40, it is drawn on row 40 and the counter ends at 42.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If
        ' Fit check for the sweating block. The limit starts at 55 and rises by one for every box
        ' left unchecked, so it ends up as 55 plus the number of unchecked boxes among the 14
        ' listed, a range of 55 to 69. The more findings are ticked, the earlier on the page the
        ' block must start, because each ticked finding costs one printed line. Example: with 3 of
        ' the 14 ticked, 11 are unchecked, the limit is 66, and the block is drawn only while
        ' linesFilled is below 66.
        paradiminuir = 55
        ' The fourteen boxes counted here are the same fourteen that the draw test below ORs
        ' together. A box that raises the limit when clear is therefore one that adds a printed
        ' row when ticked.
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
        ' The limit drops by one for each ticked box while the block grows by one for each. For k
        ' boxes ticked, entry needs the counter at or below 68 − k, and the block adds k + 3 rows
        ' (blank, heading, findings, trailing blank). So the counter after the sweating block is
        ' at most 71 whatever is ticked.
        If linesFilled < paradiminuir Then
            acabou(17) = "sim"
            ' The sweating block draws only when at least one of the 14 boxes is ticked. A block
            ' that fits with nothing ticked still marks acabou(17).
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"
                    ' Adds one blank row before the sweating heading, on top of the usual heading
                    ' step.
                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 20, row 20 is the blank row, the heading is on row 21
                    ' and the first ticked finding on row 22.
                    e.Graphics.DrawString("Transpiração:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Sleep section. Each of the three answers is drawn only if it has text. Whichever one is
        ' drawn sets pri(18), so any single answer marks the whole section done.
        If linesFilled <= 66 Then
            acabou(18) = "sim"
            ' Here the Or group is in parentheses with AndAlso, so pri(18) covers all three
            ' answers together. Each answer below is then drawn only if its own box has text.
            If (TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "") AndAlso pri(18) <> "foi" Then

                ' Worked path with all three answers and the counter at 20 on entry: the bedtime
                ' answer on row 20, "Dorme rapidamente?" on row 22, "Como é teu sono?" on row 24,
                ' and the counter ends at 25.
                If TextBox6.Text <> "" Then
                    parouno = "18"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    pri(18) = "foi"
                    ' The bedtime answer uses two counter steps, one before and one after the row.
                    e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    ' This second step leaves the row under the bedtime answer empty before the
                    ' next answer.
                    linesFilled += 1
                End If

                ' This answer goes on the row the counter points to after the bedtime answer, or
                ' on the entry row when there is no bedtime answer. It moves the counter only one
                ' row.
                If dormerapid.Text <> "" Then
                    parouno = "18"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    pri(18) = "foi"
                    ' The "dorme rapidamente" answer uses a single counter step.
                    e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                End If

                ' Because y is recomputed after the counter moves, this answer skips one row.
                ' Entering this If with the counter at 23, it is drawn on row 24 and the counter
                ' ends at 25.
                If comodorm.Text <> "" Then
                    parouno = "18"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    pri(18) = "foi"
                    ' y is recomputed after the counter moves, so this answer is drawn one row
                    ' below where the counter stood on entry.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If
        ' Dreams section. Fixed limit of 65 (inclusive).
        If linesFilled <= 65 Then
            acabou(19) = "sim"
            If (sonh.Text <> "" Or comosaosonhos.Text <> "") AndAlso pri(19) <> "foi" Then

                ' Worked: with both dream answers and the counter at 30, "Sonha?" goes on row 31,
                ' "Como são seus sonhos?" on row 32, and the counter ends at 33. With only the
                ' second answer, it goes on row 30 and the counter ends at 31.
                If sonh.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"
                    ' Blank row before the first dream answer.
                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Sonha? " & sonh.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If

                If comosaosonhos.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' The second dream answer is drawn at the current counter and then advances it
                    ' by one.
                    e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If
        ' Appetite section. Fixed limit of 67 (inclusive), the highest fixed limit among these
        ' short answer sections.
        If linesFilled <= 67 Then
            acabou(20) = "sim"
            If (ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "") AndAlso pri(20) <> "foi" Then

                ' Worked path with all three appetite answers and the counter at 30: row 30 is
                ' blank, "Tem um bom apetite?" and "Come muito?" share row 31, row 32 is blank,
                ' the summary is on row 33, and the counter ends at 34.
                If ComboBox14.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    ' One blank row, then the appetite answer. The counter moves three steps in
                    ' all for this row.
                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If

                ' When ComboBox14 is empty, this answer is drawn on the entry row, with no blank
                ' row above it, and the counter moves one.
                If ComboBox15.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    ' "Come muito?" shares the row of the appetite answer, or takes a row of
                    ' its own when that answer is empty. It is placed at an absolute x of 360,
                    ' not offset by leftMargin.
                    If ComboBox14.Text = "" Then
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    e.Graphics.DrawString("Come muito? " & ComboBox15.Text, h1, Brushes.Black, 360, filled, New StringFormat())
                    linha += 20
                End If
                ' The summary takes the row the counter points to after the earlier answers. With
                ' only this answer filled it lands on the entry row.
                If ComboBox16.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' The summary on appetite and digestion takes the next row.
                    e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If
        ' Thirst section. Same layout as appetite: first answer after a blank row, second beside
        ' it, summary below.
        If linesFilled <= 66 Then
            acabou(21) = "sim"

            If (ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "") AndAlso pri(21) <> "foi" Then

                ' The thirst rows keep the appetite shape: from counter 40 with all three answers,
                ' row 40 is blank, the first two share row 41, the summary is on row 43, and the
                ' counter ends at 44.
                If ComboBox17.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If

                If ComboBox18.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    ' "Bebe muito líquido?" shares the row of the thirst answer, at an absolute x
                    ' of 360, or takes a row of its own when that answer is empty.
                    If ComboBox17.Text = "" Then
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, h1, Brushes.Black, 360, filled, New StringFormat())
                    linha += 20
                End If
                ' The thirst summary follows the counter left by the first two answers, so its row
                ' depends on which of them had text.
                If ComboBox20.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If
        ' Hearing section. Fixed limit of 66 (inclusive).
        If linesFilled <= 66 Then
            acabou(22) = "sim"
            If (ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "") AndAlso pri(22) <> "foi" Then

                ' Worked with all three hearing answers from counter 50: row 50 is blank, "Ouve
                ' bem?" is on row 51 with "Sente algo nos ouvidos?" beside it at leftMargin + 360,
                ' the third answer is on row 53, and the counter ends at 54.
                If ComboBox22.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
                If senteouvidu.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    ' "Sente algo nos ouvidos?" shares the hearing row. Its x is leftMargin + 360,
                    ' offset from the margin, unlike the absolute 360 used for the appetite,
                    ' thirst and sight answers.
                    If ComboBox22.Text = "" Then
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, h1, Brushes.Black, leftMargin + 360, filled, New StringFormat())
                    linha += 20
                End If
                ' "O que sente nos ouvidos?" takes the row the counter points to, so with only
                ' this answer filled it goes on the entry row and the counter moves one.
                If quesenteouvidos.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If

        ' Sight section. Fixed limit of 66 (inclusive).
        If linesFilled <= 66 Then
            acabou(23) = "sim"
            If (ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "") AndAlso pri(23) <> "foi" Then
                ' Sight follows the same shape as hearing. With only ComboBox25 filled, the
                ' counter moves three rows for one printed line.
                If ComboBox25.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
                If algoolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    ' "Sente algo nos olhos?" shares the sight row at an absolute x of 360, or
                    ' takes a row of its own when that answer is empty.
                    If ComboBox25.Text = "" Then
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, h1, Brushes.Black, 360, filled, New StringFormat())
                    linha += 20
                End If
                ' The third sight answer sits on its own row at leftMargin, below the two that
                ' share a row, and the block ends one row after it.
                If sentenosolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If
        ' Speech section. The limit starts at 42 and rises by one per unchecked box among the 10
        ' listed, a range of 42 to 52. Example: with 4 ticked, 6 are unchecked and the limit is
        ' 48.
        paradiminuir = 42
        ' The ten boxes counted here are the same ten the speech draw test lists.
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
        ' For k of the ten boxes ticked, entry needs the counter at or below 51 − k, and the block
        ' adds k + 2 rows. So the counter after the speech block is at most 53 whatever is ticked.
        If linesFilled < paradiminuir Then
            acabou(24) = "sim"
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True And pri(24) <> "foi" Then
                If pri(24) <> "foi" Then
                    parouno = "24"
                    pri(24) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 47 with four findings, the heading is on row 47, the
                    ' findings on rows 48 to 51, and the counter ends at 53.
                    e.Graphics.DrawString("Fala:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Breathing section. The limit starts at 55 and rises by one per unchecked box among the
        ' 17 listed, a range of 55 to 72. Example: with 2 ticked, 15 are unchecked and the limit
        ' is 70.
        paradiminuir = 55
        ' These are the same seventeen boxes the breathing draw test lists, though not in the same
        ' order.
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
        ' For k boxes ticked, entry needs the counter at or below 71 − k. The block adds k + 2
        ' rows, plus one more when CheckBox206 is ticked, so it ends at 73 at most, or 74 with
        ' CheckBox206.
        If linesFilled < paradiminuir Then
            acabou(25) = "sim"
            ' The rows print in the order of the Ifs below, where CheckBox206 comes right after
            ' CheckBox205, not last as in this test.
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True And pri(25) <> "foi" Then
                If pri(25) <> "foi" Then
                    parouno = "25"
                    pri(25) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 50 with CheckBox96 and CheckBox206 ticked, the heading
                    ' is on row 50, "Respiração fraca" on row 51, the two halves of the long
                    ' asthma text on rows 52 and 53, and the counter ends at 55.
                    e.Graphics.DrawString("Respiração:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    ' DrawString at a point does not wrap, so this long asthma description is
                    ' split into two draws by hand. It uses two rows, one more than the single box
                    ' that triggers it.
                    If CheckBox206.Checked = True Then
                        ' With CheckBox206 ticked, this first half goes on the current row and the
                        ' second half on the row after, each followed by its own counter step.
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Stools section. The limit starts at 42 and rises by one per unchecked box among the 11
        ' listed, a range of 42 to 53.
        paradiminuir = 42
        ' The eleven boxes counted here are the same eleven the stools draw test lists.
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

        ' For k boxes ticked, entry needs the counter at or below 52 − k, and the block adds k + 2
        ' rows. So the stools block leaves the counter at 54 at most.
        If linesFilled < paradiminuir Then
            acabou(26) = "sim"
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True And pri(26) <> "foi" Then
                If pri(26) <> "foi" Then
                    parouno = "26"
                    pri(26) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 40 with three findings, the heading is on row 40, the
                    ' findings on rows 41 to 43, and the counter ends at 45.
                    e.Graphics.DrawString("Fezes:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Urine section. The limit starts at 42 and rises by one per unchecked box among the 10
        ' listed, a range of 42 to 52.
        paradiminuir = 42
        ' The ten boxes counted here are the same ten the urine draw test lists.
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

        ' For k boxes ticked, entry needs the counter at or below 51 − k, and the block adds k + 2
        ' rows. So the urine block leaves the counter at 53 at most.
        If linesFilled < paradiminuir Then
            acabou(27) = "sim"
            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True And pri(27) <> "foi" Then
                If pri(27) <> "foi" Then
                    parouno = "27"
                    pri(27) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 45 with one finding ticked, the heading is on row 45,
                    ' the finding on row 46, and the counter ends at 48.
                    e.Graphics.DrawString("Urina:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Menstruation section. The limit starts at 56 and rises by one per unchecked box among
        ' the 15 listed, a range of 56 to 71. Example: with 2 ticked, 13 are unchecked and the
        ' limit is 69.
        paradiminuir = 56
        ' The fifteen boxes counted here are the same fifteen the menstruation draw test lists.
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
        ' For k boxes ticked, entry needs the counter at or below 70 − k, and the block adds k + 2
        ' rows. So the counter after this block is at most 72.
        If linesFilled < paradiminuir Then
            acabou(28) = "sim"
            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True And pri(28) <> "foi" Then
                If pri(28) <> "foi" Then
                    parouno = "28"
                    pri(28) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 60 with two findings ticked (limit 69), the heading is
                    ' on row 60, the findings on rows 61 and 62, and the counter ends at 64.
                    e.Graphics.DrawString("Menstruação:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Leucorrhoea section. The limit starts at 67 and rises by one per unchecked box among the
        ' 5 listed, a range of 67 to 72. With every box ticked the limit is 67.
        paradiminuir = 67
        ' The five boxes counted here are the same five the leucorrhoea draw test lists.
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
        ' For k boxes ticked, entry needs the counter at or below 71 − k, and the block adds k + 2
        ' rows, so it ends at 73 at most. With nothing ticked the limit is 72, so acabou(29) is
        ' set for any counter up to 71.
        If linesFilled < paradiminuir Then
            acabou(29) = "sim"
            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True And pri(29) <> "foi" Then
                If pri(29) <> "foi" Then
                    parouno = "29"
                    pri(29) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 66 with all five ticked, the heading is on row 66, the
                    ' findings on rows 67 to 71, and the counter ends at 73.
                    e.Graphics.DrawString("Leucorréia:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Hiccup, belching and vomiting section. The limit starts at 63 and rises by one per
        ' unchecked box among the 9 listed, a range of 63 to 72.
        paradiminuir = 63
        ' The nine boxes counted here are the same nine the draw test lists.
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

        ' For k boxes ticked, entry needs the counter at or below 71 − k, and the block adds k + 2
        ' rows. So the counter after the hiccup, belching and vomiting block is at most 73.
        If linesFilled < paradiminuir Then
            acabou(30) = "sim"
            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True And pri(30) <> "foi" Then
                If pri(30) <> "foi" Then
                    parouno = "30"
                    pri(30) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Worked: entering at 60 with three findings, the heading is on row 60, the
                    ' findings on rows 61 to 63, and the counter ends at 65.
                    e.Graphics.DrawString("Soluço, arroto e vômito:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Smell section. The limit starts at 66 and rises by one per unchecked box among the 6
        ' listed, a range of 66 to 72.
        paradiminuir = 66
        ' The six boxes counted here are the same six the smell draw test lists.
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
        ' For k boxes ticked, entry needs the counter at or below 71 − k, and the block adds k + 2
        ' rows. So the counter after the smell block is at most 73.
        If linesFilled < paradiminuir Then
            acabou(31) = "sim"
            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True And pri(31) <> "foi" Then
                If pri(31) <> "foi" Then
                    parouno = "31"
                    pri(31) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    e.Graphics.DrawString("Olfação:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Vertigo section. The limit starts at 42 and rises by one per unchecked box among the 6
        ' listed, a range of 42 to 48. CheckBox245 prints two rows, so this block can run one row
        ' longer than its box count.
        paradiminuir = 42
        ' The six boxes counted here are the same six the vertigo draw test lists.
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

        ' For k boxes ticked, entry needs the counter at or below 47 − k. The block adds k + 2
        ' rows, plus one when CheckBox245 is ticked, so it ends at 49 at most, or 50 with
        ' CheckBox245.
        If linesFilled < paradiminuir Then
            acabou(32) = "sim"
            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True And pri(32) <> "foi" Then
                If pri(32) <> "foi" Then
                    parouno = "32"
                    pri(32) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    e.Graphics.DrawString("Vertigens:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox245.Checked = True Then
                        ' Split into two draws by hand for the same reason as the long asthma
                        ' line. A point draw has no width to wrap against.
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                        ' The second half is drawn one row below the first, and the counter moves
                        ' past both before the next finding.
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Pregnancy answer. Fixed limit of 66 (inclusive).
        If linesFilled <= 66 Then
            acabou(33) = "sim"
            ' There is no inner pri test here. This And has only two terms, both of which must
            ' hold, so the single test keeps the block to one draw.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                parouno = "33"
                pri(33) = "foi"
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                ' Worked: entering at 40 with both answers, "Está grávida?" goes on row 40, row 41
                ' stays blank, "Quanto tempo?" goes on row 42 at x 300, and the counter ends at
                ' 44.
                e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                linha += 20
                linesFilled += 1

                ' "Quanto tempo?" is reached only when ComboBox31 has text, because it sits inside
                ' that branch. Text in TextBox20 alone prints nothing.
                If TextBox20.Text <> "" Then
                    parouno = "33"
                    pri(33) = "foi"
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, h1, Brushes.Black, 300, filled, New StringFormat())
                    linha += 20
                    linesFilled += 1
                End If
            End If
        End If
        ' Other symptoms. The fit check includes the pri(34) test, so acabou(34) is refreshed only
        ' while the section is still pending. The section draws nothing when the symptom list is
        ' empty, though acabou(34) is still set.
        If linesFilled <= 64 AndAlso pri(34) <> "foi" Then
            pageSizeMenor = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
            acabou(34) = "sim"
            ' Worked from an empty page: the counter goes from 0 to 1, filled to row 1, the
            ' counter to 2, then the shift below makes it 11, then 12. The text is drawn at row
            ' 12, the counter reaches 22, and text under 90 characters adds 2 more, ending at 24.
            If sintomaspaciente.Items.Count <> 0 Then

                linesFilled += 1
                ' filled is computed here without v. With v at 0 it matches the other rows, and it
                ' is replaced before the text is drawn.
                filled = (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                ' If the counter is below 9, the block is moved 9 rows further down. Example: 4
                ' becomes 13, not 9.
                If linesFilled < 9 Then
                    linesFilled += 9
                End If
                parouno = "34"
                pri(34) = "foi"
                ' Both buffers are cleared before joining, so no text from the pain list or from
                ' an earlier call is carried into the symptom list.
                unir.Text = ""
                unun = ""

                ' Same joining rule as the pain list: the first item starts the string and later
                ' items follow ", ".
                If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                    ' Items(0) is read without its own count check. The enclosing test on
                    ' Items.Count has already ensured at least one item exists.
                    unun = sintomaspaciente.Items(0).SubItems(0).Text
                End If

                For it = 1 To sintomaspaciente.Items.Count - 1
                    unun = unun + ", " + sintomaspaciente.Items(it).SubItems(0).Text
                Next

                unir.Text = unun

                linesFilled += 1
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                ' Reserves 10 rows for the wrapped symptom text before drawing. The text itself is
                ' placed at the y computed just above, at the top of that reserved space.
                linesFilled += 10
                pageSizee = New RectangleF(e.MarginBounds.Left, filled + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                ' The rectangle used for drawing is this one, at filled with no added offset,
                ' wrapping within the margin width.
                pageSizee = New RectangleF(e.MarginBounds.Left, filled, e.MarginBounds.Width, e.MarginBounds.Height)

                e.Graphics.MeasureString("Outros sintomas: " & unir.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                e.Graphics.DrawString("Outros sintomas: " & unir.Text, h1, Brushes.Black, pageSizee, spa)
                ' filled moves to the row past the 10 reserved rows. The extra rows from the
                ' length estimate are added from there.
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                ' Extra rows beyond the 10 reserved, at one per 90 characters, minus one. Example:
                ' 300 characters add Int(3.33) - 1 = 2 rows. Any text of 90 to 179 characters adds
                ' nothing. Text under 90 characters adds a flat 2.
                If Int(Len(unir.Text) / 90) > 0 Then
                    linesFilled += Int((Len(unir.Text) / 90)) - 1
                Else
                    ' Example: a 60-character list takes this branch, so the block ends 2 rows
                    ' past the reserved space.
                    linesFilled += 2
                End If
            End If
            ' unir is cleared whether or not the list had items, so no symptom text is left in it
            ' for the ear-point block.
            unir.Text = ""
        End If
        ' Physiognomy section. The limit starts at 25 and rises by one per unchecked box among the
        ' 26 listed, a range of 25 to 51. The low base leaves room for the 24 rows the face
        ' picture needs.
        paradiminuir = 25
        ' The twenty-six boxes counted here are the same ones the physiognomy draw test lists, in
        ' a different order.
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
        ' This test also encloses the tongue and eye sections, up to its matching End If after the
        ' eye list.
        If linesFilled < paradiminuir Then

            ' acabou(35) is set as soon as the counter fits, even with no region ticked. That is
            ' also the only way this call reaches the tongue and MTC eye sections below.
            acabou(35) = "sim"

            If CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True And pri(35) <> "foi" Then
                If pri(35) <> "foi" Then

                    ' Same shift as in the symptoms block: a counter below 9 gets 9 added.
                    If linesFilled < 9 Then
                        linesFilled += 9
                    End If
                    ' par is the line the list must reach so the face picture drawn beside it gets
                    ' 24 lines of height. Example: if the block starts with the counter at 20, par
                    ' is 44. If only three findings are listed, the counter is pushed up to 44 at
                    ' the end, so the next section starts below the picture and not over it.
                    par = linesFilled + 24

                    ' Worked: entering at 20 with three regions ticked, par is 44. The face
                    ' picture and the heading share row 20, the regions fill rows 21 to 23, the
                    ' counter reaches 25, and it is then raised to 44.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    pri(35) = "foi"
                    ' The face picture is drawn at the heading's y, 300 units right of the margin,
                    ' so the list of regions runs down its left side.
                    Using imgFace As Image = My.Resources.face
                        e.Graphics.DrawImage(imgFace, leftMargin + 300, filled)
                    End Using
                    ' The heading uses h2 but its row height still comes from h1, so it shares its
                    ' row with the top edge of the face picture.
                    e.Graphics.DrawString("Fisiognomonia:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' The regions print in the order of these Ifs, which places CheckBox253 to 256
                    ' after CheckBox70, and CheckBox80 after CheckBox81.
                    If CheckBox67.Checked = True Then
                        e.Graphics.DrawString("Região 1 com edema", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox66.Checked = True Then
                        e.Graphics.DrawString("Região 1 escura", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox65.Checked = True Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox70.Checked = True Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox253.Checked = True Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox254.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox255.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox256.Checked = True Then
                        e.Graphics.DrawString("Região 5 com rugas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox69.Checked = True Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox68.Checked = True Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox73.Checked = True Then
                        e.Graphics.DrawString("Região 6 pálida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox72.Checked = True Then
                        e.Graphics.DrawString("Região 6 com rachaduras", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox71.Checked = True Then
                        e.Graphics.DrawString("Região 6 ressecada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox76.Checked = True Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox75.Checked = True Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox74.Checked = True Then
                        e.Graphics.DrawString("Região 7 pálida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox79.Checked = True Then
                        e.Graphics.DrawString("Região 7 com rachaduras", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox78.Checked = True Then
                        e.Graphics.DrawString("Região 7 ressecada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox77.Checked = True Then
                        e.Graphics.DrawString("Região 8 vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox84.Checked = True Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox83.Checked = True Then
                        e.Graphics.DrawString("Região 9 vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox82.Checked = True Then
                        e.Graphics.DrawString("Região 9 pálida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox81.Checked = True Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox80.Checked = True Then
                        e.Graphics.DrawString("Batimento das asas do nariz", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox85.Checked = True Then
                        e.Graphics.DrawString("Orelhas pálidas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If

                    ' Pads a short list out to par so the following section cannot overlap the
                    ' face picture. A list longer than the picture leaves the counter where the
                    ' list ended.
                    If linesFilled < par Then
                        ' A long list is left where it ended. Example: twenty-five regions entered
                        ' at 20 end at counter 47, past par 44, and the counter stays at 47.
                        linesFilled = par
                    End If
                End If
            End If
            ' The tongue and eye sections are nested inside the physiognomy fit check opened
            ' above. They are tried only when section 35 had room. When it did not, acabou(36) and
            ' acabou(37) keep whatever they held before. The tongue limit starts at 3 and gains
            ' one per unchecked box among the 47 listed, a range of 3 to 50. Example: with 4 of
            ' the 47 ticked, 43 are unchecked and the limit is 46.
            paradiminuir = 3
            ' The forty-seven boxes counted here are the same ones the tongue draw test lists.
            If CheckBox4.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox40.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox44.Checked = False Then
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
            ' The tongue list is drawn only while the counter is under the limit built above. This
            ' test sits inside the physiognomy check, so a physiognomy block that did not fit also
            ' holds this one back.
            If linesFilled < paradiminuir Then
                ' acabou(36) is set once the counter fits, whether or not a tongue sign is ticked.
                acabou(36) = "sim"

                ' The Or group is in parentheses with AndAlso, so pri(36) covers all forty-seven
                ' boxes and no inner test is needed.
                If (CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then
                    ' Worked: entering at 44 with five signs ticked, the heading and picture are
                    ' on row 44 and par becomes 66. The first sign is on row 46 and the last on
                    ' row 50, the counter reaches 52, and it is raised to 66.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' The heading and the tongue picture share a row. The first finding is drawn
                    ' two rows lower.
                    linesFilled += 2
                    pri(36) = "foi"
                    ' par reserves 20 rows for the tongue picture, in the same way as the 24
                    ' reserved for the face picture.
                    par = linesFilled + 20
                    ' The tongue picture sits 240 units right of the margin, beside the list.
                    Using imgLingua As Image = My.Resources.lingua2
                        e.Graphics.DrawImage(imgLingua, leftMargin + 240, filled)
                    End Using

                    e.Graphics.DrawString("Língua:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    ' Signs print in the order of these Ifs, which differs from the order in the
                    ' test above.
                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If

                    ' Pads a short tongue list to the bottom of the picture so the next section
                    ' starts below it.
                    If linesFilled < par Then
                        linesFilled = par
                    End If
                End If

            End If
            ' Eye section (MTC eye picture and signs). The limit starts at 33 and rises by one per
            ' unchecked box among the 18 listed, a range of 33 to 51. Example: with 5 ticked, 13
            ' are unchecked and the limit is 46.
            paradiminuir = 33
            ' The eighteen boxes counted here are the same ones the MTC eye draw test lists.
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
            ' For k boxes ticked, entry needs the counter at or below 50 − k, and the block adds k
            ' + 16 rows. So the counter after the MTC eye block is at most 66.
            If linesFilled < paradiminuir Then
                ' Unlike sections 34 and 35, which add 9 to a small counter, this sets the counter
                ' to exactly 9 when it is below that. Example: a counter of 4 becomes 9, not 13.
                If linesFilled < 9 Then
                    linesFilled = 9
                End If
                ' The shift to 9 above happens before the content test, so a counter under 9 is
                ' raised even when no eye sign is ticked and nothing is drawn.
                acabou(37) = "sim"
                If (CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then
                    ' Worked: entering at 9, the picture and "Olho segundo a MTC:" are on row 9,
                    ' "Sinais dos olhos:" is on row 23, and the first ticked sign is on row 24.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    pri(37) = "foi"
                    par = linesFilled + 11
                    ' The iris picture is drawn 150 units right of the margin at the heading's y.
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        e.Graphics.DrawImage(imgIris, leftMargin + 150, filled)
                    End Using

                    ' Reserves 14 lines for the iris picture. The heading is drawn on the same row
                    ' as the top of the picture, and the list of signs starts 14 lines further
                    ' down, below it.
                    linesFilled += 14
                    e.Graphics.DrawString("Olho segundo a MTC:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' This subheading uses h1, unlike the h2 section heading above, and it leaves
                    ' no blank row before the first sign.
                    e.Graphics.DrawString("Sinais dos olhos:", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1

                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Xi palpation. Each point is a pair of radio buttons and prints at most one row, so the
        ' limit rises by one for each pair with neither button set. With 12 pairs the range is 56
        ' to 68. Example: with 5 points assessed, 7 pairs are unset and the limit is 63.
        paradiminuir = 56
        ' Each pair counts once, whichever of its two buttons is set. A pair adds to the limit
        ' only when both of its buttons are clear.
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

        ' For k pairs set, entry needs the counter at or below 67 − k, and the block adds k + 2
        ' rows. So the counter after the Xi block is at most 69.
        If linesFilled < paradiminuir Then
            acabou(38) = "sim"
            ' All 24 buttons are inside parentheses, with the pri(38) test joined by AndAlso, so
            ' this section needs no inner pri check.
            If (RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True) AndAlso pri(38) <> "foi" Then

                pri(38) = "foi"
                ' Worked: entering at 40 with five points set, the heading is on row 40, the
                ' points on rows 41 to 45, and the counter ends at 47.
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1

                e.Graphics.DrawString("Palpação pontos Xi:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                ' RadioButton86 prints the superficial reading and RadioButton87 the deep one. A
                ' pair with neither set prints nothing and uses no row.
                If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                    ' The Else branch is reached only when RadioButton86 is clear, which inside
                    ' this test means RadioButton87 is set. Every pair below follows the same
                    ' rule, with its lower-numbered button as the superficial reading.
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("P6 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("C6 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("F6 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("R5 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("E34 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B63 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' Shu palpation. Same rule as Xi: 56 plus one per unset pair, over 12 pairs, a range of 56
        ' to 68.
        paradiminuir = 56
        ' The Shu pairs are not in numeric sequence: RadioButton61 pairs with 63 and 62 with 64.
        ' Each pair still adds one to the limit only when both buttons are clear.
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
        ' For k pairs set, entry needs the counter at or below 67 − k, and the block adds k + 2
        ' rows. So the counter after the Shu block is at most 69.
        If linesFilled < paradiminuir Then
            acabou(39) = "sim"

            If (RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True) AndAlso pri(39) <> "foi" Then

                pri(39) = "foi"
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1

                e.Graphics.DrawString("Palpação pontos Shu:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                ' Points print in the order of these Ifs: B13, B14, B15, B20, B18, B23, B25, B22,
                ' B27, B21, B19, B28. Within each pair, the first button gives "superficial" and
                ' the other gives "profundo".
                If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B13 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B14 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B15 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B20 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B18 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B23 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B25 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B22 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B27 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B21 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B19 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("B28 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Mo palpation. Same rule: 56 plus one per unset pair, over 12 pairs, a range of 56 to 68.
        paradiminuir = 56
        ' The Mo pairs run through RadioButton128 to 133 and then 152 to 169, two buttons per
        ' point.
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

        ' For k pairs set, entry needs the counter at or below 67 − k, and the block adds k + 2
        ' rows. So the counter after this Mo block is at most 69.
        If linesFilled < paradiminuir Then
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                pri(40) = "foi"
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1

                ' Worked: with all twelve Mo points set the limit is 56. Entering at 55, the
                ' heading is on row 55, the points on rows 56 to 67, and the counter ends at 69.
                e.Graphics.DrawString("Palpação pontos Mo:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("P1 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("F13 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("F14 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("E25 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If
        ' Left pulse. The limit starts at 59 and rises by one for each organ whose strength pair
        ' (pleno/fino) has neither button set. With 6 organs the range is 59 to 65. The beat-count
        ' buttons do not enter the limit.
        paradiminuir = 59
        ' Only the six strength pairs, one per organ, are counted. Which beat-count button is set
        ' does not move the limit.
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
        ' For k organs with a strength set, entry needs the counter at or below 64 − k. The block
        ' adds at most k + 2 rows, so the counter after the left pulse is at most 66.
        If linesFilled < paradiminuir Then
            acabou(41) = "sim"
            ' The test lists the twelve strength buttons and the eighteen beat-count buttons, and
            ' any one of them set is enough to enter.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True) AndAlso pri(41) <> "foi" Then

                pri(41) = "foi"
                ' One blank row before the pulse heading.
                linesFilled += 1
                ' Worked: entering at 50, row 50 is left blank, the heading is on row 51, and the
                ' organ rows start on row 52 directly under it, with no blank row between them.
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1

                ' The heading is drawn at a point, so it is not wrapped at the margin, however
                ' long the text.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                linha += 20
                ' A finding prints only when the strength choice and the beat-count choice of the
                ' same organ are both set. Each organ then yields exactly one row. Example:
                ' RadioButton1 with RadioButton5 prints the small intestine line for four to five
                ' beats. A strength set without a count prints nothing.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                ' Each organ has three beat-count choices, so each strength is tested against each
                ' count: two strengths times three counts gives six Ifs per organ. Within one
                ' organ at most one of the six matches.
                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
            End If
        End If

        ' Right pulse. Same rule as the left: 59 plus one per organ with its strength pair unset,
        ' over 6 organs.
        paradiminuir = 59
        ' As on the left, only the six strength pairs enter the limit, one per organ.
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
        ' For k organs with a strength set, entry needs the counter at or below 64 − k. The block
        ' adds at most k + 2 rows, so the counter after the right pulse is at most 66.
        If linesFilled < paradiminuir Then
            acabou(42) = "sim"
            ' Thirty buttons are listed, twelve strength and eighteen beat-count, with pri(42)
            ' joined by AndAlso.
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True) AndAlso pri(42) <> "foi" Then
                pri(42) = "foi"
                ' One blank row before the right-pulse heading.
                linesFilled += 1
                ' Worked: entering at 58, row 58 is blank, the heading is on row 59, and the first
                ' organ row is on row 60.
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                linha += 20

                ' Same pairing rule as the left pulse: strength plus beat count of one organ gives
                ' one row.
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled += 1
                End If
            End If
        End If
        ' Second Mo palpation block. It shares pri(40) with section 40, so it draws only when
        ' section 40 has not already drawn. It has a fixed limit of 55 instead of the per-pair
        ' count.
        If linesFilled <= 55 Then
            ' acabou(40) is set here as well. When the per-pair Mo check did not fit on this call,
            ' this fixed check can still mark section 40 as reached for the closing-block test.
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                ' Worked: entering at 55 with all twelve points set, the heading is on row 55, the
                ' points on rows 56 to 67, and the counter ends at 69.
                pri(40) = "foi"
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1

                e.Graphics.DrawString("Palpação pontos Mo:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                linesFilled += 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("P1 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("F13 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("F14 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("E25 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        linesFilled += 1
                    End If
                End If
            End If
        End If

        ' The closing blocks (diagnosis, goals, treatment, ear points, chiropractic and consent)
        ' wait until every body-area section from 7 to 41 has been reached. One acabou entry in
        ' that range that is not "sim" sets tem to "nao", and everything that checks tem is
        ' skipped on this call. That covers any section whose fit check failed.
        tem = "sim"
        ' Because acabou keeps its values between calls, a section reached on an earlier call
        ' still counts here. The right pulse, section 42, lies outside this range and does not
        ' hold back the diagnosis, goals and treatment block.
        For taint = 7 To 41
            ' Exit For stops at the first entry that is not "sim". Which section was missing is
            ' not recorded, only that tem is "nao".
            If acabou(taint) <> "sim" Then
                tem = "nao"
                Exit For
            End If
        Next

        ' Each treatment point is printed on its own line, so the limit for the closing block
        ' falls by one per point. Example: with 6 points in pontostratado the limit is 43. With
        ' none it is 49.
        paradiminuir = 49 - pontostratado.Items.Count

        ' The closing block needs both room (under the limit shrunk by the treatment points) and
        ' every section from 7 to 41 reached.
        If linesFilled < paradiminuir And tem = "sim" Then

            ' acabou(44) is set even on calls where pri(44) is already "foi".
            acabou(44) = "sim"
            If pri(44) <> "foi" Then

                ' One blank row before the diagnosis heading. That row is taken even when none of
                ' the three diagnosis fields has text.
                linesFilled = linesFilled + 1
                ' Worked with every field filled and entry counter c: the diagnosis heading is on
                ' row c + 1, the three entries start on rows c + 2, c + 5 and c + 8, the goals
                ' heading is on row c + 11, and the treatment heading is on row c + 21.
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))

                ' pri(44) is set before any field is checked, so later calls skip the whole block
                ' even if it printed nothing. Because the ear-point and chiropractic blocks
                ' require pri(44) to be "foi", they can run only from this call on.
                pri(44) = "foi"
                ' The heading appears only when at least one of the three diagnosis fields has
                ' text.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled = linesFilled + 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    If DIAG.Text <> "" Then
                        ' Each diagnosis entry wraps at the margin width but reserves a fixed 3
                        ' rows, or 2 for the yin-yang entry, whatever the length of the text.
                        pageSizee = New RectangleF(e.MarginBounds.Left, filled, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                        e.Graphics.DrawString("- " & DIAG.Text, h1, Brushes.Black, pageSizee, spa)
                        linha += 20
                        ' The entry claims 3 rows whatever its length, so a one-line diagnosis
                        ' leaves two blank rows under it.
                        linesFilled = linesFilled + 3
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    End If

                    If DIAG2.Text <> "" Then
                        pageSizee = New RectangleF(e.MarginBounds.Left, filled, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                        e.Graphics.DrawString("- " & DIAG2.Text, h1, Brushes.Black, pageSizee, spa)
                        linha += 20
                        linesFilled = linesFilled + 3
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    End If

                    If DIAGYINYANG.Text <> "" Then
                        pageSizee = New RectangleF(e.MarginBounds.Left, filled, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, h1, Brushes.Black, pageSizee, spa)
                        linha += 20
                        ' The yin-yang entry claims 2 rows, one fewer than the other two entries.
                        linesFilled = linesFilled + 2
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    End If
                End If

                ' One blank row before the goals heading.
                linesFilled = linesFilled + 1
                ' This blank row is taken even when no goal has text, so an empty goals part still
                ' moves the counter one row.
                filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                ' tem is already "sim" inside this block, so the trailing And term never changes
                ' the outcome. Only the three text checks decide.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And tem = "sim" Then
                    e.Graphics.DrawString("Objetivo:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled = linesFilled + 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' Each goal entry is prefixed with "- " and drawn into a rectangle that spans
                    ' the margin width from the current row down.
                    If obje1.Text <> "" Then
                        ' Goals follow the same fixed reservation as the diagnosis: 3 rows each
                        ' for the first two entries and 2 for the yin-yang one.
                        pageSizee = New RectangleF(e.MarginBounds.Left, filled, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                        e.Graphics.DrawString("- " & obje1.Text, h1, Brushes.Black, pageSizee, spa)
                        linha += 20
                        linesFilled = linesFilled + 3
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then
                        pageSizee = New RectangleF(e.MarginBounds.Left, filled, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                        e.Graphics.DrawString("- " & obje2.Text, h1, Brushes.Black, pageSizee, spa)
                        linha += 20
                        linesFilled = linesFilled + 3
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    End If
                    If objeyinyang.Text <> "" Then
                        pageSizee = New RectangleF(e.MarginBounds.Left, filled, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                        e.Graphics.DrawString("- " & objeyinyang.Text, h1, Brushes.Black, pageSizee, spa)
                        linha += 20
                        linesFilled = linesFilled + 2
                        filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    End If
                End If

                ' Count - 1 >= 0 holds for any non-empty list, so the treatment heading appears as
                ' soon as one point is listed.
                If pontostratado.Items.Count - 1 >= 0 And tem = "sim" Then
                    ' With n points and every diagnosis and goal field filled, the counter ends at
                    ' c + 22 + n. Entry needs c below 49 − n, so the last point row is at most row
                    ' 69.
                    linesFilled = linesFilled + 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Conduta definida pelo profissional:", h2, Brushes.Black, leftMargin, filled, New StringFormat())
                    linesFilled = linesFilled + 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' t runs over every row of pontostratado. The counter moves only for rows that
                    ' are printed.
                    For t = 0 To pontostratado.Items.Count - 1
                        ' Rows with an empty first column are skipped without using a row. Every
                        ' row with text in column 0 must also have subitems 1 and 2, because both
                        ' are read and joined with " - ".
                        If pontostratado.Items(t).SubItems(0).Text <> "" Then
                            ' Example: a row whose first three columns hold "A", "B" and "C"
                            ' prints "A - B - C" on one unwrapped line at leftMargin.
                            e.Graphics.DrawString(pontostratado.Items(t).SubItems(0).Text & " - " & pontostratado.Items(t).SubItems(1).Text & " - " & pontostratado.Items(t).SubItems(2).Text, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                            linesFilled = linesFilled + 1
                            filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                        End If
                    Next
                End If
            End If
        End If

        ' Ear points are considered only after section 44 has drawn, and while the counter is
        ' below 65.
        If linesFilled < 65 And tem = "sim" And pri(44) = "foi" Then
            ' acabou(43) is set on every call that reaches this check, whether or not any ear
            ' point matches.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then
                ' filled is computed here from the counter but is replaced before anything is
                ' drawn.
                filled = (linesFilled * h1.GetHeight(e.Graphics))

                pri(43) = "foi"

                sm = ""
                ' oDB.Close() and AbrirBanco() run before the query string is built and handed to
                ' CarregarDataSet. The loop below reads oDataTable right after that call, so the
                ' order matters.
                oDB.Close()

                AbrirBanco()
                ' The query matches ear points whose nome starts with the text in TextBox1 and
                ' whose busca equals the text in tud, sorted by ponto. Single quotes in both
                ' inputs are doubled before they go into the SQL literals.
                sm = ""
                'Carrega o Dataset
                sm = " SELECT * FROM auricula  WHERE nome LIKE '" + Replace(TextBox1.Text, "'", "''") + "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                ' Example: TextBox1 "Sh" and tud "x" give nome LIKE 'Sh%' AND busca = 'x' ORDER BY
                ' ponto. A TextBox1 value of O'R becomes LIKE 'O''R%', so the quote stays inside
                ' the literal.
                CarregarDataSet(sm)
                unun = ""

                i = 1
                ' Rows are joined into one comma-separated list. i only tells the first row, which
                ' starts the string, from later rows, which are appended after ", ".
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        ' Example: three rows whose ponto values are A, B and C give "A, B, C".
                        ' Rows come in ponto order because of the ORDER BY.
                        If i = 1 Then
                            unun = oDataRow("ponto")
                        End If
                        If i <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        i = i + 1
                    End If
                Next
                ' unir holds the joined ear points only for the drawing below. It is emptied at
                ' the end of this block whether or not anything was drawn.
                unir.Text = unun

                ' With no matching rows nothing is drawn and no rows are used.
                If unun <> "" Then
                    ' Worked: entering at 50 with a 60-character list, the text is drawn at row 51
                    ' plus 8 units, and the counter ends at 52 + 5 = 57.
                    linesFilled = linesFilled + 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    pageSizee = New RectangleF(e.MarginBounds.Left, filled + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, h1, pageSize, spa, charsFitted, linesFilled2)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, h1, Brushes.Black, pageSizee, spa)
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' Same 90-characters-per-line estimate as the pain list. Example: 200
                    ' characters add 2 rows. Fewer than 90 characters add a flat 5.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        linesFilled += Int(Len(unir.Text) / 90)
                    Else
                        linesFilled += 5
                    End If
                End If
                unir.Text = ""
            End If
        End If
        ' Chiropractic line. It also waits for section 44, with a limit of 66 (inclusive).
        If linesFilled <= 66 And tem = "sim" And pri(44) = "foi" Then
            ' unun is emptied at the start and at the end of this block, so the vertebra list is
            ' built fresh on the call that draws it.
            unun = ""
            acabou(45) = "sim"

            If pri(45) <> "foi" Then
                ' pri(45) is set before the list is checked, so an empty Listquiro still marks the
                ' chiropractic line done, and nothing prints for it on this or any later call.
                pri(45) = "foi"
                If (Listquiro.Items.Count - 1) >= 0 Then
                    ' The first item is taken even when its text is empty, while later empty items
                    ' are skipped. Example: "C1", "" and "T4" give "C1, T4". "" followed by "C1"
                    ' gives ", C1".
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For i = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(i).SubItems(0).Text <> "" Then
                            unun = unun + ", " + Listquiro.Items(i).SubItems(0).Text
                        End If
                    Next
                    ' Worked: entering at 50, row 50 is left blank, the line goes on row 51, and
                    ' the counter ends at 52.
                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                    ' Drawn as one unwrapped line, so a long vertebra list runs past the right
                    ' margin instead of breaking.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    linha += 20
                End If
            End If
            unun = ""
        End If
        ' Consent and signature block. The limit is 55 (inclusive) so the clause, the place/date
        ' line and the signature fit above the footer.
        If linesFilled <= 55 And tem = "sim" Then
            acabou(46) = "sim"
            Dim tems As String
            Dim taint2 As Integer
            ' tems is a second gate, separate from tem. tem covers sections 7 to 41, while tems
            ' runs to 45, which adds the right pulse (42) and the ear-point, diagnosis and
            ' chiropractic blocks (43, 44, 45).
            tems = "sim"

            ' The consent clause needs every section from 7 to 45 to have been reached. That
            ' includes 43, 44 and 45, which are set only by the ear-point, diagnosis and
            ' chiropractic blocks above. Those blocks in turn run only after tem was "sim" for 7
            ' to 41.
            For taint2 = 7 To 45
                If acabou(taint2) <> "sim" Then
                    tems = "nao"
                    Exit For
                End If
            Next
            If tems = "sim" Then
                If pri(46) <> "foi" Then
                    ' pula is set to "nao" only on the path that prints the consent block. It is
                    ' not read anywhere in this method.
                    pula = "nao"
                    pri(46) = "foi"
                    ' Two blank rows before the consent text.
                    linesFilled = linesFilled + 2
                    ' Worked: entering at 50, the clause fills rows 52 to 54, the place and date
                    ' line is on row 59, the signature line on row 65 and its label on row 66, and
                    ' the counter ends at 67. The block takes 17 rows, so entering at 55 ends at
                    ' 72.
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))

                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))

                    linesFilled += 1
                    ' The consent text is split into three draws by hand, since point draws do not
                    ' wrap. The extra spaces inside the second line are part of the printed text.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))

                    linesFilled += 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))

                    linesFilled += 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", h1, Brushes.Black, leftMargin, filled, New StringFormat())
                    ' Four rows of space between the clause and the place/date line.
                    linesFilled += 4

                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' The place and date line is a blank template: underscores for the town, day,
                    ' month and year, filled in by hand.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", h1, Brushes.Black, leftMargin, filled, New StringFormat())

                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    ' Six rows of space before the signature line.
                    linesFilled += 6
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))

                    ' Centres on the full paper width (PageBounds), not the margin box. Example: a
                    ' page 850 wide and a text 150 wide give x = 350.
                    tamanhoString = e.Graphics.MeasureString("_______________________", h1, e.PageBounds.Width)
                    ' x and tamanhoString are not declared in this method. The MeasureString
                    ' overload with a width lays the text out within the full paper width, which
                    ' this short line does not reach, so the measured width is the text's own
                    ' width.
                    x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)

                    e.Graphics.DrawString("_______________________", h1, Brushes.Black, x, filled, New StringFormat())

                    linesFilled += 1
                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))

                    ' The label is measured on its own, so the underscore line and the label are
                    ' each centred on their own widths and their centres line up.
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", h1, e.PageBounds.Width)
                    x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)

                    e.Graphics.DrawString("Assinatura do cliente", h1, Brushes.Black, x, filled, New StringFormat())

                    filled = v + (linesFilled * h1.GetHeight(e.Graphics))
                    linesFilled += 1
                End If
            End If
        End If

        PaginaAtual = "3"
        ' The footer rule runs the full margin width, 10 units above the bottom margin. The footer
        ' text goes on the margin line itself, below the printed body.
        e.Graphics.DrawLine(tPen, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)
        ' Formatting to a short date and converting back drops the time of day. A Date at midnight
        ' converts to text with the date only, so the footer shows just the date.
        data = CDate(FormatDateTime(Date.Now, DateFormat.ShortDate))
        ' rodinha is printed first on the footer line, before the print date.
        e.Graphics.DrawString(rodinha + " -- Data da impressão " & data, smallfont, Brushes.Black, leftMargin, bottomMargin, New StringFormat())
        ' The page label starts 50 units left of the right margin so it ends near the margin.
        e.Graphics.DrawString("Página : 3", smallfont, Brushes.Black, rightMargin - 50, bottomMargin, New StringFormat())
        ' The page counter is set to 3 for this page and moved on to 4 once the footer is drawn.
        PaginaAtual = PaginaAtual + 1

        ' The fonts, the pen and the formats are disposed after the footer, the last drawing on
        ' this call. Disposing any of them before its last DrawString or DrawLine would make that
        ' call fail.
        h1.Dispose()
        h2.Dispose()
        bld15r.Dispose()
        bld15rsub.Dispose()
        bld12r.Dispose()
        smallfont.Dispose()
        myFont.Dispose()
        tPen.Dispose()
        d.Dispose()
        spa.Dispose()
        strFormat.Dispose()

    End Sub

End Class
