Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Draws page 7 of the intake form. Each section is a group of form answers with a number n.
    ''' The section is drawn only when the current row count leaves it room. acabou(n) = "sim"
    ''' records that section n passed its room check. pri(n) = "foi" records that it was drawn. pri
    ''' is not declared in this method, so its marks outlive this call and stop a section from being
    ''' drawn twice.
    ''' </summary>
    Private Sub pdd7_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim d As New System.Drawing.StringFormat
        d.Alignment = Drawing.StringAlignment.Center
        ' a is the only pen in this handler. It draws the footer rule near the end. It is disposed
        ' right after the footer text, together with every font and StringFormat created at the
        ' top.
        Dim a As Pen = New Pen(Color.Black, 1)
        Dim y As Integer
        Dim largura As Integer
        ' w, s and t below are the left, right and bottom margin edges. Only the footer uses them,
        ' apart from w as the text column.
        Dim q As System.Drawing.Rectangle = e.MarginBounds
        ' Every header, item and answer that is drawn at a point uses w as its x position, so
        ' moving the left margin moves the whole text column. The exceptions are the side answers
        ' at the absolute x positions 360 and 300 and the signature lines, which are centred on
        ' the page width.
        Dim w As Single = q.Left
        Dim u As Single = 0
        Dim p As Single

        Dim r As System.Drawing.Rectangle = e.MarginBounds
        Dim s As Single = r.Right

        r = e.MarginBounds
        Dim t As Single = r.Bottom

        r = e.MarginBounds
        Dim o As System.Drawing.Point = r.Location
        Dim varrendeira As String = o.X.ToString

        Dim q1 As System.Drawing.Rectangle = e.MarginBounds
        Dim x1 As Single = q1.X

        Dim altura As Single = 0
        ' string1 is the only StringFormat passed to the rectangle-based DrawString calls in this
        ' method. Those calls draw the pain list, the pain question, the symptom list, the
        ' diagnosis and goal entries, and the auricular points. It is disposed at the end with the
        ' fonts.
        Dim string1 As New System.Drawing.StringFormat
        ' Word trimming cuts text that overflows its rectangle at a word boundary. The wrapped
        ' blocks on this page draw with it.
        string1.Trimming = Drawing.StringTrimming.Word


        Dim string2 As String = RichTextBox1.Text
        Dim px, py As Integer

        ' Every call starts at row 0. Each y position is lines times the row height of f, with no
        ' margin added, so row 0 sits at the top of the drawing surface, above MarginBounds.Top.
        ' Each section moves lines down. The room checks compare against this count, not against
        ' pixels.
        Dim lines As Integer = 0

        Dim altura1 As Single = 0

        ' The height of f is the row unit for the whole page. Changing its size moves every row
        ' and changes how much fits under the fixed row limits.
        Dim f As New Font("Arial", 9, FontStyle.Bold)
        ' F1 draws the headings of the face, tongue, eye, palpation, pulse, diagnosis, goal and
        ' treatment blocks. Rows still advance by the height of f, so an F1 heading is taller than
        ' the row it sits on. The tongue block gives its heading two rows for this reason.
        Dim F1 As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fterra As New Font("Arial", 15, FontStyle.Bold)
        Dim ft1 As New Font("Arial", 15, FontStyle.Underline)
        Dim f2 As New Font("Arial", 12, FontStyle.Bold)
        ' f8 is used only for the footer text and the page number at the bottom margin.
        Dim f8 As New Font("Arial", 8)
        ' f9 is used only for p and for the first altura computed below. Every section after that
        ' measures its rows with f.
        Dim f9 As New Font("Arial", 9)

        ' linha is reset to 700 on each call and bumped after some rows. Every y position on this
        ' page comes from lines instead.
        linha = 700


        q = e.MarginBounds


        Dim retangulo As New RectangleF(q.Left, 310, q.Width, q.Height)
        Dim tamanho As New SizeF(q.Width, q.Height - 500)
        q = e.MarginBounds
        Dim drawHeight As Integer = q.Height
        q = e.MarginBounds
        drawHeight -= q.Top
        q = e.MarginBounds
        y = drawHeight - q.Bottom
        q = e.MarginBounds
        Dim drawWidth As Integer = q.Width
        q = e.MarginBounds
        drawWidth -= q.Left
        q = e.MarginBounds
        largura = drawWidth - q.Right
        Dim textArea As New RectangleF(px, py, largura, y)
        Dim format As New StringFormat(StringFormatFlags.LineLimit)
        q = e.MarginBounds
        ' p is the number of f9 rows that fit in the margin height, minus 9. A margin height of
        ' 900 with 15-unit rows gives 60 - 9 = 51.
        p = q.Height /
    f9.GetHeight(e.Graphics) - 9

        ' linha goes from 700 to 702 here. Later steps add 1 or 20 to it, but nothing in this
        ' handler reads linha back. The rows that are drawn depend only on lines.
        linha += 2

        ' lines is 0 here, so altura starts at 0.
        altura = lines * f9.GetHeight(e.Graphics)
        ' lines is still 0 here, so this check always passes and acabou(7) is set on every call.
        If lines <= 60 Then
            ' acabou is not declared in this method. Its marks are read back near the end, where
            ' the closing blocks wait until every section has passed its room check on this call
            ' or an earlier one. acabou(7) is set before the inputs are tested, so an empty pain
            ' section still counts as done.
            acabou(7) = "sim"
            ' Prints only when the pain list has entries or RichTextBox4 has text. Once pri(7) is
            ' "foi", later calls skip the block even if the inputs change.
            If dorpaciente.Items.Count <> 0 Or
                RichTextBox4.Text <> "" Then
                ' The pain list and the RichTextBox4 question share this one mark. Setting it
                ' below means neither block is redrawn on later calls, whatever those inputs hold
                ' by then.
                If pri(7) <> "foi" Then
                    ' parouno holds the number of the last section begun on this page.
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir is a form control used here as a text buffer. It and unun are emptied
                    ' so text from another section is not carried into this one.
                    unir.Text = ""
                    ' unun is also the scratch string of the symptom, auricular and chiropractic
                    ' blocks further down. Each of those blocks resets it before building its own
                    ' list, so no text passes from one section to another through it.
                    unun = ""

                    ' AndAlso reads Items(0) only when the list has at least one entry. An empty
                    ' first entry leaves unun empty.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items.Item(0).SubItems.Item(0).Text <> "" Then
                        ' When entry 0 is empty, unun stays empty here, and the loop below then
                        ' starts the text with ", ". For example, the entries "", "joelho" give ",
                        ' joelho".
                        unun = dorpaciente.Items.Item(0).SubItems.Item(0).Text
                    End If

                    ' Appends entries 1 onward with ", ", including empty ones. With a single
                    ' entry the loop does not run.
                    For i As Integer = 1 To dorpaciente.Items.Count - 1

                        ' For example, the entries "costas", "joelho", "ombro" give "costas,
                        ' joelho, ombro". That is 21 characters, so Int(21 / 90) is 0 and the
                        ' estimate below takes the branch that reserves 6 rows.
                        unun &= ", " & dorpaciente.Items.Item(i).SubItems.Item(0).Text
                    Next
                    ' The joined list is placed in unir.Text, and the row estimate below reads
                    ' Len(unir.Text). The label "Dores do cliente: " drawn in front of it is
                    ' therefore not counted in the rows reserved.
                    unir.Text = unun


                    ' altura is taken before lines is advanced, so the label goes on the current
                    ' row and the next section starts one row lower.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1


                    q = e.MarginBounds

                    ' The rectangle starts 6 units below the row and spans the margin width.
                    ' DrawString wraps the text inside it at word boundaries.
                    Dim tex As New RectangleF(q.Left, altura + 6, q.Width, q.Height)

                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, f, tamanho, string1, 50, 15)
                    ' tex is as tall as the whole margin area, so the wrapped text can run down
                    ' the page without being cut. The number of rows the text really fills is
                    ' never fed back into lines. Only the character estimate two lines below
                    ' decides where the next section starts.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, f, Brushes.Black, tex, string1)

                    altura = lines * f.GetHeight(e.Graphics)
                    ' The rows reserved come from the character count, not from the drawn height.
                    ' That is one row per full 90 characters of the joined list, plus one for the
                    ' label and the 6-unit drop. A 200-character list adds 3 rows. A list under 90
                    ' characters gives 0, so 6 rows are reserved instead.
                    lines += If(Int(Len(unir.Text) / 90) > 0, Int(Len(unir.Text) / 90) + 1, 6)

                    ' The second question sits inside the pri(7) block, so it is drawn only on the
                    ' same call as the pain list.
                    If RichTextBox4.Text <> "" Then
                        ' These repeat the marks just set for section 7, so this branch leaves the
                        ' same state whether or not the pain list was empty.
                        parouno = "7"
                        pri(7) = "foi"
                        ' With the pain list present, this label row comes right after the rows
                        ' reserved for that list. With the pain list empty, the block above still
                        ' runs. It draws "Dores do cliente: " alone and reserves 1 + 6 rows before
                        ' this question. Starting at row 0, the question's label row is therefore
                        ' row 7.
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1


                        q = e.MarginBounds

                        ' This block starts 20 units below its row so the wrapped text above has
                        ' extra clearance.
                        Dim tex2 As New RectangleF(q.Left, altura + 20, q.Width, q.Height)

                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, f, tamanho, string1, 50, 15)
                        ' The estimate below counts only RichTextBox4.Text. The long question
                        ' label drawn in front of it does not enter the count.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, f, Brushes.Black, tex2, string1)


                        ' Same 90-characters-per-row estimate with a minimum of 4 rows. 400
                        ' characters add 4 rows; 100 characters add 1 row.
                        lines += If(Int(Len(RichTextBox4.Text) / 90) > 0, Int(Len(RichTextBox4.Text) / 90), 4)

                    End If


                End If
            End If
            ' Emptied whether or not anything was drawn, so unir never carries this text forward.
            unir.Text = ""

        End If
        ' With the limit at row 68, the latest start is row 67. With all four items that puts the
        ' header on row 67 and the last item on row 71.
        If lines < 68 Then
            ' acabou(8) is set before the checkbox test. A section with nothing checked therefore
            ' still counts as done for the closing checks at the end of the page.
            acabou(8) = "sim"
            ' And binds tighter than Or, so the pri(8) test applies only to the last term. The If
            ' just below repeats the pri(8) test for the whole group.
            If CheckBox117.Checked = True Or
                CheckBox116.Checked = True Or
                CheckBox115.Checked = True Or
                CheckBox114.Checked = True And pri(8) <> "foi" Then
                If pri(8) <> "foi" Then
                    ' Row pattern used by every list section. The header goes on the current row,
                    ' then altura moves to the next row. Each item is drawn, then altura moves on
                    ' again. After k items, lines = start + k + 2, which leaves one blank row.
                    ' Starting at row 10 with 2 items: header on 10, items on 11 and 12, lines
                    ' ends at 14.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    ' Headers and items are drawn at a point, so each one takes exactly one row
                    ' and is never wrapped. A long item runs on to the right instead.
                    e.Graphics.DrawString("Cabeça:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    ' Both marks are set only after the header was drawn. A section skipped for
                    ' lack of room keeps pri unset and is tried again on a later call.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If

        ' The latest start is row 65. With all seven items checked, the last item lands on row 72.
        If lines <= 65 Then
            ' As in the head section, the room check alone sets acabou(9), whether or not any box
            ' in this group is checked.
            acabou(9) = "sim"
            ' This group test has no pri term. The If just inside it is the only test that stops
            ' the list from being drawn twice.
            If CheckBox121.Checked = True Or
                CheckBox120.Checked = True Or
                CheckBox119.Checked = True Or
                CheckBox118.Checked = True Or
                CheckBox134.Checked = True Or
                CheckBox138.Checked = True Or
                CheckBox139.Checked = True Then
                If pri(9) <> "foi" Then

                    ' Seven items at most. Starting at row 65 with every box checked, the header
                    ' goes on row 65, the items on rows 66 to 72, and lines ends at 74, which is
                    ' start + 7 + 2.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Cabelos:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1

                    End If

                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1


                    End If

                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1

                    End If

                    ' The marks are set after the items here, while section 10 sets them before
                    ' its header. Within one call the order makes no difference to what is drawn,
                    ' because nothing between the marks and the drawing reads them.
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If
        ' The latest start is row 63. With all nine items checked, the last item lands on row 72.
        If lines <= 63 Then
            acabou(10) = "sim"
            ' And binds only the last term to the pri(10) test. The inner If at pri(10) decides
            ' whether the list is drawn.
            If CheckBox153.Checked = True _
                Or CheckBox145.Checked = True Or
                    CheckBox144.Checked = True Or
                    CheckBox143.Checked = True Or
                    CheckBox142.Checked = True Or
                    CheckBox141.Checked = True Or
                    CheckBox140.Checked = True Or
                    CheckBox154.Checked = True Or
                    CheckBox155.Checked = True And pri(10) <> "foi" Then

                ' parouno is set before the pri(10) test, so it changes to "10" even on a call
                ' where this section was already drawn.
                parouno = "10"

                ' Nine items at most. Starting at row 63 with every box checked, the header goes
                ' on row 63, the items on rows 64 to 72, and lines ends at 74.
                If pri(10) <> "foi" Then
                    pri(10) = "foi"
                    ' linha is bumped here, but the rows on this page come from lines.
                    linha += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Olhos:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If

            End If
        End If
        ' acabou(11) is set only while pri(11) is unset, unlike the sections around it. With the
        ' latest start at row 66 and all three items, the last item lands on row 69.
        If lines <= 66 Then
            ' Here pri(11) also decides whether acabou(11) is set. After section 11 has been
            ' drawn, a later call skips this whole block and does not set acabou(11) again. On a
            ' call where pri(11) is unset and no box is checked, acabou(11) is still set.
            If pri(11) <> "foi" Then
                acabou(11) = "sim"
                ' And binds only the last term to the pri(11) test. The enclosing If already
                ' requires pri(11) to be unset.
                If CheckBox156.Checked = True Or
                        CheckBox157.Checked = True Or
                        CheckBox174.Checked = True And pri(11) <> "foi" Then
                    ' Three items at most. Starting at row 66 with all three boxes checked, the
                    ' header goes on row 66, the items on rows 67 to 69, and lines ends at 71.
                    parouno = "11"
                    pri(11) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Orelhas:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If


        ' The latest start is row 66. With all five items checked, the last item lands on row 71.
        If lines <= 66 Then
            acabou(12) = "sim"
            ' And binds only the last term to the pri(12) test. The inner If repeats the test for
            ' the whole group.
            If CheckBox177.Checked = True Or
                CheckBox248.Checked = True Or
                CheckBox175.Checked = True Or
                CheckBox250.Checked = True Or
                CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    ' Five items at most. Starting at row 66 with all five checked, the header
                    ' goes on row 66, the items on rows 67 to 71, and lines ends at 73.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Nariz:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    ' Items print in the order of these Ifs: CheckBox177, 248, 176, 250, then 175.
                    ' That differs from the order of the group test above.
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If


        ' A single answer row followed by one blank row. The latest start, row 66, leaves the
        ' answer on row 66.
        If lines <= 66 Then
            ' The room check alone sets acabou(13), so an empty trism answer still counts as done
            ' for the closing checks.
            acabou(13) = "sim"
            ' This is the non-short-circuit And, so both sides are evaluated. With trism empty the
            ' block is skipped and pri(13) stays unset, so the answer is tried again on the next
            ' call that has room for it.
            If trism.Text <> "" And
                                 pri(13) <> "foi" Then
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    ' The question and its answer share one row drawn at a point, so a long answer
                    ' is not wrapped and takes no extra row.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, f, Brushes.Black, w, altura)

                    ' The second increment leaves a blank row after the answer.
                    linha += 20
                    lines += 1
                End If
            End If
        End If

        ' The latest start is row 65. With all seven items checked, the last item lands on row 72.
        If lines <= 65 Then
            acabou(14) = "sim"
            ' And binds only the last term to the pri(14) test. The inner If repeats the test for
            ' the whole group.
            If CheckBox184.Checked = True Or
                CheckBox183.Checked = True Or
                CheckBox182.Checked = True Or
                CheckBox181.Checked = True Or
                CheckBox180.Checked = True Or
                CheckBox179.Checked = True Or
                CheckBox178.Checked = True And pri(14) <> "foi" Then
                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"
                    ' Seven items at most. Starting at row 65 with all checked, the header goes on
                    ' row 65, the items on rows 66 to 72, and lines ends at 74.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Lábios:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If

        ' The latest start is row 62. With all ten items checked, the last item lands on row 72.
        If lines <= 62 Then
            acabou(15) = "sim"
            ' This group test has no pri term. pri(15) is checked only by the If inside it.
            If CheckBox191.Checked = True Or
                CheckBox190.Checked = True Or
                CheckBox189.Checked = True Or
                CheckBox188.Checked = True Or
                CheckBox246.Checked = True Or
                CheckBox187.Checked = True Or
                CheckBox186.Checked = True Or
                CheckBox185.Checked = True Or
                CheckBox112.Checked = True Or
                CheckBox247.Checked = True Then
                If pri(15) <> "foi" Then
                    parouno = "15"
                    pri(15) = "foi"
                    ' Ten items at most. Starting at row 62 with all checked, the header goes on
                    ' row 62, the items on rows 63 to 72, and lines ends at 74.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Dentes e gengivas:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If
        ' A single answer row plus one blank row, under the same row-66 limit as the sections
        ' around it.
        If lines <= 66 Then
            acabou(16) = "sim"
            ' With ComboBox7 empty, nothing is drawn and pri(16) stays unset, yet acabou(16) is
            ' already "sim" from the line above.
            If ComboBox7.Text <> "" And
                                 pri(16) <> "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    ' The label and the selected text are joined with only a space between them
                    ' and drawn on one row.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1
                End If
            End If
        End If
        ' The limit is a base plus one for every unchecked box in the group. Each checked box
        ' prints one row and lowers the limit by one, so the last item row has a fixed ceiling.
        ' Here 14 boxes with 3 checked gives 56 + 11 = 67. The section can start at row 66 at
        ' most: header on row 66, items on rows 67 to 69. With any number checked, the last item
        ' row is never below row 69.
        paradiminuir = 56
        ' paradiminuir is not declared in this method. Every variable-limit section below resets
        ' it before counting, so a value left by one section never feeds into the next section's
        ' check.
        If CheckBox198.Checked = False Then paradiminuir += 1
        If CheckBox197.Checked = False Then paradiminuir += 1
        If CheckBox196.Checked = False Then paradiminuir += 1
        If CheckBox195.Checked = False Then paradiminuir += 1
        If CheckBox194.Checked = False Then paradiminuir += 1
        If CheckBox193.Checked = False Then paradiminuir += 1
        If CheckBox104.Checked = False Then paradiminuir += 1
        If CheckBox203.Checked = False Then paradiminuir += 1
        If CheckBox202.Checked = False Then paradiminuir += 1
        If CheckBox201.Checked = False Then paradiminuir += 1
        If CheckBox200.Checked = False Then paradiminuir += 1
        If CheckBox199.Checked = False Then paradiminuir += 1
        If CheckBox192.Checked = False Then paradiminuir += 1
        If CheckBox103.Checked = False Then paradiminuir += 1

        ' This check is strict (<). The fixed limits in this method use <= in most places.
        If lines < paradiminuir Then
            acabou(17) = "sim"
            ' And binds only the last term to the pri(17) test. The inner If repeats the test for
            ' the whole group.
            If CheckBox198.Checked = True Or
                CheckBox197.Checked = True Or
                CheckBox196.Checked = True Or
                CheckBox195.Checked = True Or
                CheckBox194.Checked = True Or
                CheckBox193.Checked = True Or
                CheckBox104.Checked = True Or
                CheckBox203.Checked = True Or
                CheckBox202.Checked = True Or
                CheckBox201.Checked = True Or
                CheckBox200.Checked = True Or
                CheckBox199.Checked = True Or
                CheckBox192.Checked = True Or
                CheckBox103.Checked = True And pri(17) <> "foi" Then
                ' Fourteen items at most. With every box checked the limit is 56, so the latest
                ' start is row 55. The header then goes on row 55, the items on rows 56 to 69, and
                ' lines ends at 71.
                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Transpiração:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If

        ' Up to three answers. Each answer sets pri(18) itself. If all three are empty, the outer
        ' test fails and pri(18) stays unset.
        If lines <= 68 Then
            acabou(18) = "sim"
            ' The parentheses make the pri(18) test apply to all three answers together. The
            ' checkbox sections are different: there, And binds only to the last checkbox.
            If (TextBox6.Text <> "" Or
             dormerapid.Text <> "" Or
             comodorm.Text <> "") And
                                 pri(18) <> "foi" Then
                ' With all three answers filled and a start at row L, the bedtime answer goes on
                ' row L, the speed answer on L + 2, and the sleep answer on L + 4, and lines ends
                ' at L + 5. Starting from row 68, the last answer lands on row 72.
                If TextBox6.Text <> "" Then
                    parouno = "18"

                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    ' pri(18) is set inside each answer's branch, so it becomes "foi" exactly when
                    ' at least one of the three answers is drawn.
                    pri(18) = "foi"
                    e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, f, Brushes.Black, w, altura)

                    ' The bedtime answer is followed by a blank row. The next answer adds no blank
                    ' row after itself.
                    linha += 20
                    lines += 1

                End If
                ' The speed answer advances lines by one only. The blank row between it and the
                ' sleep answer comes from the double increment in the sleep answer's own branch.
                If dormerapid.Text <> "" Then
                    parouno = "18"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    pri(18) = "foi"
                    e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, f, Brushes.Black, w, altura)

                    linha += 20
                End If
                If comodorm.Text <> "" Then
                    parouno = "18"

                    ' lines is advanced and altura taken again before drawing. Starting at row 20,
                    ' the answer goes on row 21 and lines ends at 22.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    pri(18) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, f, Brushes.Black, w, altura)

                    linha += 20
                    lines += 1

                End If

            End If

        End If
        ' The latest start is row 65. The dream answers take at most four rows including blanks.
        If lines <= 65 Then
            acabou(19) = "sim"

            ' The parentheses apply the pri(19) test to both answers.
            If (sonh.Text <> "" Or
             comosaosonhos.Text <> "") And
                                pri(19) <> "foi" Then

                ' With both answers filled and a start at row L, row L stays blank, "Sonha?" goes
                ' on L + 1, the description goes on L + 2, and lines ends at L + 3. Starting from
                ' row 65, the description lands on row 67.
                If sonh.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"

                    ' lines is advanced before altura is taken, so a blank row comes before
                    ' "Sonha?".
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Sonha? " & sonh.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1

                End If
                ' Drawn on the row lines points to, then lines advances by one. With both answers
                ' filled, the two sit on consecutive rows.
                If comosaosonhos.Text <> "" Then
                    ' With sonh empty, this answer goes straight onto row L with no blank row
                    ' before it, and lines ends at L + 1.
                    parouno = "19"
                    pri(19) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, f, Brushes.Black, w, altura)

                    linha += 20
                    lines += 1

                End If


            End If
        End If

        ' The latest start is row 67 for the appetite questions.
        If lines <= 67 Then
            acabou(20) = "sim"
            ' The parentheses apply the pri(20) test to all three appetite answers.
            If (ComboBox14.Text <> "" Or
             ComboBox15.Text <> "" Or
             ComboBox16.Text <> "") And
                                  pri(20) <> "foi" Then

                ' With all three answers and a start at row L, row L is blank. The appetite answer
                ' and "Come muito?" share row L + 1, row L + 2 is blank, and the summary goes on L
                ' + 3, with lines ending at L + 4. Starting from row 67, the summary lands on row
                ' 70.
                If ComboBox14.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' Leaves a blank row before the question and one after. Starting at row L, the
                    ' question goes on row L + 1 and lines ends at L + 3.
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1

                End If
                If ComboBox15.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' Uses the altura of the row above, so this answer shares it at x 360, or
                    ' takes a row of its own when that answer is empty. That x is an absolute
                    ' position, not an offset from w.
                    If ComboBox14.Text = "" Then
                        ' With ComboBox14 empty there is no blank row. "Come muito?" goes on row L
                        ' at x 360 with nothing to its left, and the summary follows on L + 1.
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    e.Graphics.DrawString("Come muito? " & ComboBox15.Text, f, Brushes.Black, 360, altura)

                    linha += 20

                End If
                ' Drawn on the row lines now points to, below the blank row left by the first
                ' question.
                If ComboBox16.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, f, Brushes.Black, w, altura)

                    linha += 20
                    lines += 1

                End If


            End If

        End If

        ' The thirst questions use the same layout as the appetite block: a blank row, the main
        ' question, a side answer, then the summary row.
        If lines <= 66 Then
            acabou(21) = "sim"
            ' The parentheses apply the pri(21) test to all three thirst answers.
            If (ComboBox17.Text <> "" Or
             ComboBox18.Text <> "" Or
             ComboBox20.Text <> "") And
                                  pri(21) <> "foi" Then

                ' Same trace as the appetite block. Starting from row 66, the thirst answer goes
                ' on row 67 with "Bebe muito líquido?" beside it, the summary goes on row 69, and
                ' lines ends at 70.
                If ComboBox17.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1

                End If
                If ComboBox18.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    ' Shares the "Sente muita sede?" row at the fixed x of 360.
                    If ComboBox17.Text = "" Then
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, f, Brushes.Black, 360, altura)

                    linha += 20

                End If
                ' Like the appetite summary, this row is drawn wherever lines points. With both
                ' earlier answers empty, it takes row L directly and lines ends at L + 1.
                If ComboBox20.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, f, Brushes.Black, w, altura)

                    linha += 20
                    lines += 1

                End If


            End If

        End If

        ' The hearing questions use the same three-row layout as the appetite and thirst blocks.
        If lines <= 66 Then
            acabou(22) = "sim"
            ' The parentheses apply the pri(22) test to all three hearing answers.
            If (ComboBox22.Text <> "" Or
             senteouvidu.Text <> "" Or
             quesenteouvidos.Text <> "") And
                                  pri(22) <> "foi" Then

                ' Starting from row 66 with all three answers, "Ouve bem?" goes on row 67 with the
                ' side answer on the same row, the description goes on row 69, and lines ends at
                ' 70.
                If ComboBox22.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1

                End If
                If senteouvidu.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    ' Placed at w + 360, so unlike the fixed 360 in the blocks above it moves with
                    ' the left margin.
                    If ComboBox22.Text = "" Then
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    ' For example, with a left margin of 100 the side answer starts at x 460. The
                    ' fixed 360 used by the appetite, thirst and vision blocks stays at 360
                    ' whatever the margin is.
                    e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, f, Brushes.Black, w + 360, altura)
                    linha += 20

                End If
                If quesenteouvidos.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, f, Brushes.Black, w, altura)

                    linha += 20
                    lines += 1

                End If


            End If

        End If
        ' The vision questions use the same layout. The side answer shares the first question's
        ' row.
        If lines <= 66 Then
            acabou(23) = "sim"
            ' The parentheses apply the pri(23) test to all three vision answers.
            If (ComboBox25.Text <> "" Or
             algoolhos.Text <> "" Or
             sentenosolhos.Text <> "") And
                                  pri(23) <> "foi" Then
                ' Starting from row 66 with all three answers, "Enxerga bem?" goes on row 67 with
                ' the side answer at x 360, the description goes on row 69, and lines ends at 70.
                If ComboBox25.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1

                End If
                If algoolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    ' Shares the "Enxerga bem?" row at the fixed x of 360.
                    If ComboBox25.Text = "" Then
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, f, Brushes.Black, 360, altura)

                    linha += 20

                End If
                ' With both earlier vision answers empty, this description takes row L itself,
                ' with no blank row above it.
                If sentenosolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1
                End If
            End If

        End If

        ' The limit is 42 plus one per unchecked box among ten. The last item row is capped at 51.
        ' With 2 boxes checked the limit is 50: header on row 49 at the latest, items on rows 50
        ' and 51.
        paradiminuir = 42
        ' Each unchecked box raises the limit by one, so the check lets the section start later
        ' when fewer rows will be drawn. With no box checked the limit reaches 52, but the section
        ' then draws nothing and only sets acabou(24).
        If CheckBox87.Checked = False Then paradiminuir += 1
        If CheckBox88.Checked = False Then paradiminuir += 1
        If CheckBox90.Checked = False Then paradiminuir += 1
        If CheckBox89.Checked = False Then paradiminuir += 1
        If CheckBox91.Checked = False Then paradiminuir += 1
        If CheckBox99.Checked = False Then paradiminuir += 1
        If CheckBox100.Checked = False Then paradiminuir += 1
        If CheckBox105.Checked = False Then paradiminuir += 1
        If CheckBox102.Checked = False Then paradiminuir += 1
        If CheckBox101.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(24) = "sim"
            ' This group test has no pri term. pri(24) is tested only by the If inside it.
            If CheckBox87.Checked = True Or
                CheckBox88.Checked = True Or
                CheckBox90.Checked = True Or
                CheckBox89.Checked = True Or
                CheckBox91.Checked = True Or
                CheckBox99.Checked = True Or
                CheckBox100.Checked = True Or
                CheckBox105.Checked = True Or
                CheckBox102.Checked = True Or
                CheckBox101.Checked = True Then
                ' Ten items at most. With all ten checked the limit is 42, so the latest start is
                ' row 41. The header then goes on row 41, the items on rows 42 to 51, and lines
                ' ends at 53.
                If pri(24) <> "foi" Then

                    parouno = "24"
                    pri(24) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Fala:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If
        ' The limit is 55 plus one per unchecked box among seventeen. The last item row is capped
        ' at 71, plus one more row when CheckBox206 is checked, since that entry takes two rows.
        paradiminuir = 55
        ' The limit runs from 55 with all seventeen boxes checked to 72 with none. With k boxes
        ' checked it is 72 − k.
        If CheckBox96.Checked = False Then paradiminuir += 1
        If CheckBox148.Checked = False Then paradiminuir += 1
        If CheckBox147.Checked = False Then paradiminuir += 1
        If CheckBox93.Checked = False Then paradiminuir += 1
        If CheckBox94.Checked = False Then paradiminuir += 1
        If CheckBox98.Checked = False Then paradiminuir += 1
        If CheckBox97.Checked = False Then paradiminuir += 1
        If CheckBox146.Checked = False Then paradiminuir += 1
        If CheckBox92.Checked = False Then paradiminuir += 1
        If CheckBox205.Checked = False Then paradiminuir += 1
        If CheckBox206.Checked = False Then paradiminuir += 1
        If CheckBox95.Checked = False Then paradiminuir += 1
        If CheckBox151.Checked = False Then paradiminuir += 1
        If CheckBox150.Checked = False Then paradiminuir += 1
        If CheckBox149.Checked = False Then paradiminuir += 1
        If CheckBox208.Checked = False Then paradiminuir += 1
        If CheckBox207.Checked = False Then paradiminuir += 1


        ' With all seventeen checked, the latest start is row 54. The header goes on row 54, and
        ' the items, including the two-row CheckBox206 entry, fill rows 55 to 72, so lines ends at
        ' 74.
        If lines < paradiminuir Then
            acabou(25) = "sim"
            ' This group test has no pri term. The If inside it keeps the list from being drawn
            ' twice.
            If CheckBox96.Checked = True Or
                CheckBox148.Checked = True Or
                CheckBox147.Checked = True Or
                CheckBox93.Checked = True Or
                CheckBox94.Checked = True Or
                CheckBox98.Checked = True Or
                CheckBox97.Checked = True Or
                CheckBox146.Checked = True Or
                CheckBox92.Checked = True Or
                CheckBox205.Checked = True Or
                CheckBox95.Checked = True Or
                CheckBox151.Checked = True Or
                CheckBox150.Checked = True Or
                CheckBox149.Checked = True Or
                CheckBox208.Checked = True Or
                CheckBox207.Checked = True Or
                CheckBox206.Checked = True Then
                If pri(25) <> "foi" Then

                    parouno = "25"
                    pri(25) = "foi"
                    ' Items print in the order of the Ifs below. CheckBox206 comes after
                    ' CheckBox205 even though the group test lists it last.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Respiração:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    ' Text drawn at a point does not wrap, so this long entry is split by hand
                    ' into two DrawString calls on two rows.
                    If CheckBox206.Checked = True Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If



                End If
            End If
        End If
        ' The limit is 42 plus one per unchecked box among eleven. The last item row is capped at
        ' 52.
        paradiminuir = 42

        ' The limit runs from 42 with all eleven boxes checked to 53 with none.
        If CheckBox209.Checked = False Then paradiminuir += 1
        If CheckBox111.Checked = False Then paradiminuir += 1
        If CheckBox110.Checked = False Then paradiminuir += 1
        If CheckBox109.Checked = False Then paradiminuir += 1
        If CheckBox108.Checked = False Then paradiminuir += 1
        If CheckBox107.Checked = False Then paradiminuir += 1
        If CheckBox214.Checked = False Then paradiminuir += 1
        If CheckBox213.Checked = False Then paradiminuir += 1
        If CheckBox212.Checked = False Then paradiminuir += 1
        If CheckBox106.Checked = False Then paradiminuir += 1
        If CheckBox210.Checked = False Then paradiminuir += 1

        If lines < paradiminuir Then
            acabou(26) = "sim"
            If CheckBox209.Checked = True Or
                CheckBox111.Checked = True Or
                CheckBox110.Checked = True Or
                CheckBox109.Checked = True Or
                CheckBox108.Checked = True Or
                CheckBox107.Checked = True Or
                CheckBox214.Checked = True Or
                CheckBox213.Checked = True Or
                CheckBox212.Checked = True Or
                CheckBox106.Checked = True Or
                CheckBox210.Checked = True Then
                ' Eleven items at most. With all checked the latest start is row 41. The header
                ' then goes on row 41, the items on rows 42 to 52, and lines ends at 54.
                If pri(26) <> "foi" Then
                    parouno = "26"
                    pri(26) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Fezes:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If


                End If
            End If
        End If
        ' The limit is 42 plus one per unchecked box among ten. The last item row is capped at 51.
        paradiminuir = 42
        ' The limit runs from 42 with all ten urine boxes checked to 52 with none.
        If CheckBox129.Checked = False Then paradiminuir += 1
        If CheckBox128.Checked = False Then paradiminuir += 1
        If CheckBox127.Checked = False Then paradiminuir += 1
        If CheckBox126.Checked = False Then paradiminuir += 1
        If CheckBox113.Checked = False Then paradiminuir += 1
        If CheckBox125.Checked = False Then paradiminuir += 1
        If CheckBox124.Checked = False Then paradiminuir += 1
        If CheckBox123.Checked = False Then paradiminuir += 1
        If CheckBox122.Checked = False Then paradiminuir += 1
        If CheckBox215.Checked = False Then paradiminuir += 1


        If lines < paradiminuir Then
            acabou(27) = "sim"
            If CheckBox129.Checked = True Or
                CheckBox128.Checked = True Or
                CheckBox127.Checked = True Or
                CheckBox126.Checked = True Or
                CheckBox113.Checked = True Or
                CheckBox125.Checked = True Or
                CheckBox124.Checked = True Or
                CheckBox123.Checked = True Or
                CheckBox122.Checked = True Or
                CheckBox215.Checked = True Then
                ' With 3 of the ten boxes checked the limit is 49, so the latest start is row 48.
                ' The header then goes on row 48 and the items on rows 49 to 51, and lines ends at
                ' 53.
                If pri(27) <> "foi" Then
                    parouno = "27"
                    pri(27) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Urina:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If

                End If
            End If
        End If
        ' The limit is 56 plus one per unchecked box among fifteen. The last item row is capped at
        ' 70.
        paradiminuir = 56
        ' The limit runs from 56 with all fifteen boxes checked to 71 with none.
        If CheckBox137.Checked = False Then paradiminuir += 1
        If CheckBox136.Checked = False Then paradiminuir += 1
        If CheckBox249.Checked = False Then paradiminuir += 1
        If CheckBox130.Checked = False Then paradiminuir += 1
        If CheckBox132.Checked = False Then paradiminuir += 1
        If CheckBox133.Checked = False Then paradiminuir += 1
        If CheckBox218.Checked = False Then paradiminuir += 1
        If CheckBox135.Checked = False Then paradiminuir += 1
        If CheckBox221.Checked = False Then paradiminuir += 1
        If CheckBox220.Checked = False Then paradiminuir += 1
        If CheckBox219.Checked = False Then paradiminuir += 1
        If CheckBox223.Checked = False Then paradiminuir += 1
        If CheckBox224.Checked = False Then paradiminuir += 1
        If CheckBox225.Checked = False Then paradiminuir += 1
        If CheckBox211.Checked = False Then paradiminuir += 1

        If lines < paradiminuir Then
            acabou(28) = "sim"
            If CheckBox137.Checked = True Or
                CheckBox136.Checked = True Or
                CheckBox249.Checked = True Or
                CheckBox130.Checked = True Or
                CheckBox132.Checked = True Or
                CheckBox133.Checked = True Or
                CheckBox218.Checked = True Or
                CheckBox135.Checked = True Or
                CheckBox221.Checked = True Or
                CheckBox220.Checked = True Or
                CheckBox219.Checked = True Or
                CheckBox223.Checked = True Or
                CheckBox224.Checked = True Or
                CheckBox225.Checked = True Or
                CheckBox211.Checked = True Then
                ' Fifteen items at most. With all checked the limit is 56 and the latest start is
                ' row 55. The header then goes on row 55, the items on rows 56 to 70, and lines
                ' ends at 72.
                If pri(28) <> "foi" Then
                    parouno = "28"
                    pri(28) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Menstruação:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If
        ' The limit is 67 plus one per unchecked box among five. The last item row is capped at
        ' 71.
        paradiminuir = 67
        ' The limit runs from 67 with all five boxes checked to 72 with none.
        If CheckBox227.Checked = False Then paradiminuir += 1
        If CheckBox226.Checked = False Then paradiminuir += 1
        If CheckBox228.Checked = False Then paradiminuir += 1
        If CheckBox222.Checked = False Then paradiminuir += 1
        If CheckBox131.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(29) = "sim"
            If CheckBox227.Checked = True Or
                CheckBox226.Checked = True Or
                CheckBox228.Checked = True Or
                CheckBox222.Checked = True Or
                CheckBox131.Checked = True Then
                ' With 2 of the five boxes checked the limit is 70 and the latest start is row 69.
                ' The header then goes on row 69, the items on rows 70 and 71, and lines ends at
                ' 73.
                If pri(29) <> "foi" Then
                    parouno = "29"
                    pri(29) = "foi"

                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Leucorréia:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If

                End If
            End If
        End If
        ' The limit is 63 plus one per unchecked box among nine. The last item row is capped at
        ' 71.
        paradiminuir = 63
        ' The limit runs from 63 with all nine boxes checked to 72 with none.
        If CheckBox232.Checked = False Then paradiminuir += 1
        If CheckBox231.Checked = False Then paradiminuir += 1
        If CheckBox230.Checked = False Then paradiminuir += 1
        If CheckBox229.Checked = False Then paradiminuir += 1
        If CheckBox216.Checked = False Then paradiminuir += 1
        If CheckBox235.Checked = False Then paradiminuir += 1
        If CheckBox234.Checked = False Then paradiminuir += 1
        If CheckBox233.Checked = False Then paradiminuir += 1
        If CheckBox217.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(30) = "sim"
            If CheckBox232.Checked = True Or
                CheckBox231.Checked = True Or
                CheckBox230.Checked = True Or
                CheckBox229.Checked = True Or
                CheckBox216.Checked = True Or
                CheckBox235.Checked = True Or
                CheckBox234.Checked = True Or
                CheckBox233.Checked = True Or
                CheckBox217.Checked = True Then
                ' Nine items at most. With all checked the latest start is row 62. The header then
                ' goes on row 62, the items on rows 63 to 71, and lines ends at 73.
                If pri(30) <> "foi" Then
                    parouno = "30"
                    pri(30) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Soluço, arroto e vômito:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If


                End If
            End If
        End If
        ' The limit is 66 plus one per unchecked box among six. The last item row is capped at 71.
        paradiminuir = 66
        ' The limit runs from 66 with all six boxes checked to 72 with none.
        If CheckBox241.Checked = False Then paradiminuir += 1
        If CheckBox240.Checked = False Then paradiminuir += 1
        If CheckBox239.Checked = False Then paradiminuir += 1
        If CheckBox238.Checked = False Then paradiminuir += 1
        If CheckBox237.Checked = False Then paradiminuir += 1
        If CheckBox236.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(31) = "sim"
            If CheckBox241.Checked = True Or
                CheckBox240.Checked = True Or
                CheckBox239.Checked = True Or
                CheckBox238.Checked = True Or
                CheckBox237.Checked = True Or
                CheckBox236.Checked = True Then
                ' With 4 of the six boxes checked the limit is 68 and the latest start is row 67.
                ' The header then goes on row 67 and the items on rows 68 to 71.
                If pri(31) <> "foi" Then
                    parouno = "31"
                    pri(31) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Olfação:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If
        ' The limit is 42 plus one per unchecked box among six. The last item row is capped at 47,
        ' plus one when CheckBox245 is checked, since that entry takes two rows.
        paradiminuir = 42
        ' The limit runs from 42 with all six boxes checked to 48 with none.
        If CheckBox245.Checked = False Then paradiminuir += 1
        If CheckBox242.Checked = False Then paradiminuir += 1
        If CheckBox204.Checked = False Then paradiminuir += 1
        If CheckBox243.Checked = False Then paradiminuir += 1
        If CheckBox244.Checked = False Then paradiminuir += 1
        If CheckBox251.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(32) = "sim"
            If CheckBox245.Checked = True Or
                CheckBox242.Checked = True Or
                CheckBox204.Checked = True Or
                CheckBox243.Checked = True Or
                CheckBox244.Checked = True Or
                CheckBox251.Checked = True Then
                ' With only CheckBox245 checked the limit is 47 and the latest start is row 46.
                ' The header then goes on row 46, the two rows of that entry go on rows 47 and 48,
                ' and lines ends at 50.
                If pri(32) <> "foi" Then
                    parouno = "32"
                    pri(32) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Vertigens:", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox245.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                        ' The second row of the CheckBox245 entry, split by hand because
                        ' point-drawn text does not wrap.
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                End If
            End If
        End If
        ' The latest start is row 66. The pregnancy answer takes its row plus a blank one.
        If lines <= 66 Then
            acabou(33) = "sim"
            ' With ComboBox31 empty the whole block is skipped, including the duration answer,
            ' because TextBox20 is read only inside it.
            If ComboBox31.Text <> "" And
                                 pri(33) <> "foi" Then
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, f, Brushes.Black, w, altura)
                    linha += 20
                    lines += 1
                    ' The duration answer is followed by another blank row. Starting from row 66,
                    ' the pregnancy answer goes on row 66 and the duration on row 68 at x 300, and
                    ' lines ends at 70.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, f, Brushes.Black, 300, altura)
                        linha += 20
                        lines += 1

                    End If

                End If
            End If
        End If
        ' acabou(34) is set only while pri(34) is unset. The two row increments run even when the
        ' symptom list turns out empty.
        If lines <= 64 Then
            If pri(34) <> "foi" Then

                q = e.MarginBounds
                Dim retangulo3 As New SizeF(q.Width, q.Height - 200)
                ' The first increment leaves the current row blank, and altura taken on the next
                ' row is replaced before anything is drawn.
                lines += 1
                altura = lines * f.GetHeight(e.Graphics)
                lines += 1
                ' Keeps this block at least 9 rows from the top of the drawing surface. When every
                ' earlier section was drawn on an earlier call, lines is 2 here and jumps to 9.
                If lines < 9 Then lines = 9

                ' acabou(34) is set only after the room check, the pri(34) test and the floor have
                ' all passed.
                acabou(34) = "sim"
                ' With an empty list, pri(34) stays unset. The block then runs again on the next
                ' call and adds its rows again.
                If sintomaspaciente.Items.Count <> 0 Then
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""

                    ' Items(0) is read only after the count check above, so at least one entry
                    ' exists here.
                    If sintomaspaciente.Items.Item(0).SubItems.Item(0).Text <> "" Then
                        ' For example, the entries "insônia", "cansaço" give "insônia, cansaço".
                        ' That is 16 characters, which takes the 2-row branch of the estimate
                        ' below.
                        unun = sintomaspaciente.Items.Item(0).SubItems.Item(0).Text
                    End If
                    ' Appends entries 1 onward with ", ", including empty ones.
                    For i As Integer = 1 To sintomaspaciente.Items.Count - 1

                        unun &= ", " & sintomaspaciente.Items.Item(i).SubItems.Item(0).Text
                    Next

                    unir.Text = unun
                    ' Starting from row 30, rows 30 to 32 stay blank and the label and list begin
                    ' on row 33. lines then jumps to 43 before the length estimate adds its rows.
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    ' Reserves 10 rows below the label row for the wrapped list. The length
                    ' estimate below adds more rows.
                    lines += 10
                    q = e.MarginBounds
                    Dim tex14 As New RectangleF(q.Left, altura + 8, q.Width, q.Height)
                    q = e.MarginBounds
                    ' tex starts on the label row itself, with no drop below it, and it spans the
                    ' full margin width and height, so the list wraps down the page.
                    Dim tex As New RectangleF(q.Left, altura, q.Width, q.Height)

                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, f, tamanho, string1, 50, 15)
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, f, Brushes.Black, tex, string1)

                    altura = lines * f.GetHeight(e.Graphics)
                    ' One row per full 90 characters, minus one, or 2 rows for lists under 90
                    ' characters. A 450-character list gets 10 + 4 = 14 rows in all; a
                    ' 60-character list gets 10 + 2 = 12.
                    lines += If(Int(Len(unir.Text) / 90) > 0, (Int(Len(unir.Text) / 90) - 1), 2)

                End If
                ' Emptied even when nothing was drawn, so the buffer starts clean for the next
                ' section.
                unir.Text = ""
            End If
        End If

        ' The limit is 25 plus one per unchecked box among the 26 counted here. The last item row
        ' is capped at 50.
        paradiminuir = 25
        ' Twenty-six boxes are counted, so the limit reaches 51 with none checked. Each checked
        ' box lowers it by one.
        If CheckBox67.Checked = False Then paradiminuir += 1
        If CheckBox66.Checked = False Then paradiminuir += 1
        If CheckBox65.Checked = False Then paradiminuir += 1
        If CheckBox70.Checked = False Then paradiminuir += 1
        If CheckBox69.Checked = False Then paradiminuir += 1
        If CheckBox68.Checked = False Then paradiminuir += 1
        If CheckBox73.Checked = False Then paradiminuir += 1
        If CheckBox72.Checked = False Then paradiminuir += 1
        If CheckBox71.Checked = False Then paradiminuir += 1
        If CheckBox76.Checked = False Then paradiminuir += 1
        If CheckBox75.Checked = False Then paradiminuir += 1
        If CheckBox74.Checked = False Then paradiminuir += 1
        If CheckBox79.Checked = False Then paradiminuir += 1
        If CheckBox78.Checked = False Then paradiminuir += 1
        If CheckBox77.Checked = False Then paradiminuir += 1
        If CheckBox84.Checked = False Then paradiminuir += 1
        If CheckBox83.Checked = False Then paradiminuir += 1
        If CheckBox82.Checked = False Then paradiminuir += 1
        If CheckBox81.Checked = False Then paradiminuir += 1
        If CheckBox86.Checked = False Then paradiminuir += 1
        If CheckBox85.Checked = False Then paradiminuir += 1
        If CheckBox256.Checked = False Then paradiminuir += 1
        If CheckBox255.Checked = False Then paradiminuir += 1
        If CheckBox254.Checked = False Then paradiminuir += 1
        If CheckBox253.Checked = False Then paradiminuir += 1
        If CheckBox80.Checked = False Then paradiminuir += 1

        ' This If also encloses the tongue section and the eye section below it, down to the End
        ' If just before the Xi palpation. If this check fails, none of the three are tried on
        ' this call, and acabou(35), acabou(36) and acabou(37) stay unset.
        If lines < paradiminuir Then
            ' Same floor of row 9 as the symptom block, for when every earlier section was drawn
            ' on an earlier call.
            If lines < 9 Then lines = 9
            ' acabou(35) is set before the image and the list. The tongue and eye sections below
            ' have their own room checks, but they run only when this one passed.
            acabou(35) = "sim"
            If CheckBox67.Checked = True Or
                CheckBox66.Checked = True Or
                CheckBox65.Checked = True Or
                CheckBox70.Checked = True Or
                CheckBox253.Checked = True Or
                CheckBox254.Checked = True Or
                CheckBox255.Checked = True Or
                CheckBox256.Checked = True Or
                CheckBox69.Checked = True Or
                CheckBox68.Checked = True Or
                CheckBox73.Checked = True Or
                CheckBox72.Checked = True Or
                CheckBox71.Checked = True Or
                CheckBox76.Checked = True Or
                CheckBox75.Checked = True Or
                CheckBox74.Checked = True Or
                CheckBox79.Checked = True Or
                CheckBox78.Checked = True Or
                CheckBox77.Checked = True Or
                CheckBox84.Checked = True Or
                CheckBox83.Checked = True Or
                CheckBox82.Checked = True Or
                CheckBox81.Checked = True Or
                CheckBox86.Checked = True Or
                CheckBox85.Checked = True Or
                CheckBox80.Checked = True Then
                If pri(35) <> "foi" Then
                    ' The face image is drawn beside the list. lines is later raised to at least
                    ' this value, so the next section starts below the image even when few items
                    ' are checked. Starting at row 20 with 3 items, lines would end at 25 and is
                    ' raised to 44.
                    Dim linna = lines + 24
                    ' The header row holds both the image and the F1 heading, drawn at the same
                    ' altura. The list items then start on the next row.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    pri(35) = "foi"
                    ' The image is drawn at its own size, at w + 300 on the header row. The text
                    ' column runs to its left.
                    Using imgFace As Image = My.Resources.face
                        e.Graphics.DrawImage(imgFace, w + 300, altura)
                    End Using
                    ' Section headings use F1. The row unit stays the height of f.
                    e.Graphics.DrawString("Fisiognomonia:", F1, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If CheckBox67.Checked = True Then
                        e.Graphics.DrawString("Região 1 com edema", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox66.Checked = True Then
                        e.Graphics.DrawString("Região 1 escura", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox65.Checked = True Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox70.Checked = True Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox253.Checked = True Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox254.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox255.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox256.Checked = True Then
                        e.Graphics.DrawString("Região 5 com rugas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox69.Checked = True Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox68.Checked = True Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox73.Checked = True Then
                        e.Graphics.DrawString("Região 6 pálida", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox72.Checked = True Then
                        e.Graphics.DrawString("Região 6 com rachaduras", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox71.Checked = True Then
                        e.Graphics.DrawString("Região 6 ressecada", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox76.Checked = True Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox75.Checked = True Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox74.Checked = True Then
                        e.Graphics.DrawString("Região 7 pálida", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox79.Checked = True Then
                        e.Graphics.DrawString("Região 7 com rachaduras", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox78.Checked = True Then
                        e.Graphics.DrawString("Região 7 ressecada", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox77.Checked = True Then
                        e.Graphics.DrawString("Região 8 vermelha", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox84.Checked = True Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox83.Checked = True Then
                        e.Graphics.DrawString("Região 9 vermelha", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox82.Checked = True Then
                        e.Graphics.DrawString("Região 9 pálida", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox81.Checked = True Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    ' CheckBox80 prints before CheckBox86 and CheckBox85 here, although the group
                    ' test lists it last.
                    If CheckBox80.Checked = True Then
                        e.Graphics.DrawString("Batimento das asas do nariz", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    If CheckBox85.Checked = True Then
                        e.Graphics.DrawString("Orelhas pálidas", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                    End If
                    ' Raises lines past the image when the list is shorter than 24 rows.
                    If lines < linna Then lines = linna
                End If
            End If
            ' This tongue section is reached only when the face check above passed. The limit is 3
            ' plus one per unchecked box among the 47 counted here, so the last item row is capped
            ' at 50.
            paradiminuir = 3
            ' paradiminuir is reset to 3 here, so the face section's limit no longer applies once
            ' the tongue count starts.
            If CheckBox4.Checked = False Then paradiminuir += 1
            If CheckBox3.Checked = False Then paradiminuir += 1
            If CheckBox40.Checked = False Then paradiminuir += 1
            If CheckBox44.Checked = False Then paradiminuir += 1
            If CheckBox21.Checked = False Then paradiminuir += 1
            If CheckBox20.Checked = False Then paradiminuir += 1
            If CheckBox32.Checked = False Then paradiminuir += 1
            If CheckBox62.Checked = False Then paradiminuir += 1
            If CheckBox33.Checked = False Then paradiminuir += 1
            If CheckBox35.Checked = False Then paradiminuir += 1
            If CheckBox34.Checked = False Then paradiminuir += 1
            If CheckBox25.Checked = False Then paradiminuir += 1
            If CheckBox24.Checked = False Then paradiminuir += 1
            If CheckBox31.Checked = False Then paradiminuir += 1
            If CheckBox23.Checked = False Then paradiminuir += 1
            If CheckBox22.Checked = False Then paradiminuir += 1
            If CheckBox29.Checked = False Then paradiminuir += 1
            If CheckBox28.Checked = False Then paradiminuir += 1
            If CheckBox27.Checked = False Then paradiminuir += 1
            If CheckBox26.Checked = False Then paradiminuir += 1
            If CheckBox30.Checked = False Then paradiminuir += 1
            If CheckBox53.Checked = False Then paradiminuir += 1
            If CheckBox52.Checked = False Then paradiminuir += 1
            If CheckBox51.Checked = False Then paradiminuir += 1
            If CheckBox50.Checked = False Then paradiminuir += 1
            If CheckBox41.Checked = False Then paradiminuir += 1
            If CheckBox37.Checked = False Then paradiminuir += 1
            If CheckBox36.Checked = False Then paradiminuir += 1
            If CheckBox49.Checked = False Then paradiminuir += 1
            If CheckBox48.Checked = False Then paradiminuir += 1
            If CheckBox39.Checked = False Then paradiminuir += 1
            If CheckBox47.Checked = False Then paradiminuir += 1
            If CheckBox46.Checked = False Then paradiminuir += 1
            If CheckBox61.Checked = False Then paradiminuir += 1
            If CheckBox60.Checked = False Then paradiminuir += 1
            If CheckBox59.Checked = False Then paradiminuir += 1
            If CheckBox58.Checked = False Then paradiminuir += 1
            If CheckBox45.Checked = False Then paradiminuir += 1
            If CheckBox42.Checked = False Then paradiminuir += 1
            If CheckBox38.Checked = False Then paradiminuir += 1
            If CheckBox57.Checked = False Then paradiminuir += 1
            If CheckBox56.Checked = False Then paradiminuir += 1
            If CheckBox43.Checked = False Then paradiminuir += 1
            If CheckBox55.Checked = False Then paradiminuir += 1
            If CheckBox54.Checked = False Then paradiminuir += 1
            If CheckBox64.Checked = False Then paradiminuir += 1
            If CheckBox63.Checked = False Then paradiminuir += 1


            ' The face block has already raised lines to at least 9. This check therefore passes
            ' only when paradiminuir is at least 10, which means at most 40 of the 47 boxes are
            ' checked.
            If lines < paradiminuir Then
                acabou(36) = "sim"
                If CheckBox4.Checked = True Or
                    CheckBox3.Checked = True Or
                    CheckBox21.Checked = True Or
                    CheckBox23.Checked = True Or
                    CheckBox20.Checked = True Or
                    CheckBox24.Checked = True Or
                    CheckBox32.Checked = True Or
                    CheckBox35.Checked = True Or
                    CheckBox22.Checked = True Or
                    CheckBox25.Checked = True Or
                    CheckBox62.Checked = True Or
                    CheckBox31.Checked = True Or
                    CheckBox34.Checked = True Or
                    CheckBox33.Checked = True Or
                    CheckBox29.Checked = True Or
                    CheckBox28.Checked = True Or
                    CheckBox27.Checked = True Or
                    CheckBox26.Checked = True Or
                    CheckBox30.Checked = True Or
                    CheckBox49.Checked = True Or
                    CheckBox50.Checked = True Or
                    CheckBox51.Checked = True Or
                    CheckBox36.Checked = True Or
                    CheckBox52.Checked = True Or
                    CheckBox41.Checked = True Or
                    CheckBox37.Checked = True Or
                    CheckBox53.Checked = True Or
                    CheckBox40.Checked = True Or
                    CheckBox48.Checked = True Or
                    CheckBox39.Checked = True Or
                    CheckBox47.Checked = True Or
                    CheckBox46.Checked = True Or
                    CheckBox61.Checked = True Or
                    CheckBox60.Checked = True Or
                    CheckBox55.Checked = True Or
                    CheckBox58.Checked = True Or
                    CheckBox44.Checked = True Or
                    CheckBox38.Checked = True Or
                    CheckBox42.Checked = True Or
                    CheckBox59.Checked = True Or
                    CheckBox57.Checked = True Or
                    CheckBox56.Checked = True Or
                    CheckBox43.Checked = True Or
                    CheckBox45.Checked = True Or
                    CheckBox54.Checked = True Or
                    CheckBox64.Checked = True Or
                    CheckBox63.Checked = True Then
                    If pri(36) <> "foi" Then
                        ' Starting from row 20, the heading and the image go on row 20, row 21
                        ' stays blank under the taller heading, and the items start on row 22.
                        ' Afterwards lines is raised to at least 42.
                        altura = lines * f.GetHeight(e.Graphics)
                        ' Two rows for the heading. The taller F1 heading gets a blank row below
                        ' it, and the items start two rows down.
                        lines += 2
                        pri(36) = "foi"
                        ' The tongue image is drawn at w + 240. lines is later raised to at least
                        ' this value, 22 rows below the heading, so the next section clears the
                        ' image.
                        Dim linhinha = lines + 20
                        ' The image is drawn at its own size on the heading row, to the right of
                        ' the list.
                        Using imgLingua As Image = My.Resources.lingua2
                            e.Graphics.DrawImage(imgLingua, w + 240, altura)
                        End Using
                        e.Graphics.DrawString("Língua:", F1, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                        If CheckBox4.Checked = True Then
                            e.Graphics.DrawString("Pálida e úmida", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox3.Checked = True Then
                            e.Graphics.DrawString("Pálida e seca", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox21.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua vermelha", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox23.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua vermelha", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox20.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox24.Checked = True Then
                            e.Graphics.DrawString("Centro da língua arroxeado", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox32.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox35.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão vermelha", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox22.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox25.Checked = True Then
                            e.Graphics.DrawString("Centro da língua vermelho", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox62.Checked = True Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox31.Checked = True Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox34.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox33.Checked = True Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox29.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox28.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox27.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox26.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox30.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox49.Checked = True Then
                            e.Graphics.DrawString("Saburra cinza", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox50.Checked = True Then
                            e.Graphics.DrawString("Saburra seca e amarela", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox51.Checked = True Then
                            e.Graphics.DrawString("Saburra espessa no centro", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox36.Checked = True Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox52.Checked = True Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox41.Checked = True Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox37.Checked = True Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox53.Checked = True Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox40.Checked = True Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox48.Checked = True Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox39.Checked = True Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox47.Checked = True Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox46.Checked = True Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox61.Checked = True Then
                            e.Graphics.DrawString("Fissuras horizontais", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox60.Checked = True Then
                            e.Graphics.DrawString("Fissuras irregulares", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox55.Checked = True Then
                            e.Graphics.DrawString("Língua enrolada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox58.Checked = True Then
                            e.Graphics.DrawString("Língua desviada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox44.Checked = True Then
                            e.Graphics.DrawString("Língua trêmula", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox38.Checked = True Then
                            e.Graphics.DrawString("Língua rígida", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox42.Checked = True Then
                            e.Graphics.DrawString("Lateral aumentada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox59.Checked = True Then
                            e.Graphics.DrawString("na área do estômago", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox57.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e pálida", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox56.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox43.Checked = True Then
                            e.Graphics.DrawString("Língua longa e vermelha", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox45.Checked = True Then
                            e.Graphics.DrawString("Língua com marcas de dentes", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox54.Checked = True Then
                            e.Graphics.DrawString("Língua ulcerada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox64.Checked = True Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox63.Checked = True Then
                            e.Graphics.DrawString("Coberta por feridas", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        ' Raises lines past the image when the list is shorter.
                        If lines < linhinha Then lines = linhinha
                    End If
                End If
            End If
            ' This eye section is also reached only when the face check passed. The limit is 33
            ' plus one per unchecked box among eighteen. With the 14-row drop below the heading,
            ' the last item row is capped at 64.
            paradiminuir = 33
            ' The limit runs from 33 with all eighteen boxes checked to 51 with none.
            If CheckBox1.Checked = False Then paradiminuir += 1
            If CheckBox2.Checked = False Then paradiminuir += 1
            If CheckBox6.Checked = False Then paradiminuir += 1
            If CheckBox5.Checked = False Then paradiminuir += 1
            If CheckBox10.Checked = False Then paradiminuir += 1
            If CheckBox9.Checked = False Then paradiminuir += 1
            If CheckBox8.Checked = False Then paradiminuir += 1
            If CheckBox7.Checked = False Then paradiminuir += 1
            If CheckBox14.Checked = False Then paradiminuir += 1
            If CheckBox13.Checked = False Then paradiminuir += 1
            If CheckBox12.Checked = False Then paradiminuir += 1
            If CheckBox11.Checked = False Then paradiminuir += 1
            If CheckBox18.Checked = False Then paradiminuir += 1
            If CheckBox17.Checked = False Then paradiminuir += 1
            If CheckBox16.Checked = False Then paradiminuir += 1
            If CheckBox15.Checked = False Then paradiminuir += 1
            If CheckBox19.Checked = False Then paradiminuir += 1
            If CheckBox252.Checked = False Then paradiminuir += 1

            If lines < paradiminuir Then
                ' Same floor of row 9 as the face section.
                If lines < 9 Then lines = 9
                ' The room check alone sets acabou(37), whether or not any eye box is checked.
                acabou(37) = "sim"
                If CheckBox1.Checked = True Or
                    CheckBox2.Checked = True Or
                    CheckBox6.Checked = True Or
                    CheckBox5.Checked = True Or
                    CheckBox10.Checked = True Or
                    CheckBox9.Checked = True Or
                    CheckBox8.Checked = True Or
                    CheckBox7.Checked = True Or
                    CheckBox14.Checked = True Or
                    CheckBox13.Checked = True Or
                    CheckBox12.Checked = True Or
                    CheckBox11.Checked = True Or
                    CheckBox18.Checked = True Or
                    CheckBox17.Checked = True Or
                    CheckBox16.Checked = True Or
                    CheckBox15.Checked = True Or
                    CheckBox19.Checked = True Or
                    CheckBox252.Checked = True Then
                    If pri(37) <> "foi" Then
                        ' Eighteen items at most. With all checked the limit is 33 and the latest
                        ' start is row 32. The heading then goes on row 32, the label on row 46,
                        ' the items on rows 47 to 64, and lines ends at 66.
                        altura = lines * f.GetHeight(e.Graphics)

                        pri(37) = "foi"
                        Dim linhua = lines + 11
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            e.Graphics.DrawImage(imgIris, w + 150, altura)
                        End Using
                        ' The iris image sits at w + 150 on the heading row. The "Sinais" label
                        ' and the items go 14 rows down, below the image. With the heading on row
                        ' 30, the label is on row 44 and the first item on row 45.
                        lines += 14
                        e.Graphics.DrawString("Olho segundo a MTC:", F1, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                        e.Graphics.DrawString("Sinais dos olhos:", f, Brushes.Black, w, altura)
                        altura = lines * f.GetHeight(e.Graphics)
                        lines += 1
                        If CheckBox1.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox2.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox6.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox5.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox10.Checked = True Then
                            e.Graphics.DrawString("Esclera escura", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox9.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox7.Checked = True Then
                            e.Graphics.DrawString("Globo ocular protaído", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox14.Checked = True Then
                            e.Graphics.DrawString("Globo ocular afundado", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox13.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox12.Checked = True Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox11.Checked = True Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox18.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox17.Checked = True Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox16.Checked = True Then
                            e.Graphics.DrawString("Pálpebras escuras", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox15.Checked = True Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox19.Checked = True Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                        If CheckBox252.Checked = True Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                End If
            End If
        End If
        ' The limit is 56 plus one per point where neither button is chosen, across 12 points. The
        ' last point row is capped at 67.
        paradiminuir = 56
        ' Each point is a pair of buttons. Only a pair with neither button chosen raises the
        ' limit, so the count below equals the number of point rows that will not print.
        If RadioButton86.Checked = False And
                RadioButton87.Checked = False Then paradiminuir += 1
        If RadioButton88.Checked = False And
                RadioButton89.Checked = False Then paradiminuir += 1
        If RadioButton90.Checked = False And
                RadioButton91.Checked = False Then paradiminuir += 1
        If RadioButton92.Checked = False And
                RadioButton93.Checked = False Then paradiminuir += 1
        If RadioButton94.Checked = False And
                RadioButton95.Checked = False Then paradiminuir += 1
        If RadioButton96.Checked = False And
                RadioButton97.Checked = False Then paradiminuir += 1
        If RadioButton98.Checked = False And
                RadioButton99.Checked = False Then paradiminuir += 1
        If RadioButton100.Checked = False And
                RadioButton101.Checked = False Then paradiminuir += 1
        If RadioButton102.Checked = False And
                RadioButton103.Checked = False Then paradiminuir += 1
        If RadioButton104.Checked = False And
                RadioButton105.Checked = False Then paradiminuir += 1
        If RadioButton106.Checked = False And
                RadioButton107.Checked = False Then paradiminuir += 1
        If RadioButton108.Checked = False And
                RadioButton109.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(38) = "sim"
            If RadioButton86.Checked = True Or
                RadioButton87.Checked = True Or
                RadioButton88.Checked = True Or
                RadioButton89.Checked = True Or
                RadioButton90.Checked = True Or
                RadioButton91.Checked = True Or
                RadioButton92.Checked = True Or
                RadioButton93.Checked = True Or
                RadioButton94.Checked = True Or
                RadioButton95.Checked = True Or
                RadioButton96.Checked = True Or
                RadioButton97.Checked = True Or
                RadioButton98.Checked = True Or
                RadioButton99.Checked = True Or
                RadioButton100.Checked = True Or
                RadioButton101.Checked = True Or
                RadioButton102.Checked = True Or
                RadioButton103.Checked = True Or
                RadioButton104.Checked = True Or
                RadioButton105.Checked = True Or
                RadioButton106.Checked = True Or
                RadioButton107.Checked = True Or
                RadioButton108.Checked = True Or
                RadioButton109.Checked = True Then
                ' A point row prints only when one button of its pair is chosen. A pair with
                ' neither chosen prints nothing and adds no row.
                If pri(38) <> "foi" Then
                    ' Twelve point rows at most. With every pair set the limit is 56 and the
                    ' latest start is row 55. The heading then goes on row 55, the points on rows
                    ' 56 to 67, and lines ends at 69.
                    pri(38) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Palpação pontos Xi:", F1, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1

                    ' The first button of each pair prints "superficial" and the second
                    ' "profundo".
                    If RadioButton86.Checked = True Or
                        RadioButton87.Checked = True Then
                        ' The first button of the pair is tested first, so if both were checked
                        ' only "superficial" would print for this point.
                        If RadioButton86.Checked = True Then
                            e.Graphics.DrawString("P6 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("P6 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton88.Checked = True Or
                        RadioButton89.Checked = True Then
                        If RadioButton88.Checked = True Then
                            e.Graphics.DrawString("PC4 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton90.Checked = True Or
                        RadioButton91.Checked = True Then
                        If RadioButton90.Checked = True Then
                            e.Graphics.DrawString("C6 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("C6 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton92.Checked = True Or
                        RadioButton93.Checked = True Then
                        If RadioButton92.Checked = True Then
                            e.Graphics.DrawString("BP8 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton94.Checked = True Or
                        RadioButton95.Checked = True Then
                        If RadioButton94.Checked = True Then
                            e.Graphics.DrawString("F6 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("F6 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton96.Checked = True Or
                        RadioButton97.Checked = True Then
                        If RadioButton96.Checked = True Then
                            e.Graphics.DrawString("R5 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("R5 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton98.Checked = True Or
                        RadioButton99.Checked = True Then
                        If RadioButton98.Checked = True Then
                            e.Graphics.DrawString("IG7 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton100.Checked = True Or
                        RadioButton101.Checked = True Then
                        If RadioButton100.Checked = True Then
                            e.Graphics.DrawString("TA7 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton102.Checked = True Or
                        RadioButton103.Checked = True Then
                        If RadioButton102.Checked = True Then
                            e.Graphics.DrawString("ID6 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton104.Checked = True Or
                        RadioButton105.Checked = True Then
                        If RadioButton104.Checked = True Then
                            e.Graphics.DrawString("E34 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("E34 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton106.Checked = True Or
                        RadioButton107.Checked = True Then
                        If RadioButton106.Checked = True Then
                            e.Graphics.DrawString("VB36 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton108.Checked = True Or
                        RadioButton109.Checked = True Then
                        If RadioButton108.Checked = True Then
                            e.Graphics.DrawString("B63 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B63 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                End If
            End If
        End If
        ' Same rule as the Xi points: 56 plus one per pair with neither chosen, across 12 pairs.
        ' The last row is capped at 67.
        paradiminuir = 56
        ' The pairs are not numbered in sequence. RadioButton61 goes with 63 and RadioButton62
        ' with 64, matching the point rows below.
        If RadioButton61.Checked = False And
                RadioButton63.Checked = False Then paradiminuir += 1
        If RadioButton62.Checked = False And
                RadioButton64.Checked = False Then paradiminuir += 1
        If RadioButton65.Checked = False And
                RadioButton66.Checked = False Then paradiminuir += 1
        If RadioButton68.Checked = False And
                RadioButton69.Checked = False Then paradiminuir += 1
        If RadioButton76.Checked = False And
                RadioButton77.Checked = False Then paradiminuir += 1
        If RadioButton74.Checked = False And
                RadioButton75.Checked = False Then paradiminuir += 1
        If RadioButton72.Checked = False And
                RadioButton73.Checked = False Then paradiminuir += 1
        If RadioButton70.Checked = False And
                RadioButton71.Checked = False Then paradiminuir += 1
        If RadioButton84.Checked = False And
                RadioButton85.Checked = False Then paradiminuir += 1
        If RadioButton82.Checked = False And
                RadioButton83.Checked = False Then paradiminuir += 1
        If RadioButton80.Checked = False And
                RadioButton81.Checked = False Then paradiminuir += 1
        If RadioButton78.Checked = False And
                RadioButton79.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(39) = "sim"
            If RadioButton61.Checked = True Or
                RadioButton63.Checked = True Or
                RadioButton62.Checked = True Or
                RadioButton64.Checked = True Or
                RadioButton65.Checked = True Or
                RadioButton66.Checked = True Or
                RadioButton68.Checked = True Or
                RadioButton69.Checked = True Or
                RadioButton76.Checked = True Or
                RadioButton77.Checked = True Or
                RadioButton74.Checked = True Or
                RadioButton75.Checked = True Or
                RadioButton72.Checked = True Or
                RadioButton73.Checked = True Or
                RadioButton70.Checked = True Or
                RadioButton71.Checked = True Or
                RadioButton84.Checked = True Or
                RadioButton85.Checked = True Or
                RadioButton82.Checked = True Or
                RadioButton83.Checked = True Or
                RadioButton80.Checked = True Or
                RadioButton81.Checked = True Or
                RadioButton78.Checked = True Or
                RadioButton79.Checked = True Then
                If pri(39) <> "foi" Then

                    ' Twelve point rows at most, printed in this order: B13, B14, B15, B20, B18,
                    ' B23, B25, B22, B27, B21, B19, B28.
                    pri(39) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Palpação pontos Shu:", F1, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    ' Points are printed in the order of these tests, not in point-number order.
                    If RadioButton61.Checked = True Or
                        RadioButton63.Checked = True Then
                        If RadioButton61.Checked = True Then
                            e.Graphics.DrawString("B13 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B13 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton62.Checked = True Or
                        RadioButton64.Checked = True Then
                        If RadioButton62.Checked = True Then
                            e.Graphics.DrawString("B14 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B14 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton65.Checked = True Or
                        RadioButton66.Checked = True Then
                        If RadioButton65.Checked = True Then
                            e.Graphics.DrawString("B15 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B15 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton68.Checked = True Or
                        RadioButton69.Checked = True Then
                        If RadioButton68.Checked = True Then
                            e.Graphics.DrawString("B20 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B20 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton76.Checked = True Or
                        RadioButton77.Checked = True Then
                        If RadioButton76.Checked = True Then
                            e.Graphics.DrawString("B18 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B18 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton74.Checked = True Or
                        RadioButton75.Checked = True Then
                        If RadioButton74.Checked = True Then
                            e.Graphics.DrawString("B23 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B23 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton72.Checked = True Or
                        RadioButton73.Checked = True Then
                        If RadioButton72.Checked = True Then
                            e.Graphics.DrawString("B25 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B25 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton70.Checked = True Or
                        RadioButton71.Checked = True Then
                        If RadioButton70.Checked = True Then
                            e.Graphics.DrawString("B22 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B22 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton84.Checked = True Or
                        RadioButton85.Checked = True Then
                        If RadioButton84.Checked = True Then
                            e.Graphics.DrawString("B27 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B27 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton82.Checked = True Or
                        RadioButton83.Checked = True Then
                        If RadioButton82.Checked = True Then
                            e.Graphics.DrawString("B21 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B21 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton80.Checked = True Or
                        RadioButton81.Checked = True Then
                        If RadioButton80.Checked = True Then
                            e.Graphics.DrawString("B19 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B19 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton78.Checked = True Or
                        RadioButton79.Checked = True Then
                        If RadioButton78.Checked = True Then
                            e.Graphics.DrawString("B28 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("B28 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                End If
            End If
        End If
        ' Same rule again for the 12 Mo points. The last row is capped at 67.
        paradiminuir = 56
        If RadioButton128.Checked = False And
                RadioButton129.Checked = False Then paradiminuir += 1
        If RadioButton130.Checked = False And
                RadioButton131.Checked = False Then paradiminuir += 1
        If RadioButton132.Checked = False And
                RadioButton133.Checked = False Then paradiminuir += 1
        If RadioButton152.Checked = False And
                RadioButton153.Checked = False Then paradiminuir += 1
        If RadioButton154.Checked = False And
                RadioButton155.Checked = False Then paradiminuir += 1
        If RadioButton156.Checked = False And
                RadioButton157.Checked = False Then paradiminuir += 1
        If RadioButton158.Checked = False And
                RadioButton159.Checked = False Then paradiminuir += 1
        If RadioButton160.Checked = False And
                RadioButton161.Checked = False Then paradiminuir += 1
        If RadioButton162.Checked = False And
                RadioButton163.Checked = False Then paradiminuir += 1
        If RadioButton164.Checked = False And
                RadioButton165.Checked = False Then paradiminuir += 1
        If RadioButton166.Checked = False And
                RadioButton167.Checked = False Then paradiminuir += 1
        If RadioButton168.Checked = False And
                RadioButton169.Checked = False Then paradiminuir += 1
        ' This first Mo block sets acabou(40) when its room check passes. The second Mo block near
        ' the end of the page can also set it.
        If lines < paradiminuir Then
            acabou(40) = "sim"
            If RadioButton128.Checked = True Or
            RadioButton129.Checked = True Or
            RadioButton130.Checked = True Or
            RadioButton131.Checked = True Or
            RadioButton132.Checked = True Or
            RadioButton133.Checked = True Or
            RadioButton152.Checked = True Or
            RadioButton153.Checked = True Or
            RadioButton154.Checked = True Or
            RadioButton155.Checked = True Or
            RadioButton156.Checked = True Or
            RadioButton157.Checked = True Or
            RadioButton158.Checked = True Or
            RadioButton159.Checked = True Or
            RadioButton160.Checked = True Or
            RadioButton161.Checked = True Or
            RadioButton162.Checked = True Or
            RadioButton163.Checked = True Or
            RadioButton164.Checked = True Or
            RadioButton165.Checked = True Or
            RadioButton166.Checked = True Or
            RadioButton167.Checked = True Or
            RadioButton168.Checked = True Or
            RadioButton169.Checked = True Then
                If pri(40) <> "foi" Then

                    ' Starting from row 50 with all 12 points set, the heading goes on row 50, the
                    ' points on rows 51 to 62, and lines ends at 64.
                    pri(40) = "foi"
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Palpação pontos Mo:", F1, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If RadioButton128.Checked = True Or
                        RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("P1 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or
                        RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or
                        RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton152.Checked = True Or
                        RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("F13 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or
                        RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("F14 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or
                        RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or
                        RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("E25 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton160.Checked = True Or
                        RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or
                        RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton164.Checked = True Or
                        RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or
                        RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or
                        RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                End If
            End If
        End If
        ' The limit is 59 plus one per organ whose strength pair has neither button chosen, across
        ' 6 organs. Only the strength pairs are counted, not the beat-count buttons. The last
        ' organ row is capped at 65.
        paradiminuir = 59

        ' Only the six strength pairs raise the limit, so it runs from 59 with every organ's
        ' strength set to 65 with none.
        If RadioButton1.Checked = False And
                RadioButton2.Checked = False Then paradiminuir += 1

        If RadioButton8.Checked = False And
                RadioButton9.Checked = False Then paradiminuir += 1

        If RadioButton10.Checked = False And
                RadioButton11.Checked = False Then paradiminuir += 1

        If RadioButton23.Checked = False And
                RadioButton24.Checked = False Then paradiminuir += 1

        If RadioButton21.Checked = False And
                RadioButton22.Checked = False Then paradiminuir += 1
        If RadioButton19.Checked = False And
                RadioButton20.Checked = False Then paradiminuir += 1
        If lines < paradiminuir Then
            acabou(41) = "sim"
            ' This test also passes when only beat-count buttons are chosen. In that case the
            ' heading is drawn and pri(41) is set, but no organ row prints, because every organ
            ' row also needs a strength button.
            If RadioButton1.Checked = True Or
                RadioButton2.Checked = True Or
                RadioButton4.Checked = True Or
                RadioButton5.Checked = True Or
                RadioButton6.Checked = True Or
                RadioButton8.Checked = True Or
                RadioButton9.Checked = True Or
                RadioButton14.Checked = True Or
                RadioButton15.Checked = True Or
                RadioButton13.Checked = True Or
                RadioButton10.Checked = True Or
                RadioButton11.Checked = True Or
                RadioButton7.Checked = True Or
                RadioButton12.Checked = True Or
                RadioButton3.Checked = True Or
                RadioButton23.Checked = True Or
                RadioButton24.Checked = True Or
                RadioButton29.Checked = True Or
                RadioButton30.Checked = True Or
                RadioButton28.Checked = True Or
                RadioButton21.Checked = True Or
                RadioButton22.Checked = True Or
                RadioButton26.Checked = True Or
                RadioButton27.Checked = True Or
                RadioButton25.Checked = True Or
                RadioButton19.Checked = True Or
                RadioButton20.Checked = True Or
                RadioButton17.Checked = True Or
                RadioButton18.Checked = True Or
                RadioButton16.Checked = True Then
                If pri(41) <> "foi" Then

                    ' With all six organs set the limit is 59 and the latest start is row 58. Row
                    ' 58 stays blank, the heading goes on row 59, the organ rows on 60 to 65, and
                    ' lines ends at 66.
                    pri(41) = "foi"
                    ' Leaves a blank row, puts the heading on the next row, and starts the organ
                    ' rows right after it. Starting at row L: heading on L + 1, first organ on L +
                    ' 2.
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    ' The heading is drawn at a point in F1 and is not wrapped.
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", F1, Brushes.Black, w, altura)
                    linha += 20
                    ' Each organ combines a strength pair (pleno e forte / fino e fraco) with a
                    ' beat-count triple (more than five / four to five / fewer than four). Exactly
                    ' one of six lines prints when one button of each group is chosen. If either
                    ' group has nothing chosen, nothing prints for that organ.
                    If RadioButton1.Checked = True And
                        RadioButton4.Checked = True Then
                        ' The row is taken before drawing and advanced after, so organ rows follow
                        ' each other with no blank row.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton1.Checked = True And
                        RadioButton5.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton1.Checked = True And
                        RadioButton6.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton2.Checked = True And
                        RadioButton4.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton2.Checked = True And
                        RadioButton5.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton2.Checked = True And
                        RadioButton6.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    ' Gallbladder: RadioButton8 and RadioButton9 give the strength; RadioButton14,
                    ' RadioButton15 and RadioButton13 give the three beat counts.
                    If RadioButton8.Checked = True And
                        RadioButton14.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton8.Checked = True And
                        RadioButton15.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton8.Checked = True And
                        RadioButton13.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton9.Checked = True And
                        RadioButton14.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton9.Checked = True And
                        RadioButton15.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton9.Checked = True And
                        RadioButton13.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    '-----bexiga
                    If RadioButton10.Checked = True And
                        RadioButton7.Checked = True Then
                        ' Bladder: RadioButton10 and RadioButton11 give the strength;
                        ' RadioButton7, RadioButton12 and RadioButton3 give the beat counts.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton10.Checked = True And
                        RadioButton12.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton10.Checked = True And
                        RadioButton3.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton11.Checked = True And
                        RadioButton7.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton11.Checked = True And
                        RadioButton12.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton11.Checked = True And
                        RadioButton3.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    ' Heart: RadioButton23 and RadioButton24 give the strength; RadioButton29,
                    ' RadioButton30 and RadioButton28 give the beat counts.
                    If RadioButton23.Checked = True And
                        RadioButton29.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton23.Checked = True And
                        RadioButton30.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton23.Checked = True And
                        RadioButton28.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton24.Checked = True And
                        RadioButton29.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton24.Checked = True And
                        RadioButton30.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton24.Checked = True And
                        RadioButton28.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    ' Liver: RadioButton21 and RadioButton22 give the strength; RadioButton26,
                    ' RadioButton27 and RadioButton25 give the beat counts.
                    If RadioButton21.Checked = True And
                        RadioButton26.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton21.Checked = True And
                        RadioButton27.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton21.Checked = True And
                        RadioButton25.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton22.Checked = True And
                        RadioButton26.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton22.Checked = True And
                        RadioButton27.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton22.Checked = True And
                        RadioButton25.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    '------rim---------
                    If RadioButton19.Checked = True And
                        RadioButton17.Checked = True Then
                        ' Kidney: RadioButton19 and RadioButton20 give the strength;
                        ' RadioButton17, RadioButton18 and RadioButton16 give the beat counts.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton19.Checked = True And
                        RadioButton18.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton19.Checked = True And
                        RadioButton16.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton20.Checked = True And
                        RadioButton17.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton20.Checked = True And
                        RadioButton18.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton20.Checked = True And
                        RadioButton16.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                End If
            End If
        End If
        ' Right wrist, same rule: 59 plus one per organ with neither strength button chosen,
        ' across 6 organs. The last row is capped at 65.
        paradiminuir = 59

        If RadioButton38.Checked = False And
                RadioButton39.Checked = False Then paradiminuir += 1

        If RadioButton36.Checked = False And
                RadioButton37.Checked = False Then paradiminuir += 1

        If RadioButton34.Checked = False And
                RadioButton35.Checked = False Then paradiminuir += 1

        If RadioButton53.Checked = False And
                RadioButton54.Checked = False Then paradiminuir += 1

        If RadioButton51.Checked = False And
                RadioButton52.Checked = False Then paradiminuir += 1

        If RadioButton49.Checked = False And
                RadioButton50.Checked = False Then paradiminuir += 1

        If lines < paradiminuir Then
            acabou(42) = "sim"
            ' As on the left wrist, beat-count buttons alone pass this test. They lead to a
            ' heading with no organ rows beneath it.
            If RadioButton38.Checked = True Or
                 RadioButton39.Checked = True Or
                 RadioButton44.Checked = True Or
                 RadioButton45.Checked = True Or
                 RadioButton43.Checked = True Or
                 RadioButton36.Checked = True Or
                 RadioButton37.Checked = True Or
                 RadioButton41.Checked = True Or
                 RadioButton42.Checked = True Or
                 RadioButton40.Checked = True Or
                 RadioButton34.Checked = True Or
                 RadioButton35.Checked = True Or
                 RadioButton32.Checked = True Or
                 RadioButton33.Checked = True Or
                 RadioButton31.Checked = True Or
                 RadioButton53.Checked = True Or
                 RadioButton54.Checked = True Or
                 RadioButton59.Checked = True Or
                 RadioButton60.Checked = True Or
                 RadioButton58.Checked = True Or
                 RadioButton51.Checked = True Or
                 RadioButton52.Checked = True Or
                 RadioButton56.Checked = True Or
                 RadioButton57.Checked = True Or
                 RadioButton55.Checked = True Or
                 RadioButton49.Checked = True Or
                 RadioButton50.Checked = True Or
                 RadioButton47.Checked = True Or
                 RadioButton48.Checked = True Or
                 RadioButton46.Checked = True Then
                If pri(42) <> "foi" Then

                    ' With all six organs set and a start at row 58, row 58 stays blank, the
                    ' heading goes on row 59, the organ rows on 60 to 65, and lines ends at 66.
                    ' The organs print in this order: large intestine, stomach, triple burner,
                    ' lung, spleen-pancreas, pericardium.
                    pri(42) = "foi"
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", F1, Brushes.Black, w, altura)
                    linha += 20
                    ' Large intestine: RadioButton38 and RadioButton39 give the strength;
                    ' RadioButton44, RadioButton45 and RadioButton43 give the beat counts.
                    If RadioButton38.Checked = True And
                        RadioButton44.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton38.Checked = True And
                        RadioButton45.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton38.Checked = True And
                        RadioButton43.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton39.Checked = True And
                        RadioButton44.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton39.Checked = True And
                        RadioButton45.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton39.Checked = True And
                        RadioButton43.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    '------estomago
                    If RadioButton36.Checked = True And
                        RadioButton41.Checked = True Then
                        ' Stomach: RadioButton36 and RadioButton37 give the strength;
                        ' RadioButton41, RadioButton42 and RadioButton40 give the beat counts.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton36.Checked = True And
                        RadioButton42.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton36.Checked = True And
                        RadioButton40.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton37.Checked = True And
                        RadioButton41.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton37.Checked = True And
                        RadioButton42.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton37.Checked = True And
                        RadioButton40.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    '-------TA
                    If RadioButton34.Checked = True And
                        RadioButton32.Checked = True Then
                        ' Triple burner: RadioButton34 and RadioButton35 give the strength;
                        ' RadioButton32, RadioButton33 and RadioButton31 give the beat counts.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton34.Checked = True And
                        RadioButton33.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton34.Checked = True And
                        RadioButton31.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton35.Checked = True And
                        RadioButton32.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton35.Checked = True And
                        RadioButton33.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton35.Checked = True And
                        RadioButton31.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    '-----pulmao
                    If RadioButton53.Checked = True And
                        RadioButton59.Checked = True Then
                        ' Lung: RadioButton53 and RadioButton54 give the strength; RadioButton59,
                        ' RadioButton60 and RadioButton58 give the beat counts.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton53.Checked = True And
                        RadioButton60.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton53.Checked = True And
                        RadioButton58.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton54.Checked = True And
                        RadioButton59.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton54.Checked = True And
                        RadioButton60.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton54.Checked = True And
                        RadioButton58.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    '------bapan
                    If RadioButton51.Checked = True And
                        RadioButton56.Checked = True Then
                        ' Spleen-pancreas: RadioButton51 and RadioButton52 give the strength;
                        ' RadioButton56, RadioButton57 and RadioButton55 give the beat counts.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton51.Checked = True And
                        RadioButton57.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton51.Checked = True And
                        RadioButton55.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton52.Checked = True And
                        RadioButton56.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton52.Checked = True And
                        RadioButton57.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton52.Checked = True And
                        RadioButton55.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    '-----pericardio
                    If RadioButton49.Checked = True And
                        RadioButton47.Checked = True Then
                        ' Pericardium: RadioButton49 and RadioButton50 give the strength;
                        ' RadioButton47, RadioButton48 and RadioButton46 give the beat counts.
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton49.Checked = True And
                        RadioButton48.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton49.Checked = True And
                        RadioButton46.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton50.Checked = True And
                        RadioButton47.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton50.Checked = True And
                        RadioButton48.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If
                    If RadioButton50.Checked = True And
                        RadioButton46.Checked = True Then
                        altura = lines * f.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", f, Brushes.Black, w, altura)
                        lines += 1
                    End If

                End If
            End If
        End If
        ' This is a second chance for the Mo palpation list, with a fixed limit of row 55. It
        ' draws only while pri(40) is still unset, that is when the block above has not drawn the
        ' list on this or an earlier call. With all 12 points chosen and a start at row 55, the
        ' header is on row 55 and the last point on row 67.
        If lines <= 55 Then
            ' acabou(40) is set here whenever lines is at most 55. The closing check can therefore
            ' count section 40 as done even on a call where the first Mo block failed its room
            ' check.
            acabou(40) = "sim"
            If RadioButton128.Checked = True Or
            RadioButton129.Checked = True Or
            RadioButton130.Checked = True Or
            RadioButton131.Checked = True Or
            RadioButton132.Checked = True Or
            RadioButton133.Checked = True Or
            RadioButton152.Checked = True Or
            RadioButton153.Checked = True Or
            RadioButton154.Checked = True Or
            RadioButton155.Checked = True Or
            RadioButton156.Checked = True Or
            RadioButton157.Checked = True Or
            RadioButton158.Checked = True Or
            RadioButton159.Checked = True Or
            RadioButton160.Checked = True Or
            RadioButton161.Checked = True Or
            RadioButton162.Checked = True Or
            RadioButton163.Checked = True Or
            RadioButton164.Checked = True Or
            RadioButton165.Checked = True Or
            RadioButton166.Checked = True Or
            RadioButton167.Checked = True Or
            RadioButton168.Checked = True Or
            RadioButton169.Checked = True Then
                If pri(40) <> "foi" Then

                    pri(40) = "foi"
                    ' From a start at row 40 with all 12 points set, the heading goes on row 40,
                    ' the points on rows 41 to 52, and lines ends at 54.
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("Palpação pontos Mo:", F1, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    If RadioButton128.Checked = True Or
                        RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("P1 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or
                        RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or
                        RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton152.Checked = True Or
                        RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("F13 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or
                        RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("F14 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or
                        RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or
                        RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("E25 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton160.Checked = True Or
                        RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or
                        RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton164.Checked = True Or
                        RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or
                        RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or
                        RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", f, Brushes.Black, w, altura)
                            altura = lines * f.GetHeight(e.Graphics)
                            lines += 1
                        End If
                    End If
                End If
            End If
        End If
        ' The diagnosis, auricular, chiropractic and consent blocks wait until every section from
        ' 7 to 41 has passed its room check on this or an earlier call. A section that was skipped
        ' for lack of room keeps aaa at "nao".
        Dim aaa As String = "sim"
        ' Stops at the first section from 7 to 41 that has not passed its room check.
        For j As Integer = 7 To 41
            ' The loop stops at 41, so the right-wrist section, acabou(42), is not among the marks
            ' this check requires.
            If acabou(j) <> "sim" Then
                aaa = "nao"
                Exit For
            End If
        Next
        ' Keeps one row per treatment point free below the diagnosis. With 5 points the block
        ' starts only while lines < 44; with 49 or more points it never starts.
        paradiminuir = 49 - pontostratado.Items.Count
        ' For example, 3 treatment entries give a limit of 46, so the block starts only while
        ' lines is 45 or less.
        If lines < paradiminuir And
            aaa = "sim" Then

            ' A blank row before the diagnosis heading.
            lines += 1
            ' altura taken here is the diagnosis heading row. When no diagnosis field has text,
            ' this row stays blank and the goal heading comes two rows below the start.
            altura = lines * f.GetHeight(e.Graphics)

            ' acabou(44) is set whenever the room check and aaa pass, whether or not anything is
            ' drawn below.
            acabou(44) = "sim"
            ' pri(44) is set even when all three diagnosis fields and both lists are empty. The
            ' auricular and chiropractic blocks need pri(44) set before they can run.
            If pri(44) <> "foi" Then
                pri(44) = "foi"
                ' The heading prints only when at least one of the three diagnosis fields has
                ' text.
                If DIAG.Text <> "" Or
                    DIAG2.Text <> "" Or
                    DIAGYINYANG.Text <> "" Then
                    ' Starting from row 30 with all three fields filled, the heading goes on row
                    ' 31, DIAG on row 32, DIAG2 on row 35 and DIAGYINYANG on row 38, and lines
                    ' ends at 40.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", F1, Brushes.Black, w, altura)
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    If DIAG.Text <> "" Then
                        q = e.MarginBounds
                        ' Each entry is drawn into a rectangle as wide as the margins, starting at
                        ' its row, so long text wraps. The rows reserved stay fixed however many
                        ' lines the text really takes.
                        Dim tex3 As New RectangleF(q.Left, altura, q.Width, q.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, f, tamanho, string1, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, f, Brushes.Black, tex3, string1)
                        linha += 20
                        ' Each diagnosis entry reserves three rows whatever its length; the
                        ' yin-yang entry reserves two.
                        lines += 3
                        altura = lines * f.GetHeight(e.Graphics)
                    End If
                    If DIAG2.Text <> "" Then
                        q = e.MarginBounds
                        Dim tex30 As New RectangleF(q.Left, altura, q.Width, q.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, f, tamanho, string1, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, f, Brushes.Black, tex30, string1)
                        linha += 20
                        lines += 3
                        altura = lines * f.GetHeight(e.Graphics)
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        q = e.MarginBounds
                        Dim tex31 As New RectangleF(q.Left, altura, q.Width, q.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, f, tamanho, string1, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, f, Brushes.Black, tex31, string1)
                        linha += 20
                        lines += 2
                        altura = lines * f.GetHeight(e.Graphics)
                    End If

                End If
                ' A blank row between the diagnosis and the goals.
                lines += 1
                ' Following the trace above, the blank row is row 40 and the goal heading goes on
                ' row 41.
                altura = lines * f.GetHeight(e.Graphics)

                ' And binds tighter than Or. aaa is already "sim" inside this block, so the test
                ' comes down to any of the three goal fields having text.
                If obje1.Text <> "" Or
                    obje2.Text <> "" Or
                    objeyinyang.Text <> "" And aaa = "sim" Then
                    ' Goal entries follow the same pattern. With the heading on row 41, obje1 goes
                    ' on row 42, obje2 on row 45 and objeyinyang on row 48, and lines ends at 50.
                    e.Graphics.DrawString("Objetivo:", F1, Brushes.Black, w, altura)
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    If obje1.Text <> "" Then
                        q = e.MarginBounds
                        Dim x6 As New RectangleF(q.Left, altura, q.Width, q.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, f, tamanho, string1, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, f, Brushes.Black, x6, string1)
                        linha += 20
                        ' Each goal entry reserves three rows whatever its length; the yin-yang
                        ' goal reserves two.
                        lines += 3
                        altura = lines * f.GetHeight(e.Graphics)

                    End If
                    If obje2.Text <> "" Then
                        q = e.MarginBounds
                        Dim x7 As New RectangleF(q.Left, altura, q.Width, q.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, f, tamanho, string1, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, f, Brushes.Black, x7, string1)
                        linha += 20
                        lines += 3
                        altura = lines * f.GetHeight(e.Graphics)

                    End If
                    If objeyinyang.Text <> "" Then
                        q = e.MarginBounds
                        Dim x8 As New RectangleF(q.Left, altura, q.Width, q.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, f, tamanho, string1, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, f, Brushes.Black, x8, string1)
                        linha += 20
                        lines += 2
                        altura = lines * f.GetHeight(e.Graphics)

                    End If

                End If

                ' Runs when the list has at least one entry.
                If pontostratado.Items.Count - 1 >= 0 _
                    And aaa = "sim" Then
                    ' The treatment heading follows one blank row after the goals. Starting from
                    ' row 50, the heading goes on row 51 and the entries start on row 52.
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Conduta definida pelo profissional:", F1, Brushes.Black, w, altura)
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    ' Only entries with text take a row. The room check above subtracted the full
                    ' entry count from 49, including empty entries.
                    For i As Integer = 0 To pontostratado.Items.Count - 1
                        ' One row per entry, with SubItems 0, 1 and 2 joined by " - ", so every
                        ' entry needs three subitems. An entry with an empty first column is
                        ' skipped and takes no row.
                        If pontostratado.Items.Item(i).SubItems.Item(0).Text <> "" Then
                            ' Each row is drawn at a point, so a long entry runs past the right
                            ' margin instead of wrapping.
                            e.Graphics.DrawString(pontostratado.Items.Item(i).SubItems.Item(0).Text & " - " & pontostratado.Items.Item(i).SubItems.Item(1).Text & " - " & pontostratado.Items.Item(i).SubItems.Item(2).Text, f, Brushes.Black, w, altura)
                            lines += 1
                            altura = lines * f.GetHeight(e.Graphics)
                        End If

                    Next

                End If
            End If

        End If

        ' Runs only after the diagnosis block has set pri(44), on the same call or a later one.
        ' The latest start is row 64.
        If lines < 65 And
            aaa = "sim" And
            pri(44) = "foi" Then

            ' This block is gated by pri(44), so it never runs on a call before the diagnosis
            ' block has run. It also needs aaa to be "sim".
            altura = lines * f.GetHeight(e.Graphics)

            ' acabou(43) is not part of aaa, which covers 7 to 41. It is read only by the consent
            ' check at the end.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim ceiceio1 As String = ""
                ' oDB is closed and AbrirBanco is called before the query is built and
                ' CarregarDataSet loads its result.
                oDB.Close()
                AbrirBanco()
                ceiceio1 = ""
                Dim ceiceio As String
                ' Matches auricula rows whose nome starts with TextBox1 and whose busca equals
                ' tud, ordered by ponto. Single quotes are doubled, which is how SQL writes a
                ' quote inside a string literal.
                ceiceio = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "

                ceiceio1 = ceiceio

                ' The loop below reads oDataTable after this call.
                Call CarregarDataSet(ceiceio1)

                unun = ""
                ' i counts the rows taken so far, so only the first row starts the list without a
                ' separator.
                Dim i As Integer = 1
                ' The first row starts the list and later rows are prefixed with ", ". Rows A, B
                ' and C give "A, B, C".
                For Each oDataRow In oDataTable.Rows
                    If Not oDataRow Is DBNull.Value Then
                        If i = 1 Then
                            ' ponto is read from the row by column name and becomes the start of
                            ' the list.
                            unun = oDataRow("ponto")
                        End If

                        If i <> 1 Then

                            unun = unun + ", " + oDataRow("ponto")
                        End If

                        i = i + 1
                    End If

                Next
                unir.Text = unun

                ' With no matching rows unun stays empty, so nothing is drawn and no rows are
                ' reserved.
                If unun <> "" Then

                    ' Starting from row 40, row 40 stays blank and the label goes on row 41, with
                    ' its text 8 units lower. For a short list 5 more rows are reserved, so lines
                    ' ends at 47.
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)

                    lines += 1
                    q = e.MarginBounds
                    ' The list text starts 8 units below its row.
                    Dim tex4 As New RectangleF(q.Left, altura + 8, q.Width, q.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, f, tamanho, string1, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, f, Brushes.Black, tex4, string1)

                    altura = lines * f.GetHeight(e.Graphics)

                    ' One row per full 90 characters of the list, label not counted, or 5 rows
                    ' when it is shorter. 180 characters add 2 rows.
                    lines += If(Int(Len(unir.Text) / 90) > 0, Int(Len(unir.Text) / 90), 5)

                End If
                ' Emptied whether or not anything was drawn.
                unir.Text = ""
            End If

        End If

        ' Runs only after the diagnosis block, with the latest start at row 66.
        If lines <= 66 And
            aaa = "sim" And
            pri(44) = "foi" Then

            ' unun is emptied when this block starts and again when it ends, so the vertebra list
            ' built here never reaches another section.
            unun = ""
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                pri(45) = "foi"

                ' Count - 1 >= 0 needs at least one entry.
                If Listquiro.Items.Count - 1 >= 0 Then

                    ' The first entry is taken as is. Later entries are appended only when they
                    ' have text.
                    unun = Listquiro.Items.Item(0).SubItems.Item(0).Text

                    ' For example, the entries "C3", "", "T5" give "C3, T5". An empty first entry
                    ' still makes the text start with ", " when later entries exist.
                    For i As Integer = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items.Item(i).SubItems.Item(0).Text <> "" Then

                            unun &= ", " & Listquiro.Items.Item(i).SubItems.Item(0).Text
                        End If

                    Next

                    ' Starting from row 60, row 60 stays blank and the line goes on row 61, with
                    ' lines ending at 62. At the limit of 66, the line lands on row 67.
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)

                    lines += 1
                    ' Drawn at a point, so a long vertebra list runs past the right margin instead
                    ' of wrapping.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, f, Brushes.Black, w, altura)
                    linha += 20

                End If
            End If
            unun = ""
        End If
        ' The consent text needs 17 rows from where it starts. Started at row 55, its lines fall
        ' on rows 57 to 59, the date line on 64, the signature rule on 70 and the caption on 71.
        ' It also requires every acabou from 7 to 45, so it comes after the chiropractic block has
        ' passed its check.
        If lines <= 55 And
            aaa = "sim" Then


            ' acabou(46) is set as soon as the room check and aaa pass, before the wider check
            ' below.
            acabou(46) = "sim"
            Dim aa As String = "sim"
            ' Also requires the diagnosis (44), auricular (43) and chiropractic (45) blocks to
            ' have passed their checks.
            For j As Integer = 7 To 45
                ' This wider loop adds marks 42 to 45 to the ones aaa already covered. Marks 43
                ' and 44 are set only by the blocks above, so the consent text needs them to have
                ' passed on this call or an earlier one.
                If acabou(j) <> "sim" Then
                    aa = "nao"
                    Exit For
                End If
            Next
            If aa = "sim" Then
                If pri(46) <> "foi" Then
                    ' pula is set to "nao" only when the consent text is drawn.
                    pula = "nao"
                    pri(46) = "foi"

                    lines += 2
                    altura = lines * f.GetHeight(e.Graphics)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    ' The consent paragraph is split by hand into three rows with padded spacing,
                    ' because point-drawn text does not wrap.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", f, Brushes.Black, w, altura)
                    ' Three blank rows between the paragraph and the place-and-date line.
                    lines += 4
                    altura = lines * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", f, Brushes.Black, w, altura)
                    altura = lines * f.GetHeight(e.Graphics)
                    ' Five blank rows left for the signature above the rule.
                    lines += 6
                    altura = lines * f.GetHeight(e.Graphics)
                    ' tamanhoString and x are not declared in this method. Each MeasureString call
                    ' here overwrites them just before the centred text is drawn.
                    tamanhoString = e.Graphics.MeasureString("_______________________", f, e.PageBounds.Width)
                    ' Centred on the full page width, not the margin area. A 150-wide line on an
                    ' 850-wide page starts at x = 350.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("_______________________", f, Brushes.Black, x, altura)
                    lines += 1
                    altura = lines * f.GetHeight(e.Graphics)
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", f, e.PageBounds.Width)
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", f, Brushes.Black, x, altura)

                    altura = lines * f.GetHeight(e.Graphics)
                    lines += 1

                End If
            End If
        End If


        ' PaginaAtual ends this handler at 8.
        PaginaAtual = 7
        ' The footer rule runs from the left margin w to the right margin s, 10 units above the
        ' bottom margin t.
        e.Graphics.DrawLine(a, w, t - 10, s, t - 10)

        ' FormatDateTime returns a string. Assigning it to a Date converts it back under the
        ' current culture, with the time at midnight.
        Dim data As Date = FormatDateTime(Date.Now, DateFormat.ShortDate)
        ' The footer text starts at t, inside the bottom margin below the rule, prefixed with
        ' rodinha.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & data, f8, Brushes.Black, w, t)

        ' The page number is the fixed text "7", drawn 50 units left of the right margin.
        e.Graphics.DrawString("Página : " & "7", f8, Brushes.Black, s - 50, t)

        PaginaAtual += 1
        ' Every pen, font and StringFormat created at the top is disposed here. The images were
        ' already released by their Using blocks.
        a.Dispose()
        f.Dispose()
        F1.Dispose()
        fterra.Dispose()
        ft1.Dispose()
        f2.Dispose()
        f8.Dispose()
        f9.Dispose()
        d.Dispose()
        string1.Dispose()
        format.Dispose()
    End Sub

End Class
End Namespace
