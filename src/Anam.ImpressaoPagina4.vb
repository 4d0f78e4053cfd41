Option Strict Off
Option Explicit On

Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the fourth page of the intake record onto e.Graphics. The layout works in rows. count1
    ''' is the current row, and every y position is topMargin plus count1 times the height of fnt9n.
    ''' Sections 7 to 46 are tried in a fixed order. For section k, acabou(k) = "sim" records that
    ''' its row check passed, and pri(k) = "foi" records that it has been drawn, so a later call
    ''' skips it. parouno holds the number of the section last started, as text.
    ''' </summary>
    Private Sub pdd4_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' st is the StringFormat handed to every wrapped text block on this page: the pain list,
        ' the follow-up answer, the symptoms, the diagnoses, the objectives and the auricular
        ' points. The single-line labels each get a fresh New StringFormat instead, so changing st
        ' affects only the wrapped blocks.
        Dim st As New StringFormat()
        st.Trimming = StringTrimming.Word ' Omitindo palavras.
        Dim newtextbox As String = RichTextBox1.Text
        ' spaceDiff holds the y coordinate, in page units, for the next draw. It is normally
        ' recomputed from count1 just before a label is drawn. The appetite, thirst, hearing and
        ' sight rows deliberately reuse the previous value so that two answers share one row.
        Dim spaceDiff As Single = 0.0F
        Dim linesPerPage1 As Single = 0.0F
        ' count1 is local and restarts on every call, so the row grid is rebuilt each time the
        ' page is drawn. Progress from one call to the next is carried only by acabou, pri,
        ' parouno and the other values that are not declared in this method.
        Dim count1 As Integer = 0
        '********Variáveis
        Dim Pen As New Pen(Color.Black, 1)
        Dim lineHeight As Single = 0.0F
        ' fnt9n also sets the row height for the whole page, because every y is count1 times its
        ' height. A larger size spreads all rows apart and moves every fixed row limit further
        ' down the page.
        Dim fnt9n As New Font("Arial", 9, FontStyle.Bold)
        ' fnt10us is bold and underlined. It is used for the headings of the picture sections, the
        ' palpation lists, the pulse lists and the diagnosis block. Rows under those headings are
        ' still counted in fnt9n heights, so a heading in this larger font can sit slightly
        ' tighter against the row below it.
        Dim fnt10us As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fntm As New Font("Arial", 15, FontStyle.Bold)
        Dim fntum As New Font("Arial", 15, FontStyle.Underline)
        Dim fnt12b As New Font("Arial", 12, FontStyle.Bold)
        ' fnt8 is the small font used for the footer text and the page number.
        Dim fnt8 As New Font("Arial", 8)
        ' fntm9 feeds only linesPerPage1 and the first spaceDiff. No label on this page is drawn
        ' in it.
        Dim fntm9 As New Font("Arial", 9)
        ' linha is not declared in this method, so its value is shared with other code. This page
        ' resets it to 700 and then adds 1, 2 or 20 at various draws. No position on this page is
        ' taken from it, because every row comes from count1.
        linha = 700

        ' linhasshow marks the row that a picture section must reach before the next section may
        ' begin. The face block and the tongue block each set it and later clamp count1 up to it.
        Dim linhasshow As Integer
        Dim leftMargin, topMargin, rightMargin, bottomMargin As Single
        Dim rightString, leftString As String
        Dim posX As Single

        ' Every left-aligned label, list item and wrapped block starts at this x, so a change to
        ' the printer's left margin shifts the whole text column.
        leftMargin = e.MarginBounds.Left
        ' Rows count from the top edge of the page, not from MarginBounds.Top. With a row height
        ' of 15, row 10 is drawn at y 150.
        topMargin = 0
        ' rightMargin and bottomMargin are read only by the footer at the end of the method: the
        ' rule, the print date and the page number.
        rightMargin = e.MarginBounds.Right
        bottomMargin = e.MarginBounds.Bottom
        ' ponto is the top-left corner of the margin rectangle. Only its X is turned into text
        ' here.
        Dim ponto As Point = e.MarginBounds.Location
        rightString = ponto.X.ToString()
        posX = e.MarginBounds.X
        Dim centerFormat As New StringFormat()
        centerFormat.Alignment = StringAlignment.Center
'******************
        Dim printAreaManualRectangle As New RectangleF(e.MarginBounds.Left, 310.0, e.MarginBounds.Width, e.MarginBounds.Height)
        Dim printAreaManualSizeF As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim pictureBoxSizeHeight As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim pictureBoxSizeWidth As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim printAreaRectangle As New RectangleF(0, 0, pictureBoxSizeWidth, pictureBoxSizeHeight)

        Dim g1 As New StringFormat(StringFormatFlags.LineLimit)

        ' linesPerPage1 is the margin height measured in fntm9 lines, less 9. With a margin height
        ' of 900 and a line height of 15, it comes to 60 - 9 = 51.
        linesPerPage1 = e.MarginBounds.Height / fntm9.GetHeight(e.Graphics) - 9
        ' linha moves from 700 to 702 before any section is tried.
        linha = linha + 2
        '*****************************
        count1 = 1
        '*******************************

        spaceDiff = (count1 + 0) * fntm9.GetHeight(e.Graphics)

        ' count1 was set to 1 just above, so this test passes on every call and acabou(7) is
        ' always set.
        If count1 <= 60 Then
            ' acabou(7) is set before the content test. An empty pain list with an empty
            ' RichTextBox4 still counts as finished for the all-sections check that gates the
            ' diagnosis block.
            acabou(7) = "sim"

            ' The pain block runs when the pain list has items or RichTextBox4 has text. With an
            ' empty list, the label "Dores do cliente: " still prints with nothing after it.
            If dorpaciente.Items().Count <> 0 Or RichTextBox4.Text <> "" Then
                ' pri(7) is set on the first call that reaches this branch, so any later call
                ' skips both the pain list and the follow-up answer, even if the form contents
                ' have changed since.
                If pri(7) <> "foi" Then
                    ' parouno records "7" as the number of the section last started. It is a
                    ' string, so code that reads it must compare text, not numbers.
                    parouno = "7"

                    pri(7) = "foi"
                    ' unir and unun are not declared here. Both are cleared so that text joined
                    ' for another page does not leak into this list.
                    unir.Text = ""
                    unun = ""
                    ' Only the first item is guarded against empty text.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        ' The first pain entry seeds unun without a leading comma, so a
                        ' single-item list prints as just that item.
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' Items from index 1 on are appended even when empty, so an empty entry shows
                    ' up as ", ,".
                    For i As Integer = 1 To dorpaciente.Items.Count - 1
                        unun = unun & ", " & dorpaciente.Items(i).SubItems(0).Text
                    Next
                    ' The joined list is copied into unir.Text. Both the drawing and the row
                    ' estimate below read it back from there, so they always agree on the text
                    ' length.
                    unir.Text = unun
                    ' count1 is 1 here, so spaceDiff is one line height. The label therefore sits
                    ' on row 1, plus the 6-unit drop applied to the rectangle below.
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    ' The label's row is taken before the draw. The wrapped text that follows is
                    ' accounted for by the length estimate, not by this single increment.
                    count1 += 1
                    ' Drawing into a rectangle as wide as the margins lets the list wrap, with
                    ' StringTrimming.Word applied at the edge. The 6-unit offset sets the text
                    ' slightly below its row. The rectangle is the full margin height, so the
                    ' wrapped text is not limited to the rows reserved for it below.
                    Dim printAreaManualRectangle1 As New RectangleF(e.MarginBounds.Left, (spaceDiff + 6.0F), e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                    ' The label and the list are one string, so the first list entries share the
                    ' label's line and the rest wrap under it at the margin width.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, fnt9n, Brushes.Black, printAreaManualRectangle1, st)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    ' Rows for the wrapped list are estimated at one per 90 characters, truncated,
                    ' plus one for the label and the 6-unit drop. A 250-character list adds
                    ' Int(2.77) + 1 = 3 rows, and any list under 90 characters adds a fixed 6.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' For example, a 180-character list adds Int(2) + 1 = 3 rows, and a
                        ' 90-character list adds 2. Lengths from 1 to 89 fall to the fixed branch
                        ' below.
                        count1 += CInt(Int(Len(unir.Text) / 90)) + 1
                    Else
                        count1 += 6
                    End If

                    ' The follow-up answer is drawn inside the pain branch, so it prints whenever
                    ' RichTextBox4 has text, even when the pain list is empty and only the bare
                    ' pain label appears above it.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"

                        pri(7) = "foi"

                        ' Trace: with a 40-character pain list, count1 goes 1 → 2 → 8. The
                        ' question is then drawn at row 8 plus 20 units, and count1 becomes 9.
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        ' The follow-up question sits 20 units below its row and wraps the same
                        ' way as the pain list.
                        Dim printAreaManualRectangle2 As New RectangleF(e.MarginBounds.Left, (spaceDiff + 20.0F), e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                        ' The question and the answer form one string, so a long answer continues
                        ' on the question's line and wraps under it rather than starting on a new
                        ' line.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fnt9n, Brushes.Black, printAreaManualRectangle2, st)


                        ' This uses the same 90-character estimate, with a fixed 4 rows when the
                        ' answer is shorter than 90 characters.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the pain list, no extra row is added here. Continuing the
                            ' trace above, a 200-character answer adds Int(2.22) = 2 rows, so
                            ' count1 goes from 9 to 11.
                            count1 += CInt(Int(Len(RichTextBox4.Text) / 90))
                        Else
                            ' In the same trace, an answer shorter than 90 characters moves count1
                            ' from 9 to 13, which is more rows than a 90- to 179-character answer
                            ' gets.
                            count1 += 4
                        End If
                    End If
                End If

            End If
            ' unir is a form control used as scratch space for joined text. It is cleared so the
            ' next block that fills it starts from empty.
            unir.Text = ""
        End If

        '****************************
        If count1 < 68 Then
            ' Section 8 (head) may start at any row below 68. Like every fixed limit below, this
            ' test only bounds the starting row; the rows the section then uses are not checked
            ' against it.
            acabou(8) = "sim"

            ' Any of the four head boxes enables the list. The pri test on CheckBox114 repeats the
            ' inner test below, which is what stops a second print of the head list.
            If CheckBox117.Checked Or CheckBox116.Checked Or CheckBox115.Checked Or (CheckBox114.Checked And pri(8) <> "foi") Then
                ' Once the head list has been drawn, this test stops any later call from drawing
                ' it again. acabou(8) above is still refreshed on every call that passes the row
                ' check.
                If pri(8) <> "foi" Then
                    ' This pattern is used by every checkbox list below. spaceDiff is taken from
                    ' count1 and then count1 moves on, so count1 always points at the next free
                    ' row. A section started at row c with 5 checked boxes puts its header on row
                    ' c and its items on rows c+1 to c+5. It then leaves count1 at c+7, so one
                    ' blank row follows every list.
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    ' The header row is taken first. Its y was computed before the increment, so
                    ' the header sits on the row count1 held on entry.
                    count1 += 1
                    ' Single-line labels are drawn at a point rather than into a rectangle, so a
                    ' long label runs past the right margin instead of wrapping.
                    e.Graphics.DrawString("Cabeça:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    ' spaceDiff now points at the first item row. Each checked box draws there and
                    ' then moves both spaceDiff and count1 one row on.
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox117.Checked = True Then
                        ' Items print in the order 117, 116, 115, 114, the same order as the
                        ' enabling test, so the printed list follows the checkbox numbering
                        ' downwards.
                        e.Graphics.DrawString("Oligofrenia", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                    ' In this section parouno and pri(8) are set after the list is drawn rather
                    ' than before. Within one call the order does not change what is printed.
                    parouno = "8"

                    pri(8) = "foi"

                End If
            End If
        End If
        '***************************
        If count1 <= 65 Then
            ' Section 9 (hair) may start at row 65 or earlier.
            acabou(9) = "sim"

            ' Seven boxes enable the hair list. With all seven checked, a start at the limit row
            ' 65 puts the header on 65, the items on 66 to 72, and lets the next section begin at
            ' 74.
            If CheckBox121.Checked Or CheckBox120.Checked Or CheckBox119.Checked Or _
          CheckBox118.Checked Or CheckBox134.Checked Or CheckBox138.Checked Or CheckBox139.Checked Then
                ' The hair list prints at most once. On later calls the row check above still sets
                ' acabou(9), but nothing is drawn and no rows are taken.
                If pri(9) <> "foi" Then
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The hair heading takes one row, and each checked box takes one more. With 3
                    ' boxes checked, the section uses 5 rows including the trailing blank.
                    e.Graphics.DrawString("Cabelos:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If


                    ' parouno becomes "9" only after the hair items are drawn. A call that skips
                    ' this block because pri(9) is already set leaves parouno unchanged.
                    parouno = "9"

                    pri(9) = "foi"

                End If
            End If
        End If
        '***************************
        If count1 <= 63 Then
            ' Section 10 (eyes) may start at row 63 or earlier.
            acabou(10) = "sim"

            ' VB evaluates And before Or, so the pri(10) test here is tied only to CheckBox155.
            ' The inner test below is the one that stops the eye list from printing twice,
            ' whichever box is checked.
            If CheckBox153.Checked Or CheckBox145.Checked Or CheckBox144.Checked Or CheckBox143.Checked Or CheckBox142.Checked Or _
            CheckBox141.Checked Or CheckBox140.Checked Or CheckBox154.Checked Or CheckBox155.Checked And pri(10) <> "foi" Then
                ' parouno is set before the inner pri test, so a call that finds the eyes already
                ' printed still records "10" whenever the condition above holds.
                parouno = "10"

                If pri(10) <> "foi" Then
                    ' pri(10) is set before drawing. If a draw call in the list throws, the eye
                    ' list is still treated as printed on the next call.
                    pri(10) = "foi"
                    ' This adds 1 to linha, whereas the single-answer lines elsewhere add 20.
                    linha = linha + 1

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' With all nine eye boxes checked, the list spans ten rows plus a blank one. A
                    ' start at the limit row 63 puts the last item on row 72.
                    e.Graphics.DrawString("Olhos:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If
        '*********************
        If count1 <= 66 Then
            ' Here the printed check wraps acabou. Once the ears have been drawn, later calls no
            ' longer touch acabou(11), and it keeps the value it had when they printed.
            If pri(11) <> "foi" Then
                ' acabou(11) is refreshed only while the ears are unprinted. This differs from the
                ' neighbouring sections, which set acabou on every call that passes the row check.
                acabou(11) = "sim"

                ' The parenthesised pri test on CheckBox174 repeats the outer pri(11) check, so
                ' any of the three boxes prints the ear list on the first eligible call.
                If CheckBox156.Checked Or CheckBox157.Checked Or (CheckBox174.Checked And pri(11) <> "foi") Then
                    parouno = "11"

                    ' pri(11) is set before drawing, so the ear list is marked as printed as soon
                    ' as this branch is entered.
                    pri(11) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' With at most three ear boxes and a start no later than row 66, the last ear
                    ' item lands on row 69 at the latest.
                    e.Graphics.DrawString("Orelhas:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If
        '***************************
        If count1 <= 66 Then
            ' Section 12 (nose) may start at row 66 or earlier.
            acabou(12) = "sim"

            ' Five boxes enable the nose list. With all five checked, a start at row 66 puts the
            ' items on rows 67 to 71.
            If CheckBox177.Checked Or CheckBox248.Checked Or CheckBox175.Checked Or CheckBox250.Checked Or _
            CheckBox176.Checked Then
                If pri(12) <> "foi" Then
                    ' parouno and pri(12) are set before the nose list is drawn, inside the
                    ' once-only test.
                    parouno = "12"

                    pri(12) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The nose header follows the same row pattern as the other lists: header on
                    ' the entry row, items on the rows after it, and one blank row after the last
                    ' item.
                    e.Graphics.DrawString("Nariz:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' Items print in the order 177, 248, 176, 250, 175, which differs from the
                    ' order of the test above.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If


                End If
            End If
        End If

        '***************************
        If count1 <= 66 Then
            ' Section 13 may start at row 66 or earlier.
            acabou(13) = "sim"

            ' Single-answer lines use two rows: one for the text and one left blank after it.
            If trism.Text <> "" And pri(13) <> "foi" Then
                ' The bruxism answer prints only while pri(13) is unset and trism has text. Both
                ' conditions sit in one If, so an empty answer never marks the section as printed.
                parouno = "13"

                pri(13) = "foi"

                ' The answer's row is taken before the draw, and a second increment after the draw
                ' leaves the blank row.
                spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                count1 += 1
                ' The answer text is appended directly after the question on one unwrapped line.
                e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                ' linha grows by 20 here as it does for each single-answer line. Positions still
                ' come from count1.
                linha = linha + 20
                count1 += 1
            End If
        End If

        '___________________________
        If count1 <= 65 Then
            ' Section 14 (lips) may start at row 65 or earlier.
            acabou(14) = "sim"

            ' Seven boxes enable the lips list. With all seven checked, a start at row 65 puts the
            ' items on rows 66 to 72.
            If CheckBox184.Checked Or CheckBox183.Checked Or CheckBox182.Checked Or _
           CheckBox181.Checked Or CheckBox180.Checked Or CheckBox179.Checked Or CheckBox178.Checked Then
                If pri(14) <> "foi" Then
                    parouno = "14"

                    ' pri(14) is set before the lips are drawn, inside the once-only test.
                    pri(14) = "foi"


                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The lips heading takes the entry row. Its items are drawn in the order 184
                    ' down to 178, matching the enabling test.
                    e.Graphics.DrawString("Lábios:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                End If
            End If
        End If
        '*********************
        If count1 <= 62 Then
            ' Section 15 (teeth and gums) may start at row 62 or earlier.
            acabou(15) = "sim"

            ' Ten boxes enable the teeth and gums list, the longest of the fixed-limit lists. This
            ' is why its start limit is the lowest, row 62.
            If CheckBox191.Checked Or CheckBox190.Checked Or CheckBox189.Checked Or _
            CheckBox188.Checked Or CheckBox246.Checked Or CheckBox187.Checked Or CheckBox186.Checked Or _
            CheckBox185.Checked Or CheckBox112.Checked Or CheckBox247.Checked Then
                If pri(15) <> "foi" Then
                    parouno = "15"
                    ' parouno and pri(15) are set together before the teeth list is drawn.
                    pri(15) = "foi"


                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' With all ten boxes checked and a start at row 62, the header is on 62, the
                    ' items on 63 to 72, and the next section may start at 74.
                    e.Graphics.DrawString("Dentes e gengivas:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    ' CheckBox246 and CheckBox112 sit among the 18x boxes in both the enabling
                    ' test and the print order, so the printed order follows the code, not the box
                    ' numbers.
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If
        '************************
        If count1 <= 66 Then
            ' Section 16 may start at row 66 or earlier and uses the same two-row layout as the
            ' bruxism line.
            acabou(16) = "sim"

            ' The throat answer uses the same combined test as the bruxism line: it prints only
            ' while pri(16) is unset and ComboBox7 has text.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                parouno = "16"
                pri(16) = "foi"


                spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                count1 += 1
                ' ComboBox7's text follows "Garganta " directly, with no question mark or colon
                ' between them.
                e.Graphics.DrawString("Garganta " & ComboBox7.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                linha = linha + 20
                ' This second increment leaves the blank row after the throat answer.
                count1 += 1
            End If
        End If
        '***************************
        paradiminuir = 56
        ' Each unchecked box raises the row limit of the sweating section by one, so the limit is
        ' 56 plus the number of unchecked boxes. Each checked box costs one row, so the last item
        ' always lands by row 69. For example, with 3 of the 14 boxes checked the limit is 67. The
        ' section may then start at row 66 at the latest, with its items on rows 67 to 69.
        If CheckBox198.Checked = False Then paradiminuir = paradiminuir + 1
        ' Each of these lines adds one to paradiminuir independently. The box order here does not
        ' matter, because only the count of unchecked boxes affects the limit.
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

        ' acabou(17) is set as soon as the row check passes, even when no box is checked and
        ' nothing is drawn.
        If count1 < paradiminuir Then
            acabou(17) = "sim"

            ' The enabling test lists the same 14 boxes as the limit calculation above. Keeping
            ' the two lists in step keeps the row bound true.
            If CheckBox198.Checked Or CheckBox197.Checked Or CheckBox196.Checked Or _
             CheckBox195.Checked Or CheckBox194.Checked Or CheckBox193.Checked Or CheckBox104.Checked Or CheckBox203.Checked Or _
             CheckBox202.Checked Or CheckBox201.Checked Or CheckBox200.Checked Or CheckBox199.Checked Or CheckBox192.Checked Or CheckBox103.Checked Then
                ' The sweating list prints at most once. A later call that passes the row check
                ' still sets acabou(17) but draws nothing.
                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"


                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The sweating heading takes the entry row. With all 14 boxes checked the
                    ' limit is 56, so the list may start at row 55 at the latest, with its items
                    ' on 56 to 69.
                    e.Graphics.DrawString("Transpiração:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox201.Checked = True Then
                        ' This is one of the longest single-line items. Because it is drawn at a
                        ' point rather than into a rectangle, it is not wrapped at the right
                        ' margin.
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                    ' CheckBox192 and CheckBox103 are printed last, after the 20x boxes, matching
                    ' their place in both the limit count and the enabling test.
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If


                End If
            End If
        End If

        If count1 <= 68 Then
            ' Section 18 (sleep) may start at row 68 or earlier. Each of its three answers is
            ' drawn only if it has text.
            acabou(18) = "sim"

            ' The sleep section is entered when any of its three answers has text. Each answer is
            ' then tested again and drawn only if it has text.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                ' Trace with all three answers and entry row c: bedtime on c, with count1 at c+2;
                ' "Dorme rapidamente?" on c+2, with count1 at c+3; "Como é teu sono?" on c+4, with
                ' count1 at c+5.
                If pri(18) <> "foi" Then
                    ' The bedtime answer takes two rows, the second left blank.
                    If TextBox6.Text <> "" Then
                        parouno = "18"

                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        ' pri(18) is set inside each answer branch. The outer test guarantees that
                        ' at least one answer has text, so by the end of this block pri(18) is
                        ' "foi".
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20
                        count1 += 1
                    End If
                    ' This answer takes one row: count1 advances once before drawing, and no blank
                    ' row follows.
                    If dormerapid.Text <> "" Then
                        parouno = "18"

                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        ' linha grows here, but count1 was advanced only once, before the draw.
                        linha = linha + 20

                    End If
                    ' count1 advances and spaceDiff is taken again from the new value, so this
                    ' answer sits one row below a blank row, and one more row is taken after it.
                    If comodorm.Text <> "" Then
                        parouno = "18"

                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        pri(18) = "foi"
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        ' The sleep-quality answer is drawn at the second spaceDiff, one row below
                        ' the row that was taken first.
                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1
                    End If
                End If
            End If
        End If


        '*************************************

        If count1 <= 65 Then
            ' Section 19 (dreams) may start at row 65 or earlier.
            acabou(19) = "sim"

            ' The dreams section is entered when either answer has text. The two answers use
            ' different row patterns, set out below.
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then

                ' Trace with both answers and entry row c: "Sonha?" on c+1, then "Como são seus
                ' sonhos?" directly below it on c+2, leaving count1 at c+3. With only the second
                ' answer, it is drawn on c.
                If pri(19) <> "foi" Then
                    ' count1 advances before spaceDiff is taken, so this answer has a blank row
                    ' before it and none after.
                    If sonh.Text <> "" Then

                        parouno = "19"

                        ' pri(19) is set in each branch that draws, so the dreams block is marked
                        ' as printed only when at least one answer was actually drawn.
                        pri(19) = "foi"
                        count1 += 1
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Sonha? " & sonh.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1
                    End If


                    ' This answer is drawn on the current row and takes one row.
                    If comosaosonhos.Text <> "" Then

                        parouno = "19"

                        pri(19) = "foi"

                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)

                        ' After the dreams answer, count1 moves on one row with no blank row after
                        ' it.
                        linha = linha + 20

                        count1 += 1
                    End If

                End If
            End If
        End If

        '*****************************
        If count1 <= 67 Then
            ' Section 20 (appetite) may start at row 67 or earlier.
            acabou(20) = "sim"

            ' The appetite section is entered when any of the three combo boxes has text.
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then


                ' Trace with all three answers and entry row c: "Tem um bom apetite?" on c+1 at
                ' the left margin, "Come muito?" on the same row at x 360, and the digestion
                ' answer on c+3, leaving count1 at c+4.
                If pri(20) <> "foi" Then
                    ' The appetite answer has one blank row before it and one after it.
                    If ComboBox14.Text <> "" Then

                        parouno = "20"
                        pri(20) = "foi"
                        ' This increment makes the blank row before the appetite answer.
                        count1 += 1
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1

                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        ' This third increment leaves the blank row after the appetite answer.
                        ' Because of it, the digestion line lands two rows below the appetite
                        ' answer.
                        count1 += 1

                    End If
                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"


                        ' This answer reuses the spaceDiff of the appetite answer at absolute x 360,
                        ' not offset by leftMargin, so it shares that answer's row. When ComboBox14
                        ' is empty it takes a row of its own.
                        If ComboBox14.Text = "" Then
                            ' Without an appetite answer, "Come muito?" takes the current row
                            ' itself and moves count1 on, so it appears at x 360 on a row with
                            ' nothing at the left margin.
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        ' x 360 is an absolute page position. With a left margin of 100, the
                        ' second question starts 260 units to the right of the first.
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, fnt9n, Brushes.Black, 360, spaceDiff, New StringFormat)
                        linha = linha + 20

                    End If
                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"


                        ' spaceDiff is recomputed here, so the digestion answer never shares a row
                        ' with the two answers above it.
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))

                        ' This is drawn on the current row, and then one row is taken.
                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1
                    End If
                End If
            End If
        End If

        '*****************************
        If count1 <= 66 Then
            ' Section 21 (thirst) may start at row 66 or earlier.
            acabou(21) = "sim"

            ' The thirst section is entered when any of ComboBox17, 18 or 20 has text. With all
            ' three, the rows match the appetite trace: two answers on c+1 and the third on c+3.
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then


                If pri(21) <> "foi" Then
                    ' The layout matches the appetite block: a blank row before the thirst answer
                    ' and one after it.
                    If ComboBox17.Text <> "" Then

                        parouno = "21"
                        ' pri(21) is set in each answer branch, as in the appetite block.
                        pri(21) = "foi"
                        count1 += 1
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1

                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1

                    End If
                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"


                        ' This shares the row of the thirst answer at absolute x 360, in the same
                        ' way as the appetite line above.
                        If ComboBox17.Text = "" Then
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        ' Like the appetite line, this answer is placed at absolute x 360, not
                        ' offset by leftMargin.
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, fnt9n, Brushes.Black, 360, spaceDiff, New StringFormat)
                        linha = linha + 20

                    End If
                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"


                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))

                        ' The final thirst answer is drawn at the left margin on the current row,
                        ' and count1 then moves on by one.
                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1
                    End If
                End If
            End If
        End If

        '*****************************
        If count1 <= 66 Then
            ' Section 22 (hearing) may start at row 66 or earlier, with the same layout as the
            ' appetite block.
            acabou(22) = "sim"

            ' The hearing section is entered when ComboBox22, senteouvidu or quesenteouvidos has
            ' text.
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then


                If pri(22) <> "foi" Then
                    If ComboBox22.Text <> "" Then

                        parouno = "22"
                        pri(22) = "foi"
                        ' The blank row before the hearing answer comes from this increment. The
                        ' answer itself then sits on the following row.
                        count1 += 1
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1

                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1

                    End If
                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"


                        ' This second answer shares the hearing answer's row, but at leftMargin +
                        ' 360, so unlike the appetite and thirst lines it moves with the left
                        ' margin.
                        If ComboBox22.Text = "" Then
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, fnt9n, Brushes.Black, leftMargin + 360, spaceDiff, New StringFormat)
                        linha = linha + 20

                    End If
                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"


                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))

                        ' The last hearing answer takes the current row at the left margin, and
                        ' count1 then moves on by one.
                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1
                    End If

                End If
            End If
        End If

        '*********************
        If count1 <= 66 Then
            ' Section 23 (sight) may start at row 66 or earlier.
            acabou(23) = "sim"

            ' The sight section is entered when ComboBox25, algoolhos or sentenosolhos has text,
            ' and it follows the same three-row pattern as appetite.
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then


                If pri(23) <> "foi" Then
                    If ComboBox25.Text <> "" Then

                        parouno = "23"
                        pri(23) = "foi"
                        ' The blank row before the sight answer comes from this increment, and the
                        ' answer itself then sits on the following row.
                        count1 += 1
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1

                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20

                        count1 += 1

                    End If
                    If algoolhos.Text <> "" Then

                        parouno = "23"
                        pri(23) = "foi"

                        ' This shares the sight answer's row at absolute x 360.
                        If ComboBox25.Text = "" Then
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        ' This shares the sight answer's row at absolute x 360, the same position
                        ' the appetite and thirst sections use.
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, fnt9n, Brushes.Black, 360, spaceDiff, New StringFormat)
                        linha = linha + 20

                    End If
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        ' The final sight answer is drawn on the current row at the left margin,
                        ' and count1 then moves on by one.
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        linha = linha + 20
                        count1 += 1
                    End If

                End If
            End If
        End If
        '***********************
        paradiminuir = 42
        ' The speech limit is 42 plus the number of unchecked boxes, so the last item always lands
        ' by row 51.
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
        ' With all ten speech boxes checked the limit is 42, so the speech list may start at row
        ' 41 at the latest, with its items on rows 42 to 51.
        If count1 < paradiminuir Then
            acabou(24) = "sim"

            ' The enabling test covers the same ten boxes as the limit count above.
            If CheckBox87.Checked Or CheckBox88.Checked Or _
            CheckBox90.Checked Or CheckBox89.Checked Or CheckBox91.Checked Or CheckBox99.Checked Or CheckBox100.Checked _
            Or CheckBox105.Checked Or CheckBox102.Checked Or CheckBox101.Checked Then

                If pri(24) <> "foi" Then
                    parouno = "24"

                    ' pri(24) is set before the speech list is drawn.
                    pri(24) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The speech heading takes the entry row, and the items follow in the order
                    ' 87, 88, 90, 89, 91, 99, 100, 105, 102, 101.
                    e.Graphics.DrawString("Fala:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If
        '********************************************************************************
        paradiminuir = 55
        ' The breathing limit is 55 plus the number of unchecked boxes among 17, so the last item
        ' lands by row 71. CheckBox206 takes two rows, which this count does not include.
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
        ' With all 17 breathing boxes checked the limit is 55. A start at row 54 puts the items on
        ' 55 to 71, and CheckBox206's second line pushes the last one to 72.
        If count1 < paradiminuir Then
            acabou(25) = "sim"

            ' CheckBox206 comes last in this test but is printed between 205 and 95 below. The
            ' order in the test does not affect what is printed.
            If CheckBox96.Checked Or CheckBox148.Checked Or CheckBox147.Checked Or CheckBox93.Checked Or _
            CheckBox94.Checked Or CheckBox98.Checked Or CheckBox97.Checked Or CheckBox146.Checked Or _
            CheckBox92.Checked Or CheckBox205.Checked Or CheckBox95.Checked Or CheckBox151.Checked Or _
            CheckBox150.Checked Or CheckBox149.Checked Or CheckBox208.Checked Or CheckBox207.Checked Or CheckBox206.Checked Then


                If pri(25) <> "foi" Then
                    parouno = "25"


                    ' pri(25) is set before the breathing list is drawn.
                    pri(25) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The breathing heading takes the entry row. The items follow on the next rows
                    ' in the order of the If blocks below.
                    e.Graphics.DrawString("Respiração:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox206.Checked = True Then
                        ' The first half of the long asthma description sits on the current row,
                        ' and the second half goes on the row after it.
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        ' The long asthma description is split by hand over two draw calls, so
                        ' this box costs two rows.
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If
        '************************************************************************************************
        paradiminuir = 42

        ' The stool limit is 42 plus the number of unchecked boxes among 11, so the last item
        ' lands by row 52.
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

        ' With all 11 stool boxes checked the limit is 42, so the list may start at row 41 at the
        ' latest, with its items on 42 to 52.
        If count1 < paradiminuir Then
            acabou(26) = "sim"

            ' The enabling test covers the same 11 boxes as the limit count above.
            If CheckBox209.Checked Or CheckBox111.Checked Or CheckBox110.Checked Or CheckBox109.Checked Or _
            CheckBox108.Checked Or CheckBox107.Checked Or CheckBox214.Checked Or CheckBox213.Checked Or _
            CheckBox212.Checked Or CheckBox106.Checked Or CheckBox210.Checked Then


                If pri(26) <> "foi" Then
                    parouno = "26"


                    pri(26) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The stool heading takes the entry row. The items follow in the order 209,
                    ' 111, 110, 109, 108, 107, 214, 213, 212, 106, 210.
                    e.Graphics.DrawString("Fezes:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If

        '******************
        paradiminuir = 42

        ' The urine limit is 42 plus the number of unchecked boxes among 10, so the last item
        ' lands by row 51.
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
        '*********
        If count1 < paradiminuir Then
            acabou(27) = "sim"

            ' The enabling test covers the same ten boxes as the limit count above.
            If CheckBox129.Checked Or CheckBox128.Checked Or CheckBox127.Checked Or CheckBox126.Checked Or _
             CheckBox113.Checked Or CheckBox125.Checked Or CheckBox124.Checked Or _
              CheckBox123.Checked Or CheckBox122.Checked Or CheckBox215.Checked Then
                If pri(27) <> "foi" Then
                    parouno = "27"


                    pri(27) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The urine heading takes the entry row. CheckBox113 is printed fifth, between
                    ' 126 and 125.
                    e.Graphics.DrawString("Urina:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If

        '******************
        paradiminuir = 56
        ' The menstruation limit is 56 plus the number of unchecked boxes among 15, so the last
        ' item lands by row 70.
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
        ' With all 15 menstruation boxes checked the limit is 56, so the list may start at row 55
        ' at the latest, with its items on 56 to 70.
        If count1 < paradiminuir Then
            acabou(28) = "sim"

            ' The enabling test covers the same 15 boxes as the limit count above.
            If CheckBox137.Checked Or CheckBox136.Checked Or CheckBox249.Checked Or CheckBox130.Checked Or _
            CheckBox132.Checked Or CheckBox133.Checked Or CheckBox218.Checked Or CheckBox135.Checked Or _
            CheckBox221.Checked Or CheckBox220.Checked Or CheckBox219.Checked Or CheckBox223.Checked Or _
            CheckBox224.Checked Or CheckBox225.Checked Or CheckBox211.Checked Then
                If pri(28) <> "foi" Then
                    parouno = "28"


                    pri(28) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The menstruation heading takes the entry row, and the items follow in the
                    ' order of the If blocks below.
                    e.Graphics.DrawString("Menstruação:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If
        '******************
        paradiminuir = 67

        ' The leucorrhoea limit is 67 plus the number of unchecked boxes among 5, so the last item
        ' lands by row 71.
        If CheckBox227.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox226.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox228.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox222.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox131.Checked = False Then paradiminuir = paradiminuir + 1
        '*********
        If count1 < paradiminuir Then
            acabou(29) = "sim"

            ' The enabling test covers the same five boxes as the limit count above.
            If CheckBox227.Checked Or CheckBox226.Checked Or CheckBox228.Checked Or _
            CheckBox222.Checked Or CheckBox131.Checked Then
                If pri(29) <> "foi" Then
                    parouno = "29"


                    pri(29) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The leucorrhoea heading takes the entry row, and the items follow in the
                    ' order 227, 226, 228, 222, 131.
                    e.Graphics.DrawString("Leucorréia:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If

        '******************************************
        paradiminuir = 63

        ' The hiccup and vomiting limit is 63 plus the number of unchecked boxes among 9, so the
        ' last item lands by row 71.
        If CheckBox232.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox231.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox230.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox229.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox216.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox235.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox234.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox233.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox217.Checked = False Then paradiminuir = paradiminuir + 1
        ' With all nine hiccup and vomiting boxes checked the limit is 63, so the list may start
        ' at row 62 at the latest, with its items on 63 to 71.
        If count1 < paradiminuir Then
            acabou(30) = "sim"

            ' The enabling test covers the same nine boxes as the limit count above.
            If CheckBox232.Checked Or CheckBox231.Checked Or _
            CheckBox230.Checked Or CheckBox229.Checked Or CheckBox216.Checked Or CheckBox235.Checked Or _
             CheckBox234.Checked Or CheckBox233.Checked Or CheckBox217.Checked Then
                If pri(30) <> "foi" Then
                    parouno = "30"


                    pri(30) = "foi"


                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The heading takes the entry row. The four hiccup and belching items print
                    ' before the five vomiting items.
                    e.Graphics.DrawString("Soluço, arroto e vômito:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If
            End If
        End If


        '******************************************
        paradiminuir = 66

        ' The smell limit is 66 plus the number of unchecked boxes among 6, so the last item lands
        ' by row 71.
        If CheckBox241.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox240.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox239.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox238.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox237.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox236.Checked = False Then paradiminuir = paradiminuir + 1
        ' With all six smell boxes checked the limit is 66, so the list may start at row 65 at the
        ' latest, with its items on 66 to 71.
        If count1 < paradiminuir Then
            acabou(31) = "sim"

            ' The enabling test covers the same six boxes as the limit count above.
            If CheckBox241.Checked Or CheckBox240.Checked Or CheckBox239.Checked Or _
            CheckBox238.Checked Or CheckBox237.Checked Or CheckBox236.Checked Then
                If pri(31) <> "foi" Then
                    parouno = "31"


                    pri(31) = "foi"


                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The smell heading takes the entry row, and the items follow in the order 241
                    ' down to 236.
                    e.Graphics.DrawString("Olfação:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                End If

            End If
        End If
        '****************************
        paradiminuir = 42

        ' The vertigo limit is 42 plus the number of unchecked boxes among 6, so the last item
        ' lands by row 47. CheckBox245 takes two rows.
        If CheckBox245.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox242.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox204.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox243.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox244.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox251.Checked = False Then paradiminuir = paradiminuir + 1
        ' With all six vertigo boxes checked the limit is 42, so the list may start at row 41 at
        ' the latest, with its items on 42 to 48, counting the two rows of CheckBox245.
        If count1 < paradiminuir Then
            acabou(32) = "sim"

            ' The enabling test covers the same six boxes as the limit count above.
            If CheckBox245.Checked Or CheckBox242.Checked Or CheckBox204.Checked Or CheckBox243.Checked Or _
             CheckBox244.Checked Or CheckBox251.Checked Then
                If pri(32) <> "foi" Then
                    parouno = "32"


                    pri(32) = "foi"

                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The vertigo heading takes the entry row. CheckBox245's two-row entry prints
                    ' first, so every later item moves down one extra row when it is checked.
                    e.Graphics.DrawString("Vertigens:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox245.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        ' This is the second half of a hand-split line, on the next row.
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                End If
            End If
        End If

        '***************************
        If count1 <= 66 Then
            ' Section 33 may start at row 66 or earlier and uses the two-row layout of single
            ' answers.
            acabou(33) = "sim"

            ' The pregnancy answer prints only while pri(33) is unset and ComboBox31 has text. The
            ' duration below is tested only inside this branch, so it never prints without a
            ' pregnancy answer.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                parouno = "33"
                pri(33) = "foi"

                spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))

                count1 += 1
                ' The pregnancy answer sits on the entry row c, and count1 moves to c+2, leaving a
                ' blank row.
                e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                linha = linha + 20
                count1 += 1
                ' Trace: the duration answer is drawn on c+2 at absolute x 300, and count1 ends at
                ' c+4. It therefore appears below the blank row, not beside the pregnancy answer.
                If TextBox20.Text <> "" Then
                    parouno = "33"


                    pri(33) = "foi"
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))

                    count1 += 1
                    e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, fnt9n, Brushes.Black, 300, spaceDiff, New StringFormat)
                    linha = linha + 20
                    count1 += 1
                End If

            End If
        End If
        '*****************************************************************************************
        If count1 <= 64 And pri(34) <> "foi" Then

            Dim printAreaManualSizeF1 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)

            ' One row is skipped, the symptoms y is taken from the next row, and one more row is
            ' skipped. The y here leaves out topMargin, which is 0.
            count1 += 1
            ' Trace from entry row c: count1 becomes c+1, the symptoms y is taken for row c+1, and
            ' count1 becomes c+2 before the clamp below.
            spaceDiff = count1 * fnt9n.GetHeight(e.Graphics)
            count1 += 1

            ' This forces the following rows to start at row 9 or later. The symptoms text itself
            ' is drawn at the y taken before the clamp.
            If count1 < 9 Then
                count1 = 9
            End If
            ' acabou(34) is set whether or not the symptom list has items. pri(34) is set only
            ' when it has items, so an empty list leaves this block free to run on a later call.
            acabou(34) = "sim"
            ' The symptoms text and its row reservation happen only when the list has items. An
            ' empty list leaves count1 as it was after the skip and the clamp.
            If sintomaspaciente.Items.Count <> 0 Then

                parouno = "34"

                ' pri(34) is set here, inside the non-empty test, which is why an empty symptom
                ' list does not mark the block as printed.
                pri(34) = "foi"
                unir.Text = ""
                unun = ""
                ' Items(0) is safe to read here because the list was checked to be non-empty. Only
                ' this first entry is tested for empty text.
                If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                    unun = sintomaspaciente.Items(0).SubItems(0).Text
                End If
                ' Entries from index 1 on are appended after ", " even when their text is empty.
                For i As Integer = 1 To sintomaspaciente.Items.Count - 1
                    unun = unun & ", " & sintomaspaciente.Items(i).SubItems(0).Text
                Next
                unir.Text = unun
                ' Eleven rows are reserved for the wrapped symptom list before the length estimate
                ' adds more.
                count1 += 1
                ' Trace from entry row c of at least 9: the text is drawn at row c+1, and count1
                ' goes from c+2 to c+13 before the length estimate is added.
                count1 += 10
                ' The rectangle starts exactly at the symptoms y, with no extra drop, and spans
                ' the full margin height, so the wrapped text is not cut off at the reserved rows.
                Dim printAreaManualRectangle41 As New RectangleF(e.MarginBounds.Left, spaceDiff, e.MarginBounds.Width, e.MarginBounds.Height)
                e.Graphics.MeasureString("Outros sintomas: " & unir.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                e.Graphics.DrawString("Outros sintomas: " & unir.Text, fnt9n, Brushes.Black, printAreaManualRectangle41, st)
                spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                ' This estimate subtracts one. A 300-character list adds Int(3.33) - 1 = 2 rows
                ' and a 120-character list adds 0. Anything under 90 characters adds 2. With the
                ' 11 rows above, the totals are 13, 11 and 13.
                If Int(Len(unir.Text) / 90) > 0 Then
                    count1 += CInt(Int(Len(unir.Text) / 90) - 1)
                Else
                    count1 += 2
                End If
            End If
            ' unir is cleared whether or not the list had items, so the face block and later
            ' blocks start from an empty scratch text.
            unir.Text = ""
        End If
        '*****************************************************

        paradiminuir = 25
        ' The face limit starts at 25 and gains one for each of the 26 boxes counted here that is
        ' unchecked, so with none checked the face section may start at row 50.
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


        '*****
        If CheckBox256.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox255.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox254.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox253.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox80.Checked = False Then paradiminuir = paradiminuir + 1
        '*****
        If count1 < paradiminuir Then
            ' This is the same minimum start row of 9 as the symptoms block.
            If count1 < 9 Then
                count1 = 9
            End If
            acabou(35) = "sim"

            ' The enabling test includes all 26 boxes counted for the limit, listed in a different
            ' order.
            If CheckBox67.Checked Or CheckBox66.Checked Or CheckBox65.Checked Or _
           CheckBox70.Checked Or CheckBox253.Checked Or CheckBox254.Checked Or CheckBox255.Checked Or _
                      CheckBox256.Checked Or CheckBox69.Checked Or CheckBox68.Checked Or _
                      CheckBox73.Checked Or CheckBox72.Checked Or CheckBox71.Checked Or _
                      CheckBox76.Checked Or CheckBox75.Checked Or CheckBox74.Checked Or _
                      CheckBox79.Checked Or CheckBox78.Checked Or CheckBox77.Checked Or _
                      CheckBox84.Checked Or CheckBox83.Checked Or CheckBox82.Checked Or CheckBox81.Checked Or _
                      CheckBox86.Checked Or CheckBox85.Checked Or CheckBox80.Checked Then
                ' The face list prints at most once. On later calls, passing the row check still
                ' clamps count1 to row 9 and sets acabou(35).
                If pri(35) <> "foi" Then
                    ' linhasshow reserves room for the face picture. After the list, count1 is
                    ' raised to at least 24 rows below the heading, so the next section starts
                    ' under the picture even when few boxes are checked.
                    linhasshow = count1 + 24
                    ' Trace from entry row c: linhasshow is c+24, the picture and the heading sit
                    ' on row c, the items run from row c+1, and count1 ends at the larger of c+2+k
                    ' and c+24 for k checked boxes.
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' pri(35) is set before the picture is drawn.
                    pri(35) = "foi"
                    ' The picture is drawn at its own size, 300 units right of the margin, with
                    ' its top on the heading row. The heading uses fnt10us, but rows are still
                    ' measured with fnt9n.
                    Using imgFace As Image = My.Resources.face
                        ' Using disposes the image right after it is drawn, so each call loads the
                        ' resource afresh.
                        e.Graphics.DrawImage(imgFace, leftMargin + 300, spaceDiff)
                    End Using
                    ' The heading is drawn after the picture, so where the two overlap the text is
                    ' painted on top of it.
                    e.Graphics.DrawString("Fisiognomonia:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    ' The first face item row follows the heading directly, with no blank row.
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If CheckBox67.Checked = True Then
                        e.Graphics.DrawString("Região 1 com edema", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox66.Checked = True Then
                        e.Graphics.DrawString("Região 1 escura", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox65.Checked = True Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox70.Checked = True Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox253.Checked = True Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox254.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox255.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox256.Checked = True Then
                        e.Graphics.DrawString("Região 5 com rugas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox69.Checked = True Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox68.Checked = True Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox73.Checked = True Then
                        e.Graphics.DrawString("Região 6 pálida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox72.Checked = True Then
                        e.Graphics.DrawString("Região 6 com rachaduras", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox71.Checked = True Then
                        e.Graphics.DrawString("Região 6 ressecada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox76.Checked = True Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox75.Checked = True Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox74.Checked = True Then
                        e.Graphics.DrawString("Região 7 pálida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox79.Checked = True Then
                        e.Graphics.DrawString("Região 7 com rachaduras", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox78.Checked = True Then
                        e.Graphics.DrawString("Região 7 ressecada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox77.Checked = True Then
                        e.Graphics.DrawString("Região 8 vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox84.Checked = True Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox83.Checked = True Then
                        e.Graphics.DrawString("Região 9 vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox82.Checked = True Then
                        e.Graphics.DrawString("Região 9 pálida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox81.Checked = True Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox80.Checked = True Then
                        e.Graphics.DrawString("Batimento das asas do nariz", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If
                    If CheckBox85.Checked = True Then
                        e.Graphics.DrawString("Orelhas pálidas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                    End If

                    ' When the list is longer than the picture, count1 already lies past
                    ' linhasshow and is left alone.
                    If count1 < linhasshow Then
                        ' With k checked boxes, count1 would be c+2+k, so the clamp applies
                        ' whenever fewer than 22 boxes are checked.
                        count1 = linhasshow
                    End If

                End If

            End If

            '*****************************************************

            paradiminuir = 3
            ' The tongue and eye-sign sections sit inside the face section's row check. When that
            ' check fails they are not considered on this call, and acabou(36) and acabou(37) keep
            ' their earlier values. The tongue limit is 3 plus the number of unchecked boxes among
            ' the 47 listed, so with none checked it is 50.
            If CheckBox4.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox3.Checked = False Then paradiminuir = paradiminuir + 1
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
            If CheckBox40.Checked = False Then paradiminuir = paradiminuir + 1
            If CheckBox44.Checked = False Then paradiminuir = paradiminuir + 1

            ' With all 47 tongue boxes checked the limit is 3, so the tongue section can then
            ' start only at row 2 or earlier. Each unchecked box raises the limit by one row.
            If count1 < paradiminuir Then
                acabou(36) = "sim"

                ' The enabling test covers the same 47 boxes as the limit count, in a different
                ' order.
                If CheckBox4.Checked Or CheckBox3.Checked Or _
                 CheckBox21.Checked Or CheckBox23.Checked Or CheckBox20.Checked Or _
                 CheckBox24.Checked Or CheckBox32.Checked Or CheckBox35.Checked Or CheckBox22.Checked Or _
                 CheckBox25.Checked Or CheckBox62.Checked Or CheckBox31.Checked Or CheckBox34.Checked Or _
                 CheckBox33.Checked Or CheckBox29.Checked Or CheckBox28.Checked Or CheckBox27.Checked Or _
                 CheckBox26.Checked Or CheckBox30.Checked Or CheckBox49.Checked Or CheckBox50.Checked Or _
                 CheckBox51.Checked Or CheckBox36.Checked Or CheckBox52.Checked Or CheckBox41.Checked Or _
                 CheckBox37.Checked Or CheckBox53.Checked Or CheckBox40.Checked Or CheckBox48.Checked Or _
                 CheckBox39.Checked Or CheckBox47.Checked Or CheckBox46.Checked Or CheckBox61.Checked Or _
                 CheckBox60.Checked Or CheckBox55.Checked Or CheckBox58.Checked Or CheckBox44.Checked Or _
                          CheckBox38.Checked Or _
                          CheckBox42.Checked Or CheckBox59.Checked Or _
                 CheckBox57.Checked Or CheckBox56.Checked Or CheckBox43.Checked Or _
                          CheckBox45.Checked Or CheckBox54.Checked Or CheckBox64.Checked Or CheckBox63.Checked Then
                    ' The tongue list prints at most once. pri(36) is set just below, after the
                    ' heading row is taken.
                    If pri(36) <> "foi" Then
                        ' The tongue heading is followed by a blank row. linhasshow then reserves
                        ' 20 rows past the first item row for the tongue picture.
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        ' Trace from entry row c: the heading and the picture sit on row c, and
                        ' count1 jumps to c+2. That leaves linhasshow at c+22, with the first item
                        ' on row c+2.
                        count1 += 2
                        pri(36) = "foi"
                        linhasshow = count1 + 20
                        ' The tongue picture is drawn 240 units right of the margin with its top
                        ' on the heading row.
                        Using imgLingua As Image = My.Resources.lingua2
                            ' Using disposes the tongue image right after it is drawn.
                            e.Graphics.DrawImage(imgLingua, leftMargin + 240, spaceDiff)
                        End Using
                        e.Graphics.DrawString("Língua:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        ' With k items, count1 ends at c+3+k before the clamp. Fewer than 19 items
                        ' are raised to c+22.
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        If CheckBox4.Checked = True Then
                            e.Graphics.DrawString("Pálida e úmida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox3.Checked = True Then
                            e.Graphics.DrawString("Pálida e seca", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox21.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox23.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox20.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox24.Checked = True Then
                            e.Graphics.DrawString("Centro da língua arroxeado", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox32.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox35.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox22.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox25.Checked = True Then
                            e.Graphics.DrawString("Centro da língua vermelho", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            ' Items are drawn in the order of the If blocks, which differs from
                            ' both the limit count and the enabling test.
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox62.Checked = True Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox31.Checked = True Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox34.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox33.Checked = True Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox29.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox28.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox27.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox26.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox30.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox49.Checked = True Then
                            e.Graphics.DrawString("Saburra cinza", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox50.Checked = True Then
                            e.Graphics.DrawString("Saburra seca e amarela", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox51.Checked = True Then
                            e.Graphics.DrawString("Saburra espessa no centro", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox36.Checked = True Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox52.Checked = True Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox41.Checked = True Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox37.Checked = True Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox53.Checked = True Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox40.Checked = True Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox48.Checked = True Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox39.Checked = True Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox47.Checked = True Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox46.Checked = True Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox61.Checked = True Then
                            e.Graphics.DrawString("Fissuras horizontais", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox60.Checked = True Then
                            e.Graphics.DrawString("Fissuras irregulares", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox55.Checked = True Then
                            e.Graphics.DrawString("Língua enrolada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox58.Checked = True Then
                            e.Graphics.DrawString("Língua desviada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox44.Checked = True Then
                            e.Graphics.DrawString("Língua trêmula", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox38.Checked = True Then
                            e.Graphics.DrawString("Língua rígida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox42.Checked = True Then
                            e.Graphics.DrawString("Lateral aumentada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox59.Checked = True Then
                            e.Graphics.DrawString("na área do estômago", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        '****************************

                        If CheckBox57.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e pálida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox56.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox43.Checked = True Then
                            e.Graphics.DrawString("Língua longa e vermelha", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox45.Checked = True Then
                            e.Graphics.DrawString("Língua com marcas de dentes", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox54.Checked = True Then
                            e.Graphics.DrawString("Língua ulcerada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox64.Checked = True Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox63.Checked = True Then
                            e.Graphics.DrawString("Coberta por feridas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        ' This clamp keeps the next section below the tongue picture when the list
                        ' is short.
                        If count1 < linhasshow Then
                            count1 = linhasshow
                        End If
                    End If

                End If
            End If

            '*****************************************************

            paradiminuir = 33
            ' The eye-sign limit is 33 plus the number of unchecked boxes among the 18 counted
            ' here.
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
            ' With all 18 eye-sign boxes checked the limit is 33, so the section may start at row
            ' 32 at the latest, which leaves room for its 14-row picture gap.
            If count1 < paradiminuir Then
                ' This is the same minimum start row of 9 as the face section.
                If count1 < 9 Then
                    count1 = 9
                End If
                acabou(37) = "sim"

                ' The enabling test covers the same 18 boxes as the limit count above.
                If CheckBox1.Checked Or CheckBox2.Checked Or _
                 CheckBox6.Checked Or CheckBox5.Checked Or CheckBox10.Checked Or CheckBox9.Checked Or _
                 CheckBox8.Checked Or CheckBox7.Checked Or CheckBox14.Checked Or CheckBox13.Checked Or _
                 CheckBox12.Checked Or CheckBox11.Checked Or CheckBox18.Checked Or CheckBox17.Checked Or _
                 CheckBox16.Checked Or CheckBox15.Checked Or CheckBox19.Checked Or CheckBox252.Checked Then

                    ' The eye-sign list prints at most once. A later call that passes the row
                    ' check still clamps count1 to row 9 and sets acabou(37).
                    If pri(37) <> "foi" Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        pri(37) = "foi"
                        ' The eye picture goes 150 units right of the margin on the heading row.
                        ' count1 then jumps 14 rows, so "Sinais dos olhos" and the list start
                        ' below the picture.
                        linhasshow = count1 + 11
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            ' Using disposes the iris image right after it is drawn.
                            e.Graphics.DrawImage(imgIris, leftMargin + 150, spaceDiff)
                        End Using
                        count1 += 14
                        ' The heading is drawn on the entry row, on top of the picture's top edge,
                        ' after count1 has already jumped ahead.
                        e.Graphics.DrawString("Olho segundo a MTC:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        ' Trace from entry row c: "Sinais dos olhos:" on c+14 and the first item
                        ' on c+15. With k items, count1 ends at c+16+k. With all 18 checked and a
                        ' start at row 32, the last item lands on row 64.
                        e.Graphics.DrawString("Sinais dos olhos:", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        count1 += 1
                        If CheckBox1.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox2.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox6.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox5.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox10.Checked = True Then
                            e.Graphics.DrawString("Esclera escura", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox9.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox7.Checked = True Then
                            e.Graphics.DrawString("Globo ocular protaído", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox14.Checked = True Then
                            e.Graphics.DrawString("Globo ocular afundado", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox13.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox12.Checked = True Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox11.Checked = True Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox18.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox17.Checked = True Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox16.Checked = True Then
                            e.Graphics.DrawString("Pálpebras escuras", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox15.Checked = True Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                        If CheckBox19.Checked = True Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                        If CheckBox252.Checked = True Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If


                End If
            End If
        End If

        '*****************************************************
        '******************************

        paradiminuir = 56
        ' Palpation points come in pairs of radio buttons, and a pair with neither set raises the
        ' limit by one. Each set pair prints one line. With 12 pairs the limit is 56 plus the
        ' number of unset pairs, so the last point line always lands by row 67.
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

        ' With all 12 Xi pairs set the limit is 56, so the section may start at row 55 at the
        ' latest, with its points on rows 56 to 67.
        If count1 < paradiminuir Then
            acabou(38) = "sim"

            ' Any one of the 24 buttons enables the Xi list. Within each pair, only one line is
            ' printed.
            If RadioButton86.Checked Or RadioButton87.Checked Or RadioButton88.Checked Or RadioButton89.Checked Or _
             RadioButton90.Checked Or RadioButton91.Checked Or RadioButton92.Checked Or RadioButton93.Checked Or _
             RadioButton94.Checked Or RadioButton95.Checked Or RadioButton96.Checked Or RadioButton97.Checked Or _
             RadioButton98.Checked Or RadioButton99.Checked Or RadioButton100.Checked Or RadioButton101.Checked Or _
             RadioButton102.Checked Or RadioButton103.Checked Or RadioButton104.Checked Or RadioButton105.Checked Or _
             RadioButton106.Checked Or RadioButton107.Checked Or RadioButton108.Checked Or RadioButton109.Checked Then
                If pri(38) <> "foi" Then
                    ' pri(38) is set before the Xi heading is drawn.
                    pri(38) = "foi"
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The heading takes the entry row, and the first point line follows directly
                    ' on the next row.
                    e.Graphics.DrawString("Palpação pontos Xi:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' In each pair, the first button prints "superficial" and the second prints
                    ' "profundo". A pair with neither set prints nothing.
                    If RadioButton86.Checked Or RadioButton87.Checked Then
                        ' If both buttons of a pair were set, only the superficial line would
                        ' print, because the Else branch runs only when the first button is unset.
                        If RadioButton86.Checked Then
                            e.Graphics.DrawString("P6 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("P6 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton88.Checked Or RadioButton89.Checked Then
                        If RadioButton88.Checked Then
                            e.Graphics.DrawString("PC4 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton90.Checked Or RadioButton91.Checked Then
                        If RadioButton90.Checked Then
                            e.Graphics.DrawString("C6 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("C6 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton92.Checked Or RadioButton93.Checked Then
                        If RadioButton92.Checked Then
                            e.Graphics.DrawString("BP8 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton94.Checked Or RadioButton95.Checked Then
                        If RadioButton94.Checked Then
                            e.Graphics.DrawString("F6 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("F6 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton96.Checked Or RadioButton97.Checked Then
                        If RadioButton96.Checked Then
                            e.Graphics.DrawString("R5 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("R5 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton98.Checked Or RadioButton99.Checked Then
                        If RadioButton98.Checked Then
                            e.Graphics.DrawString("IG7 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton100.Checked Or RadioButton101.Checked Then
                        If RadioButton100.Checked Then
                            e.Graphics.DrawString("TA7 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton102.Checked Or RadioButton103.Checked Then
                        If RadioButton102.Checked Then
                            e.Graphics.DrawString("ID6 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton104.Checked Or RadioButton105.Checked Then
                        If RadioButton104.Checked Then
                            e.Graphics.DrawString("E34 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("E34 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton106.Checked Or RadioButton107.Checked Then
                        If RadioButton106.Checked Then
                            e.Graphics.DrawString("VB36 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton108.Checked Or RadioButton109.Checked Then
                        If RadioButton108.Checked Then
                            e.Graphics.DrawString("B63 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B63 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                End If
            End If
        End If
        '**********************************************************************************

        paradiminuir = 56
        ' The Shu points follow the same pairing rule and the same bound of row 67 for the last
        ' line.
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
        ' The Shu limit counts 12 pairs. The pairing is not always two consecutive numbers: 61
        ' goes with 63, and 62 goes with 64.
        If count1 < paradiminuir Then
            acabou(39) = "sim"

            ' Any one of the 24 Shu buttons enables the list.
            If RadioButton61.Checked Or RadioButton63.Checked Or RadioButton62.Checked Or RadioButton64.Checked _
             Or RadioButton65.Checked Or RadioButton66.Checked Or RadioButton68.Checked Or RadioButton69.Checked _
             Or RadioButton76.Checked Or RadioButton77.Checked Or RadioButton74.Checked Or RadioButton75.Checked Or RadioButton72.Checked _
             Or RadioButton73.Checked Or RadioButton70.Checked Or RadioButton71.Checked Or RadioButton84.Checked Or RadioButton85.Checked _
             Or RadioButton82.Checked Or RadioButton83.Checked Or RadioButton80.Checked Or RadioButton81.Checked Or RadioButton78.Checked _
             Or RadioButton79.Checked Then

                If pri(39) <> "foi" Then

                    pri(39) = "foi"
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The Shu heading takes the entry row. The points print in the order B13, B14,
                    ' B15, B20, B18, B23, B25, B22, B27, B21, B19, B28.
                    e.Graphics.DrawString("Palpação pontos Shu:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If RadioButton61.Checked Or RadioButton63.Checked Then
                        ' RadioButton61 prints "superficial". RadioButton63, its partner, leads to
                        ' the "profundo" branch.
                        If RadioButton61.Checked Then
                            e.Graphics.DrawString("B13 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B13 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton62.Checked Or RadioButton64.Checked Then
                        If RadioButton62.Checked Then
                            e.Graphics.DrawString("B14 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B14 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton65.Checked Or RadioButton66.Checked Then
                        If RadioButton65.Checked Then
                            e.Graphics.DrawString("B15 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B15 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton68.Checked Or RadioButton69.Checked Then
                        If RadioButton68.Checked Then
                            e.Graphics.DrawString("B20 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B20 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton76.Checked Or RadioButton77.Checked Then
                        If RadioButton76.Checked Then
                            e.Graphics.DrawString("B18 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B18 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton74.Checked Or RadioButton75.Checked Then
                        If RadioButton74.Checked Then
                            e.Graphics.DrawString("B23 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B23 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton72.Checked Or RadioButton73.Checked Then
                        If RadioButton72.Checked Then
                            e.Graphics.DrawString("B25 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B25 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton70.Checked Or RadioButton71.Checked Then
                        If RadioButton70.Checked Then
                            e.Graphics.DrawString("B22 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B22 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton84.Checked Or RadioButton85.Checked Then
                        If RadioButton84.Checked Then
                            e.Graphics.DrawString("B27 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B27 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton82.Checked Or RadioButton83.Checked Then
                        If RadioButton82.Checked Then
                            e.Graphics.DrawString("B21 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B21 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If

                    If RadioButton80.Checked Or RadioButton81.Checked Then
                        If RadioButton80.Checked Then
                            e.Graphics.DrawString("B19 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B19 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton78.Checked Or RadioButton79.Checked Then
                        If RadioButton78.Checked Then
                            e.Graphics.DrawString("B28 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("B28 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                End If
            End If
        End If
        '***************************************************************
        paradiminuir = 56
        ' The Mo points follow the same pairing rule and the same bound of row 67 for the last
        ' line.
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
        ' The Mo limit counts 12 pairs of consecutive buttons, from 128/129 up to 168/169,
        ' skipping 134 to 151.
        If count1 < paradiminuir Then
            acabou(40) = "sim"

            ' Any one of the 24 Mo buttons enables the list.
            If RadioButton128.Checked Or RadioButton129.Checked Or RadioButton130.Checked Or RadioButton131.Checked Or _
             RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked Or _
             RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or RadioButton157.Checked Or _
             RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or RadioButton161.Checked Or _
             RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or RadioButton165.Checked Or _
             RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked Then
                If pri(40) <> "foi" Then
                    ' pri(40) is set before the Mo heading is drawn. The second Mo block further
                    ' down tests this same flag.
                    pri(40) = "foi"
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The Mo heading takes the entry row. The points print in the order P1, VC17,
                    ' VC14, F13, F14, VB25, E25, VC5, VC4, VC12, VB24, VC3.
                    e.Graphics.DrawString("Palpação pontos Mo:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If RadioButton128.Checked Or RadioButton129.Checked Then
                        If RadioButton128.Checked Then
                            e.Graphics.DrawString("P1 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton130.Checked Or RadioButton131.Checked Then
                        If RadioButton130.Checked Then
                            e.Graphics.DrawString("VC17 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton132.Checked Or RadioButton133.Checked Then
                        If RadioButton132.Checked Then
                            e.Graphics.DrawString("VC14 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton152.Checked Or RadioButton153.Checked Then
                        If RadioButton152.Checked Then
                            e.Graphics.DrawString("F13 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton154.Checked Or RadioButton155.Checked Then
                        If RadioButton154.Checked Then
                            e.Graphics.DrawString("F14 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton156.Checked Or RadioButton157.Checked Then
                        If RadioButton156.Checked Then
                            e.Graphics.DrawString("VB25 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton158.Checked Or RadioButton159.Checked Then
                        If RadioButton158.Checked Then
                            e.Graphics.DrawString("E25 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton160.Checked Or RadioButton161.Checked Then
                        If RadioButton160.Checked Then
                            e.Graphics.DrawString("VC5 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton162.Checked Or RadioButton163.Checked Then
                        If RadioButton162.Checked Then
                            e.Graphics.DrawString("VC4 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton164.Checked Or RadioButton165.Checked Then
                        If RadioButton164.Checked Then
                            e.Graphics.DrawString("VC12 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                    End If
                    If RadioButton166.Checked Or RadioButton167.Checked Then
                        If RadioButton166.Checked Then
                            e.Graphics.DrawString("VB24 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton168.Checked Or RadioButton169.Checked Then
                        If RadioButton168.Checked Then
                            e.Graphics.DrawString("VC3 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                End If
            End If
        End If
        '***************************************************************
        paradiminuir = 59
        ' In the left pulse, each organ has a strength pair (pleno e forte, fino e fraco) and a
        ' three-way beat count. Only the strength pairs move the limit, which is 59 plus the
        ' number of unset pairs. An organ prints a line only when both a strength and a count are
        ' chosen, so a count with no strength adds nothing under the heading.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton8.Checked = False And RadioButton9.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton10.Checked = False And RadioButton11.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton23.Checked = False And RadioButton24.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton21.Checked = False And RadioButton22.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton19.Checked = False And RadioButton20.Checked = False Then paradiminuir = paradiminuir + 1
        ' With all six strength pairs set the limit is 59, so the left pulse may start at row 58
        ' at the latest.
        If count1 < paradiminuir Then
            acabou(41) = "sim"

            ' This test includes the beat-count buttons, so a count chosen with no strength still
            ' prints the heading with no organ lines under it.
            If RadioButton1.Checked Or RadioButton2.Checked Or RadioButton4.Checked Or RadioButton5.Checked Or _
             RadioButton6.Checked Or RadioButton8.Checked Or RadioButton9.Checked Or RadioButton14.Checked Or _
             RadioButton15.Checked Or RadioButton13.Checked Or RadioButton10.Checked Or RadioButton11.Checked Or _
             RadioButton7.Checked Or RadioButton12.Checked Or RadioButton3.Checked Or RadioButton23.Checked Or _
             RadioButton24.Checked Or RadioButton29.Checked Or RadioButton30.Checked Or RadioButton28.Checked Or _
             RadioButton21.Checked Or RadioButton22.Checked Or RadioButton26.Checked Or RadioButton27.Checked Or _
             RadioButton25.Checked Or RadioButton19.Checked Or RadioButton20.Checked Or RadioButton17.Checked Or _
             RadioButton18.Checked Or RadioButton16.Checked Then

                If pri(41) <> "foi" Then

                    ' pri(41) is set before the left pulse heading is drawn.
                    pri(41) = "foi"
                    ' This leaves a blank row before the pulse heading. The first organ line goes
                    ' on the row right after the heading.
                    count1 += 1
                    ' Trace from entry row c: row c is left blank, the heading goes on c+1, and
                    ' count1 becomes c+2, which is the first organ line.
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    ' linha grows by 20 after the heading, but the organ lines are placed by
                    ' count1.
                    linha = linha + 20

                    ' Here spaceDiff is taken before drawing and count1 moves after, the reverse
                    ' order of the checkbox lists, with the same one row per line. For the small
                    ' intestine, RadioButton1 is pleno and 2 is fino. RadioButton4, 5 and 6 mean
                    ' more than five, four to five, and fewer than four beats.
                    If RadioButton1.Checked And RadioButton4.Checked Then
                        ' Each organ line takes its y from count1 and then advances it, so
                        ' consecutive matching lines stack one per row with no blank between
                        ' organs.
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton1.Checked And RadioButton5.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton1.Checked And RadioButton6.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton2.Checked And RadioButton4.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton2.Checked And RadioButton5.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton2.Checked And RadioButton6.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the gall bladder, RadioButton8 is pleno and 9 is fino. RadioButton14, 15
                    ' and 13 mean more than five, four to five, and fewer than four beats.
                    If RadioButton8.Checked And RadioButton14.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton8.Checked And RadioButton15.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton8.Checked And RadioButton13.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton9.Checked And RadioButton14.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton9.Checked And RadioButton15.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton9.Checked And RadioButton13.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the bladder, RadioButton10 is pleno and 11 is fino. RadioButton7, 12 and
                    ' 3 mean more than five, four to five, and fewer than four beats.
                    If RadioButton10.Checked And RadioButton7.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton10.Checked And RadioButton12.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton10.Checked And RadioButton3.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton11.Checked And RadioButton7.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton11.Checked And RadioButton12.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton11.Checked And RadioButton3.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the heart, RadioButton23 is pleno and 24 is fino. RadioButton29, 30 and
                    ' 28 mean more than five, four to five, and fewer than four beats.
                    If RadioButton23.Checked And RadioButton29.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton23.Checked And RadioButton30.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton23.Checked And RadioButton28.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton24.Checked And RadioButton29.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton24.Checked And RadioButton30.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton24.Checked And RadioButton28.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the liver, RadioButton21 is pleno and 22 is fino. RadioButton26, 27 and
                    ' 25 mean more than five, four to five, and fewer than four beats.
                    If RadioButton21.Checked And RadioButton26.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton21.Checked And RadioButton27.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton21.Checked And RadioButton25.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton22.Checked And RadioButton26.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton22.Checked And RadioButton27.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton22.Checked And RadioButton25.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the kidney, RadioButton19 is pleno and 20 is fino. RadioButton17, 18 and
                    ' 16 mean more than five, four to five, and fewer than four beats.
                    If RadioButton19.Checked And RadioButton17.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If

                    If RadioButton19.Checked And RadioButton18.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton19.Checked And RadioButton16.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton20.Checked And RadioButton17.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton20.Checked And RadioButton18.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton20.Checked And RadioButton16.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If


                End If
            End If
        End If
        '*****************************************************************
        paradiminuir = 59
        ' The right pulse follows the same rules as the left: the limit is 59 plus the number of
        ' unset strength pairs, and one line prints per organ with both a strength and a count.
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton36.Checked = False And RadioButton37.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton34.Checked = False And RadioButton35.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton53.Checked = False And RadioButton54.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton51.Checked = False And RadioButton52.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton49.Checked = False And RadioButton50.Checked = False Then paradiminuir = paradiminuir + 1
        ' With all six right-pulse strength pairs set the limit is 59, so this section may start
        ' at row 58 at the latest.
        If count1 < paradiminuir Then
            acabou(42) = "sim"

            ' Like the left pulse, this test includes the beat-count buttons, so the heading can
            ' print with no organ lines under it.
            If RadioButton38.Checked Or RadioButton39.Checked Or RadioButton44.Checked Or RadioButton45.Checked Or _
             RadioButton43.Checked Or RadioButton36.Checked Or RadioButton37.Checked Or RadioButton41.Checked Or _
             RadioButton42.Checked Or RadioButton40.Checked Or RadioButton34.Checked Or RadioButton35.Checked Or _
             RadioButton32.Checked Or RadioButton33.Checked Or RadioButton31.Checked Or RadioButton53.Checked Or _
             RadioButton54.Checked Or RadioButton59.Checked Or RadioButton60.Checked Or RadioButton58.Checked Or _
             RadioButton51.Checked Or RadioButton52.Checked Or RadioButton56.Checked Or RadioButton57.Checked Or _
             RadioButton55.Checked Or RadioButton49.Checked Or RadioButton50.Checked Or RadioButton47.Checked Or _
             RadioButton48.Checked Or RadioButton46.Checked Then

                If pri(42) <> "foi" Then

                    pri(42) = "foi"

                    ' This increment leaves a blank row before the right pulse heading. The
                    ' heading goes on the next row, and the first organ line follows it.
                    count1 += 1
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The right pulse heading uses fnt10us, as the left pulse heading does.
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    linha = linha + 20
                    ' For the large intestine, RadioButton38 is pleno and 39 is fino.
                    ' RadioButton44, 45 and 43 mean more than five, four to five, and fewer than
                    ' four beats.
                    If RadioButton38.Checked And RadioButton44.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton38.Checked And RadioButton45.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton38.Checked And RadioButton43.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton39.Checked And RadioButton44.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton39.Checked And RadioButton45.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton39.Checked And RadioButton43.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the stomach, RadioButton36 is pleno and 37 is fino. RadioButton41, 42
                    ' and 40 mean more than five, four to five, and fewer than four beats.
                    If RadioButton36.Checked And RadioButton41.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton36.Checked And RadioButton42.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton36.Checked And RadioButton40.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton37.Checked And RadioButton41.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton37.Checked And RadioButton42.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton37.Checked And RadioButton40.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the triple burner, RadioButton34 is pleno and 35 is fino. RadioButton32,
                    ' 33 and 31 mean more than five, four to five, and fewer than four beats.
                    If RadioButton34.Checked And RadioButton32.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton34.Checked And RadioButton33.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton34.Checked And RadioButton31.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton35.Checked And RadioButton32.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton35.Checked And RadioButton33.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton35.Checked And RadioButton31.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the lung, RadioButton53 is pleno and 54 is fino. RadioButton59, 60 and
                    ' 58 mean more than five, four to five, and fewer than four beats.
                    If RadioButton53.Checked And RadioButton59.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton53.Checked And RadioButton60.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton53.Checked And RadioButton58.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton54.Checked And RadioButton59.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton54.Checked And RadioButton60.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton54.Checked And RadioButton58.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    ' For the spleen-pancreas, RadioButton51 is pleno and 52 is fino.
                    ' RadioButton56, 57 and 55 mean more than five, four to five, and fewer than
                    ' four beats.
                    If RadioButton51.Checked And RadioButton56.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton51.Checked And RadioButton57.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton51.Checked And RadioButton55.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton52.Checked And RadioButton56.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton52.Checked And RadioButton57.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton52.Checked And RadioButton55.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If

                    ' For the pericardium, RadioButton49 is pleno and 50 is fino. RadioButton47,
                    ' 48 and 46 mean more than five, four to five, and fewer than four beats.
                    If RadioButton49.Checked And RadioButton47.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If

                    If RadioButton49.Checked And RadioButton48.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton49.Checked And RadioButton46.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton50.Checked And RadioButton47.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton50.Checked And RadioButton48.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If
                    If RadioButton50.Checked And RadioButton46.Checked Then
                        spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                        count1 += 1
                    End If

                End If
            End If
        End If

        '*******************************
        If count1 <= 55 Then
            ' acabou(40) is set again here whenever count1 is 55 or lower, whether or not the Mo
            ' list is printed by either block.
            acabou(40) = "sim"

            ' This is the same 24-button test as the first Mo block.
            If RadioButton128.Checked Or RadioButton129.Checked Or RadioButton130.Checked Or RadioButton131.Checked Or _
         RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked Or _
         RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or RadioButton157.Checked Or _
         RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or RadioButton161.Checked Or _
         RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or RadioButton165.Checked Or _
         RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked Then
                ' This block repeats the Mo palpation list. It tests and sets the same pri(40) as
                ' the block above, so it draws only when that block did not. Its bound is the
                ' fixed row 55 rather than the radio-pair count.
                If pri(40) <> "foi" Then
                    pri(40) = "foi"

                    ' The heading takes the current row, and the points follow in the same order
                    ' as in the first Mo block.
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    e.Graphics.DrawString("Palpação pontos Mo:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    If RadioButton128.Checked Or RadioButton129.Checked Then
                        If RadioButton128.Checked Then
                            e.Graphics.DrawString("P1 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton130.Checked Or RadioButton131.Checked Then
                        If RadioButton130.Checked Then
                            e.Graphics.DrawString("VC17 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton132.Checked Or RadioButton133.Checked Then
                        If RadioButton132.Checked Then
                            e.Graphics.DrawString("VC14 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton152.Checked Or RadioButton153.Checked Then
                        If RadioButton152.Checked Then
                            e.Graphics.DrawString("F13 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton154.Checked Or RadioButton155.Checked Then
                        If RadioButton154.Checked Then
                            e.Graphics.DrawString("F14 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton156.Checked Or RadioButton157.Checked Then
                        If RadioButton156.Checked Then
                            e.Graphics.DrawString("VB25 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton158.Checked Or RadioButton159.Checked Then
                        If RadioButton158.Checked Then
                            e.Graphics.DrawString("E25 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton160.Checked Or RadioButton161.Checked Then
                        If RadioButton160.Checked Then
                            e.Graphics.DrawString("VC5 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton162.Checked Or RadioButton163.Checked Then
                        If RadioButton162.Checked Then
                            e.Graphics.DrawString("VC4 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton164.Checked Or RadioButton165.Checked Then
                        If RadioButton164.Checked Then
                            e.Graphics.DrawString("VC12 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If

                    End If
                    If RadioButton166.Checked Or RadioButton167.Checked Then
                        If RadioButton166.Checked Then
                            e.Graphics.DrawString("VB24 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                    If RadioButton168.Checked Or RadioButton169.Checked Then
                        If RadioButton168.Checked Then
                            e.Graphics.DrawString("VC3 superficial", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            spaceDiff = topMargin + (count1 * fnt9n.GetHeight(e.Graphics))
                            count1 += 1
                        End If
                    End If
                End If

            End If
        End If

        '*****************************************************
        '*********************************
        Dim vaipararaum As String = "sim"
        ' The diagnosis and everything after it wait until acabou(7) through acabou(41) are all
        ' "sim". A single section still unset stops the rest.
        For av As Integer = 7 To 41
            ' An empty branch means "sim" passes. Any other value, including one never set, ends
            ' the scan.
            If acabou(av) = "sim" Then
            Else
                ' The scan stops at the first unset section, so vaipararaum does not say which
                ' later sections are also unset.
                vaipararaum = "nao"
                Exit For
            End If
        Next
        ' Each treatment point takes one row, so the start limit shrinks as the list grows. Five
        ' points give a limit of 44, and an empty list gives 49.
        paradiminuir = 49 - pontostratado.Items.Count

        ' The diagnosis block needs both room, below the limit set by the treatment count, and
        ' every section from 7 to 41 marked as finished.
        If count1 < paradiminuir And vaipararaum = "sim" Then
            ' acabou(44) is set whenever this check passes, including calls after the block has
            ' already been printed.
            acabou(44) = "sim"
            If pri(44) <> "foi" Then
                ' This leaves a blank row before the diagnosis heading.
                count1 += 1
                spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                ' pri(44) is set before any content test. Even with every diagnosis, objective and
                ' treatment empty, the block counts as drawn, and the auricular and chiropractic
                ' blocks may then run.
                pri(44) = "foi"
                ' The heading prints only when at least one of the three diagnosis texts has text.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    ' Trace from entry row c: the blank row is c, the heading goes on c+1, and
                    ' DIAG on c+2. DIAG2 follows on c+5 and the yin-yang text on c+8, leaving
                    ' count1 at c+10.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    count1 += 1
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    ' Each diagnosis text wraps within the margins but reserves a fixed 3 rows
                    ' whatever its length. The yin-yang text reserves 2.
                    If DIAG.Text <> "" Then
                        ' The rectangle spans the full margin height from this y, so wrapped text
                        ' beyond the 3 reserved rows overlaps whatever is drawn next.
                        Dim printAreaManualRectangle72 As New RectangleF(e.MarginBounds.Left, spaceDiff, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, fnt9n, Brushes.Black, printAreaManualRectangle72, st)

                        linha = linha + 20
                        count1 += 3
                        spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    End If
                    If DIAG2.Text <> "" Then
                        Dim printAreaManualRectangle73 As New RectangleF(e.MarginBounds.Left, spaceDiff, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, fnt9n, Brushes.Black, printAreaManualRectangle73, st)

                        linha = linha + 20
                        count1 += 3
                        spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim printAreaManualRectangle2 As New RectangleF(e.MarginBounds.Left, spaceDiff, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, fnt9n, Brushes.Black, printAreaManualRectangle2, st)

                        linha = linha + 20
                        count1 += 2
                        spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    End If
                End If
                ' This leaves a blank row before the objectives, whether or not a diagnosis was
                ' printed.
                count1 += 1
                spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                ' VB evaluates And before Or, so vaipararaum is tied only to objeyinyang. This
                ' code already runs under vaipararaum = "sim", so the heading prints when any of
                ' the three objectives has text.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And vaipararaum = "sim" Then
                    ' The objectives heading takes the current row. Each objective then reserves
                    ' its fixed rows, as the diagnoses do.
                    e.Graphics.DrawString("Objetivo:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    count1 += 1
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    ' Each objective reserves a fixed 3 rows, and the yin-yang objective reserves
                    ' 2, whatever the text length.
                    If obje1.Text <> "" Then
                        Dim printAreaManualRectangle74 As New RectangleF(e.MarginBounds.Left, spaceDiff, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, fnt9n, Brushes.Black, printAreaManualRectangle74, st)

                        linha = linha + 20
                        count1 += 3
                        spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then
                        Dim printAreaManualRectangle75 As New RectangleF(e.MarginBounds.Left, spaceDiff, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, fnt9n, Brushes.Black, printAreaManualRectangle75, st)

                        linha = linha + 20
                        count1 += 3
                        spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim printAreaManualRectangle4 As New RectangleF(e.MarginBounds.Left, spaceDiff, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, fnt9n, Brushes.Black, printAreaManualRectangle4, st)

                        linha = linha + 20
                        count1 += 2
                        spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    End If
                End If

                ' Each treatment line joins the first three columns of the item with " - ". Every
                ' item must carry at least three subitems, or reading SubItems(2) throws.
                If pontostratado.Items.Count - 1 >= 0 And vaipararaum = "sim" Then
                    count1 += 1
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    ' Trace: a blank row, then the treatment heading, then one row for each item
                    ' with text in its first column.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", fnt10us, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    count1 += 1
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    ' Items are printed in list order. The row limit above assumed one row per
                    ' item, including items that are skipped here.
                    For i As Integer = 0 To pontostratado.Items.Count - 1
                        If pontostratado.Items(i).SubItems(0).Text <> "" Then
                            ' Items whose first column is empty are skipped and take no row.
                            e.Graphics.DrawString((pontostratado.Items(i).SubItems(0).Text & " - " & pontostratado.Items(i).SubItems(1).Text & " - " & pontostratado.Items(i).SubItems(2).Text), fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                            count1 += 1
                            spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                        End If
                    Next

                End If
            End If

        End If
        '**************************************
        '*****************************************************
        If count1 < 65 And vaipararaum = "sim" And pri(44) = "foi" Then
            spaceDiff = count1 * fnt9n.GetHeight(e.Graphics)
            ' The auricular points print only after the diagnosis block has been drawn (pri(44))
            ' and while count1 is below 65.
            acabou(43) = "sim"
            ' The auricular lookup and the drawing happen at most once. Later calls that pass the
            ' check only set acabou(43).
            If pri(43) <> "foi" Then
                pri(43) = "foi"


                Dim sqlstring As String = ""
                ' The shared connection is closed and then reopened through AbrirBanco before the
                ' query, so the lookup does not run on a connection left in an earlier state.
                oDB.Close()
                AbrirBanco()
                sqlstring = ""
                ' This loads the auricular points whose nome starts with TextBox1.Text and whose
                ' busca equals tud.Text, ordered by ponto. Single quotes in both values are
                ' doubled inside the SQL string literals.
                sqlstring = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                ' The loop below reads oDataTable.Rows straight after this call, so
                ' CarregarDataSet is expected to leave the query result there.
                Call CarregarDataSet(sqlstring)
                unun = ""
                ' firston counts the rows read, so that only the first point is written without a
                ' leading separator.
                Dim firston As Integer = 1
                For Each oDataRow In oDataTable.Rows
                    ' Se a linha daTabela não é vazia
                    If oDataRow IsNot DBNull.Value Then

                        If firston = 1 Then
                            unun = CStr(oDataRow.Item("ponto"))
                        End If
                        If firston <> 1 Then
                            unun = unun + ", " + oDataRow.Item("ponto")
                        End If
                        ' Only the first row takes the ponto value alone, and every later row is
                        ' appended after ", ".
                        firston += 1
                    End If
                Next
                ' unir.Text carries the joined points to the draw and to the length estimate, as
                ' it does in the pain and symptoms blocks.
                unir.Text = unun
                ' When no rows match, nothing is drawn and no rows are used.
                If unun <> "" Then

                    ' Trace from entry row c: a blank row at c, the text at row c+1 plus 8 units,
                    ' and count1 at c+2 before the estimate is added.
                    count1 += 1
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))

                    count1 += 1

                    ' The rectangle spans the full margin height, so the wrapped list is not cut
                    ' off at the rows reserved for it.
                    Dim printAreaManualRectangle5 As New RectangleF(e.MarginBounds.Left, spaceDiff + 8.0F, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, fnt9n, printAreaManualSizeF, st, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, fnt9n, Brushes.Black, printAreaManualRectangle5, st)
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    ' This uses the same 90-character estimate, with a fixed 5 rows under 90
                    ' characters. The text itself starts 8 units below its row.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' For example, a 200-character list adds Int(2.22) = 2 rows, while a list
                        ' of 90 to 179 characters adds only 1, which is fewer than the fixed 5 for
                        ' a shorter list.
                        count1 += CInt(Int(Len(unir.Text) / 90))
                    Else
                        count1 += 5
                    End If
                End If
                ' unir is cleared after the auricular block so the next block that joins text
                ' starts empty.
                unir.Text = ""
            End If

        End If

        ' The chiropractic line needs the diagnosis block drawn and count1 at row 66 or earlier.
        If count1 <= 66 And vaipararaum = "sim" And pri(44) = "foi" Then
            ' unun is cleared before the chiropractic list is built and again after it.
            unun = ""
            acabou(45) = "sim"
            ' The chiropractic line prints at most once, and only after the diagnosis block has
            ' set pri(44).
            If pri(45) <> "foi" Then
                pri(45) = "foi"


                ' The first vertebra is taken as it is, even when empty. Later empty entries are
                ' skipped.
                If (Listquiro.Items.Count - 1) >= 0 Then
                    ' The first vertebra is read without an empty-text check, so an empty first
                    ' entry leaves unun empty and a later entry then starts with ", ".
                    Dim primeira As String = Listquiro.Items(0).SubItems(0).Text
                    unun = primeira
                    For ibs As Integer = 1 To (Listquiro.Items.Count - 1)
                        If Listquiro.Items(ibs).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items(ibs).SubItems(0).Text

                        End If
                    Next
                    ' Trace from entry row c: a blank row at c, the chiropractic line on c+1, and
                    ' count1 at c+2.
                    count1 += 1
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    ' The whole vertebra list is one DrawString at a point, so it stays on a
                    ' single line without wrapping.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)

                    linha = linha + 20

                End If
            End If
            unun = ""
        End If
        '*****************************************************
        If count1 <= 55 And vaipararaum = "sim" Then
            ' The consent block requires count1 at row 55 or earlier. It spans 17 rows, so when it
            ' starts at row 55 its last line falls on row 71.
            acabou(46) = "sim"

            ' The consent block also waits for acabou(7) through acabou(45), a wider range than
            ' the diagnosis check above.
            Dim vaipararaum2 As String = "sim"
            ' This range also covers 42 to 45, so the consent block waits for the right pulse, the
            ' auricular points, the diagnosis and the chiropractic line, on top of the sections
            ' checked above.
            For av2 As Integer = 7 To 45
                If acabou(av2) = "sim" Then

                Else
                    vaipararaum2 = "nao"
                    Exit For
                End If
            Next
            ' acabou(46) is set even when this wider scan fails, so the consent block is tried
            ' again on the next call that passes the row check.
            If vaipararaum2 = "sim" Then
                If pri(46) <> "foi" Then
                    ' pula is not declared here. It is set to "nao" only on the call that prints
                    ' the consent block.
                    pula = "nao"
                    pri(46) = "foi"
                    ' Trace from entry row c: two blank rows, then the three consent lines on c+2,
                    ' c+3 and c+4.
                    count1 += 2
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))

                    '*****************
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))


                    count1 += 1
                    ' The consent text is split by hand into three lines on consecutive rows.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    count1 += 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    ' Four rows of space come before the place-and-date line, and six before the
                    ' signature line.
                    count1 += 4
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", fnt9n, Brushes.Black, leftMargin, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    ' This jump puts the signature rule on row c+15, with the label directly under
                    ' it on c+16.
                    count1 += 6

                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))


                    ' The signature line is centred on the full page width (PageBounds), not on
                    ' the margins. On an 850-wide page, a 150-wide string starts at x 350.
                    tamanhoString = e.Graphics.MeasureString("_______________________", fnt9n, e.PageBounds.Width)
                    ' tamanhoString and x are not declared here. Each is recomputed for the rule
                    ' and again for the label, so the two are centred independently.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("_______________________", fnt9n, Brushes.Black, x, spaceDiff, New StringFormat)
                    count1 += 1
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))

                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", fnt9n, e.PageBounds.Width)

                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    ' The label "Assinatura do cliente" is centred on the page width in the same
                    ' way as the rule above it.
                    e.Graphics.DrawString("Assinatura do cliente", fnt9n, Brushes.Black, x, spaceDiff, New StringFormat)
                    spaceDiff = topMargin + ((count1) * fnt9n.GetHeight(e.Graphics))
                    ' count1 ends at c+17, though nothing else on this page is drawn from it
                    ' afterwards.
                    count1 += 1
                End If

            End If
        End If
        '***************************************************
        PaginaAtual = 4
        ' The footer sits outside the row grid: a rule 10 units above the bottom margin, with the
        ' text on the bottom margin line, so it does not depend on count1.
        e.Graphics.DrawLine(Pen, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)
        Dim data As Date
        ' FormatDateTime returns a short-date string, which Option Strict Off converts back to a
        ' Date. With a zero time, the later string concatenation prints only the date.
        data = FormatDateTime(Date.Now, DateFormat.ShortDate)

        ' rodinha is not declared here. Its text leads the footer line, followed by the print
        ' date, on the bottom margin line at the left margin.
        e.Graphics.DrawString(rodinha & " -- " & "Data da impressão " & data, fnt8, Brushes.Black, leftMargin, bottomMargin, New StringFormat)



        ' The page number is the fixed text "4", placed 50 units left of the right margin.
        e.Graphics.DrawString("Página : " & "4", fnt8, Brushes.Black, rightMargin - 50, bottomMargin, New StringFormat)
        ' This leaves PaginaAtual at 5 when the page is done.
        PaginaAtual = PaginaAtual + 1
        ' Every font, pen and format created in this method is disposed here, so a page drawn many
        ' times does not accumulate GDI handles.
        Pen.Dispose()
        fnt9n.Dispose()
        fnt10us.Dispose()
        fntm.Dispose()
        fntum.Dispose()
        fnt12b.Dispose()
        fnt8.Dispose()
        fntm9.Dispose()
        ' st is disposed last among the formats, after all the wrapped blocks that used it have
        ' been drawn.
        st.Dispose()
        centerFormat.Dispose()
        g1.Dispose()
    End Sub

End Class
