Imports System.Data.OleDb
Imports System.Drawing.Printing.PrintDocument


Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints page 7 of the intake record. Every section uses the same steps: a fit test on the row
    ''' cursor, acabou(n) = "sim" when the test passes, a test for content, and pri(n) = "foi" once
    ''' the section is drawn. The section number n is the array index, from 7 to 46. This method
    ''' never resets pri or acabou. A section drawn on an earlier call is skipped, and a section
    ''' whose fit test failed is tried again on a later call of this handler.
    ''' </summary>
    Private Sub pdd7_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Only the locals that the code below reads matter for layout: strFor, areaMaxumat, the
        ' fonts, CaneAzui, the margins and the cursor pair countLines and lineOffsety.
        Dim anterior, seguinte As RectangleF

        Dim linhapassa, pppartio, diminuir, nexto, proximo, counteirolinhas, unod, porde As Integer

        Dim diminua As String

        Dim top, altura As Integer

        Dim nposition As RectangleF

        Dim altura2 As Integer

        Dim seg As RectangleF

        Dim stri As String
        Dim textToBePrinted As String
        Dim Data As Date


        textToBePrinted = RichTextBox1.Text


        ' strFor is the one StringFormat passed to every DrawString that wraps text inside a
        ' rectangle on this page: the pain list, the pain location, the other-symptom list, the
        ' diagnosis and goal texts, and the ear points. Rows placed at a single point get a fresh
        ' New StringFormat instead. Changing strFor therefore changes only those wrapped blocks.
        ' It is disposed with the fonts when the handler ends.
        Dim strFor As New StringFormat()
        ' Word trimming is used wherever text is drawn into a rectangle. If wrapped text is cut at
        ' the edge of its rectangle, the cut falls between words.
        strFor.Trimming = StringTrimming.Word

        ' Margin edges in page units. leftMargin is the x for every list row, and rightMargin and
        ' bottomMargin place the footer.
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim rightMargin As Single = e.MarginBounds.Right
        Dim bottomMargin As Single = e.MarginBounds.Bottom
        Dim pagenumero As String = e.MarginBounds.Location.X.ToString
        Dim pposition As Single = e.MarginBounds.X
        Dim formatoincio As StringFormat

        formatoincio = New StringFormat()

        formatoincio.Alignment = StringAlignment.Center
        ' Black 1-unit pen, used only for the footer rule.
        Dim CaneAzui As Pen = New Pen(Color.Black, 1)

        ' lineOffsety holds the y of the row about to be drawn. Nearly every step rebuilds it from
        ' countLines instead of adding to it. The row cursor is the state that moves the layout
        ' forward, and a value written here that is not rebuilt lasts only until the next
        ' recompute.
        Dim lineOffsety As Single = 0
        Dim lineLenght As Single = 0
        Dim textWidth As Single = 0
        ' speHead (Arial 9 bold) is the body font, and its height sets the row pitch for the whole
        ' page. SubTitulo (Arial 10 bold underlined) is used for image and palpation titles, and
        ' TitulofonPE (Arial 8) for the footer.
        Dim speHead As Font = New Font("Arial", 9, FontStyle.Bold)
        Dim SubTitulo As Font = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim TitulofonTeste As Font = New Font("Arial", 15, FontStyle.Bold)
        Dim TitulofonTestesl As Font = New Font("Arial", 15, FontStyle.Underline)
        Dim Titulofon As Font = New Font("Arial", 12, FontStyle.Bold)
        Dim TitulofonPE As Font = New Font("Arial", 8)
        ' Titulo (Arial 9 regular) only sizes fonTamanho and the very first lineOffsety. Every row
        ' pitch below comes from speHead, so a change to Titulo does not move any printed row.
        Dim Titulo As Font = New Font("Arial", 9)
        ' countLines is the row cursor for the whole page. It starts at 0 on every call, so each
        ' page is laid out again from its top row. Every drawn row has to advance it, or the next
        ' row lands on top of the last one.
        Dim countLines As Integer = 0
        Dim lineCounte As Single

        ' linha belongs to the form rather than this handler. Each call restarts it at 700, and
        ' later steps add 1, 2 or 20 to it as answers are drawn. No x or y on this page is taken
        ' from linha; positions come only from countLines and the fixed offsets.
        linha = 700

        Dim rectPrintArealeft As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        ' Measuring box for the wrapped texts: the full margin width, and the margin height less
        ' 500.
        Dim areaMaxumat As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim xarearectu, yarearectu As Integer

        xarearectu = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        yarearectu = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim arearectPrinta As RectangleF = New RectangleF(top, altura, yarearectu, xarearectu)

        ' Make a StringFormat.
        Dim string_format As New StringFormat(StringFormatFlags.LineLimit)
        Dim fonTamanho As Single

        fonTamanho = (e.MarginBounds.Height) / Titulo.GetHeight(e.Graphics) - 9

        ' Mede a linha final  
        linha = linha + 2
        ' countLines is 0 here, so lineOffsety starts at 0.
        lineOffsety = (countLines * Titulo.GetHeight(e.Graphics))

        ' countLines is still 0 at this point, so the pain block is reached on every page. Only
        ' pri(7) keeps it from printing twice.
        If (countLines <= 60) Then

            ' acabou(7) is set as soon as the fit test passes, before any content check. A record
            ' with no pain data still counts section 7 as passed. The scans near the end need
            ' every section from 7 onward marked this way before the diagnosis and consent blocks
            ' can print.
            acabou(7) = "sim"

            ' Either source of content opens the block: at least one pain list item, or a
            ' non-empty location answer. When both are empty nothing is drawn and pri(7) stays
            ' unset, so this same test runs again on the next call of the handler.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then

                ' parouno records the number of the last section drawn, as a string, and pri(n) =
                ' "foi" marks that section done.
                If pri(7) <> "foi" Then

                    parouno = "7"
                    ' pri and acabou are read and written at indexes 7 to 46 across this page, so
                    ' both arrays must reach at least index 46. Each slot holds a plain string,
                    ' "foi" or "sim", and any other value, empty included, counts as not done.
                    pri(7) = "foi"

                    'Esse método ajuda a sobre pores linhas em colunas preenchidas...

                    unir.Text = ""
                    unun = ""

                    Dim ulclin, countor As Integer

                    ' Column 0 of every pain item is joined with ", ". If the first item is empty,
                    ' the list starts with ", " followed by the second item.
                    If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then

                        unun = dorpaciente.Items(0).SubItems(0).Text

                    End If

                    ' The loop starts at index 1 because item 0 is already in unun. With one item
                    ' the range 1 To 0 is empty and the text is that item alone. With items A, B
                    ' and C it becomes "A, B, C". Column 0 of each later item is added even when
                    ' it is empty, which leaves a bare ", " in the text.
                    For ulclin = 1 To dorpaciente.Items.Count - 1

                        unun = unun & ", " & dorpaciente.Items(ulclin).SubItems(0).Text

                    Next
                    ' The joined list is stored in the unir control and read back through
                    ' unir.Text. That text is used both for drawing and for the 90-character row
                    ' estimate below. unir is cleared once the block ends, so the next list that
                    ' uses it starts empty.
                    unir.Text = unun

                    ' textWidth stays 0 in this method, so a row's y is countLines times the line
                    ' height of the bold 9-point font. The y counts from the graphics origin, not
                    ' from MarginBounds.Top. With a line height of 14, row 10 is drawn at y = 140.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    ' The title row is claimed here, but the rectangle below still uses the y
                    ' taken just before this increment. The wrapped list therefore starts on the
                    ' claimed row, 6 units lower, and the cursor already points at the row after
                    ' it.
                    countLines = countLines + 1

                    ' The layout rectangle spans the margin width, so a long pain list wraps
                    ' inside the margins. It starts 6 units below the row.
                    Dim rectPrintArea As New RectangleF(e.MarginBounds.Left, lineOffsety + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString(("Dores do cliente: " & unir.Text), speHead, areaMaxumat, strFor, 50, 15)
                    ' With an empty pain list and only a location answer, this still draws the
                    ' label "Dores do cliente: " with nothing after it. The layout rectangle is as
                    ' tall as the whole margin area, so the text wraps without lines being cut.
                    ' The height the text really takes is never fed back into countLines.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, speHead, Brushes.Black, rectPrintArea, strFor)

                    ' The y is taken again from the row after the title, not from the measured
                    ' height of the wrapped text.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    ' The number of extra rows is guessed at about 90 characters per printed line,
                    ' plus one row for the label and the 6-unit drop. 200 characters gives
                    ' Int(2.22) + 1 = 3 rows. Under 90 characters, a flat 6 rows are reserved.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        countLines = countLines + Int(Len(unir.Text) / 90) + 1
                    Else

                        countLines = countLines + 6

                    End If

                    ' The location answer sits inside the pri(7) guard, so it prints only on the
                    ' same call as the pain list and is never tried again on its own on a later
                    ' call.
                    If RichTextBox4.Text <> "" Then

                        ' These two assignments repeat the values already set at the top of this
                        ' block, so parouno and pri(7) keep the same contents.
                        parouno = "7"
                        pri(7) = "foi"

                        ' The location answer's row comes from the cursor left by the list
                        ' estimate above. Its y depends only on that estimate, not on how many
                        ' lines the wrapped list really took on paper.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                        ' The pain-location answer starts 20 units below its row and wraps within
                        ' the margin width like the list above.
                        Dim rectPrintArea2 As New RectangleF(e.MarginBounds.Left, lineOffsety + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString(("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text), speHead, areaMaxumat, strFor, 50, 15)
                        ' Like the list, this question and its answer wrap inside a rectangle as
                        ' tall as the margin area, starting 20 units below the row taken above.
                        ' With a line height of 14, that drop is a little under one and a half
                        ' rows.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, speHead, Brushes.Black, rectPrintArea2, strFor)

                        ' Same 90-characters-per-line guess. 270 characters reserves 3 rows, and
                        ' under 90 reserves 4.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            countLines = countLines + Int(Len(RichTextBox4.Text) / 90)
                        Else

                            countLines = countLines + 4

                        End If

                    End If

                End If

            End If

            ' unir is a shared scratch control and unun a shared string. Each section clears them
            ' before and after use so that one list does not leak into the next.
            unir.Text = ""

        End If


        ' A fixed fit limit is a row number. The head section starts only while the cursor is
        ' below row 68. Otherwise acabou(8) stays unset and the section waits for a later page.
        If countLines < 68 Then

            ' Row 68 is a fixed ceiling for the head section, whatever the number of findings.
            ' With the cursor on 67 the test still passes. Four findings then put the title on 67
            ' and the findings on 68 to 71, and leave the cursor on 73.
            acabou(8) = "sim"

            ' And binds tighter than Or in VB. The pri(8) test in this condition only combines
            ' with CheckBox114, so the inner pri(8) test is the one that stops a second print.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then

                ' This inner check keeps the head list from printing twice when CheckBox117, 116
                ' or 115 is checked. The outer condition accepts those boxes without looking at
                ' pri(8), so this is the only check that applies to them.
                If pri(8) <> "foi" Then
                    ' Title row, then one row for each checked finding. This same pattern repeats
                    ' in every checkbox section below.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    ' Title row: the y is taken from the cursor, the cursor moves on one row, and
                    ' the text is drawn at the saved y. Drawing at a point with a default
                    ' StringFormat keeps the title on one left-aligned line that never wraps.
                    countLines = countLines + 1
                    e.Graphics.DrawString("Cabeça:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    ' The first finding row is prepared before any finding is known to print. Each
                    ' finding draws on the prepared y and then prepares the next row, so the
                    ' cursor ends two rows past the last finding. A section starting on row 10
                    ' with four findings uses rows 10 to 14, leaves row 15 blank, and ends with
                    ' the cursor on 16.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' Findings print in the order of these If blocks, one row each, whatever order
                    ' the boxes have on the form. Reordering these blocks changes the printed
                    ' order, not the number of rows used.
                    If CheckBox117.Checked = True Then

                        e.Graphics.DrawString("Oligofrenia", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox116.Checked = True Then

                        e.Graphics.DrawString("Fontanela afundada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox115.Checked = True Then

                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox114.Checked = True Then

                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    ' parouno and pri(8) are set only after the whole list is drawn, so the
                    ' section is marked done on the same call that draws it. On the next call the
                    ' inner test above skips the list, while the fit test still refreshes
                    ' acabou(8).
                    parouno = "8"
                    pri(8) = "foi"

                End If

            End If

        End If


        ' Hair section, limit row 65 inclusive. Up to 7 findings plus a title.
        If countLines <= 65 Then

            ' Hair passes its fit test up to row 65 inclusive. Seven findings, the title and the
            ' trailing blank row need nine rows. Starting on 65, the title lands on 65, the
            ' findings on 66 to 72, and the cursor can reach 74.
            acabou(9) = "sim"

            ' This content test lists only the seven hair boxes and leaves the pri(9) check to the
            ' inner If. Every box is therefore held back in the same way once the section has
            ' printed.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                ' pri(9) is checked after the fit and content tests, so acabou(9) is written "sim"
                ' again even on calls after the hair list was printed. The value was already "sim"
                ' from that earlier call, so the result does not change.
                If pri(9) <> "foi" Then

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Cabelos:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' CheckBox134 ("Queda de cabelos") prints after CheckBox118 even though it
                    ' lies outside the run from 118 to 121. The print order follows these If
                    ' blocks, not the box numbers.
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox119.Checked = True Then

                        e.Graphics.DrawString("Queda de cabelos em jovens", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox118.Checked = True Then

                        e.Graphics.DrawString("Cabelos brancos", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox134.Checked = True Then

                        e.Graphics.DrawString("Queda de cabelos", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    ' Unlike the eye section, hair sets parouno and pri(9) after its findings are
                    ' drawn. Either way the marks are in place before the handler returns.
                    parouno = "9"
                    pri(9) = "foi"

                End If

            End If

        End If


        ' Eye section, limit row 63 inclusive, with up to 9 findings.
        If countLines <= 63 Then

            ' Eyes pass the fit test only up to row 63, lower than the head or nose, because nine
            ' findings plus the title and trailing blank row take eleven rows. A start on 63 ends
            ' with the cursor on 74.
            acabou(10) = "sim"

            ' As in the head section, the trailing And pri(10) test only pairs with CheckBox155,
            ' and the inner test guards against reprinting.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or
                CheckBox144.Checked = True Or CheckBox143.Checked = True Or
                CheckBox142.Checked = True Or CheckBox141.Checked = True Or
                CheckBox140.Checked = True Or
                CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then

                ' parouno is updated here even when pri(10) already shows the section as printed.
                parouno = "10"

                If pri(10) <> "foi" Then

                    ' pri(10) is marked before the title is drawn rather than after. Nothing later
                    ' in this list reads it, so the order makes no difference to what prints on
                    ' this call.
                    pri(10) = "foi"

                    linha = linha + 1

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    ' The eye title uses speHead like the other checkbox sections. Only the image,
                    ' palpation, pulse, diagnosis, goal and treatment titles switch to the larger
                    ' underlined SubTitulo.
                    e.Graphics.DrawString("Olhos:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox153.Checked = True Then

                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox145.Checked = True Then

                        e.Graphics.DrawString("Órbitas inchadas ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox144.Checked = True Then

                        e.Graphics.DrawString("Olhos fundos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox143.Checked = True Then

                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox142.Checked = True Then

                        e.Graphics.DrawString("Olhos entreabertos ao dormir", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox141.Checked = True Then

                        e.Graphics.DrawString("Olhos avermelhados", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox140.Checked = True Then

                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox154.Checked = True Then

                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox155.Checked = True Then

                        ' This is the longest eye finding. It is drawn at a point, so it stays on
                        ' one row however wide it is and still advances the cursor by exactly one
                        ' row.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Ears, limit 66 inclusive.
        If countLines <= 66 Then

            ' Unlike the other sections, acabou(11) is only set while the section is still
            ' unprinted. It was already "sim" from the pass that printed it.
            If pri(11) <> "foi" Then

                acabou(11) = "sim"

                ' The trailing pri(11) test combines only with CheckBox174. The enclosing If has
                ' already required pri(11) to be unset, so any one of the three checked boxes
                ' opens the list here.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then

                    ' Ears mark parouno and pri(11) before drawing, then add the title and
                    ' findings. Three findings take five rows: title, three findings, and a blank
                    ' row before the next section.
                    parouno = "11"
                    pri(11) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Orelhas:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox156.Checked = True Then

                        e.Graphics.DrawString("Hélice flácida e negra", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox157.Checked = True Then

                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox174.Checked = True Then

                        e.Graphics.DrawString("Hélice rosada ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Nose, limit 66 inclusive, 5 findings.
        If countLines <= 66 Then

            ' The nose limit is 66 inclusive. With all five findings, a start on 66 puts the title
            ' on 66 and the findings on 67 to 71, leaves row 72 blank, and moves the cursor to 73.
            acabou(12) = "sim"

            ' In this condition only CheckBox176 is paired with the pri(12) test. The inner If on
            ' the next line is what holds back the other four boxes once the nose list has
            ' printed.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or
                CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then

                    parouno = "12"
                    pri(12) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Nariz:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' Findings print in this order, not in the order of the boxes in the condition
                    ' above.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox175.Checked = True Then

                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Trismus or bruxism: one answer row plus one blank row.
        If countLines <= 66 Then

            ' Trismus passes its test on rows up to 66 and needs two rows, the answer and a blank
            ' row, so it ends with the cursor at most on 68.
            acabou(13) = "sim"

            ' Only the answer text decides whether anything prints. An empty trism field leaves
            ' pri(13) unset, and the section is looked at again on later calls, each time setting
            ' acabou(13) while the cursor allows it.
            If trism.Text <> "" And pri(13) <> "foi" Then

                If pri(13) <> "foi" Then

                    parouno = "13"
                    pri(13) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    ' DrawString at a point never wraps, so a long answer runs past the right
                    ' margin rather than onto a second row.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    linha = linha + 20

                    ' This second advance leaves the row after the answer blank. The next
                    ' section's title then starts one row further down than a checkbox list would
                    ' place it.
                    countLines = countLines + 1
                End If

            End If

        End If

        ' Lips, limit 65 inclusive, 7 findings.
        If countLines <= 65 Then

            ' Lips pass up to row 65. Seven findings need nine rows in all, so the cursor ends at
            ' most on 74 when every lip box is checked.
            acabou(14) = "sim"

            If CheckBox184.Checked = True Or
                CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or
                CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then

                ' This inner check is what keeps the lip list from printing twice. The pri(14)
                ' term in the condition above pairs only with CheckBox178.
                If pri(14) <> "foi" Then

                    parouno = "14"
                    pri(14) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Lábios:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox184.Checked = True Then

                        e.Graphics.DrawString("Lábios pálidos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox183.Checked = True Then

                        e.Graphics.DrawString("Lábios purpúreos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox181.Checked = True Then

                        e.Graphics.DrawString("Lábios secos com rachaduras", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                    End If

                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Teeth and gums, limit 62 inclusive, 10 findings.
        If countLines <= 62 Then

            ' Teeth and gums pass only up to row 62, lower than most, because ten findings plus
            ' the title and blank row need twelve rows. A start on 62 leaves the cursor on 74.
            acabou(15) = "sim"

            ' This condition has no pri term at all. Printing twice is prevented only by the inner
            ' pri(15) test, and acabou(15) is refreshed on every call that passes the fit test.
            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or
                CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or
                CheckBox247.Checked = True Then

                If pri(15) <> "foi" Then

                    parouno = "15"
                    pri(15) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Dentes e gengivas:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox191.Checked = True Then

                        e.Graphics.DrawString("Dentes secos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox190.Checked = True Then

                        e.Graphics.DrawString("Dente seco como osso morto ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox189.Checked = True Then

                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox188.Checked = True Then

                        e.Graphics.DrawString("Mastigar durante o sono ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox246.Checked = True Then

                        e.Graphics.DrawString("Gengivite", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox187.Checked = True Then

                        e.Graphics.DrawString("Gengiva pálida ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox186.Checked = True Then

                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox185.Checked = True Then

                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox112.Checked = True Then

                        e.Graphics.DrawString("Dor das gengivas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox247.Checked = True Then

                        e.Graphics.DrawString("Gengiva com hemorragia", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Throat: one answer row plus one blank row, limit 66 inclusive.
        If countLines <= 66 Then

            ' The throat answer is one row plus a blank row, so the 66 limit keeps it ending by
            ' cursor 68.
            acabou(16) = "sim"

            If ComboBox7.Text <> "" And pri(16) <> "foi" Then

                If pri(16) <> "foi" Then

                    parouno = "16"
                    pri(16) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    ' The label "Garganta " is followed directly by the combo text, with no
                    ' question mark or colon between them, and it is drawn on one unwrapped row.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    linha = linha + 20
                    countLines = countLines + 1
                End If

            End If

        End If

        ' Dynamic fit limit for the sweating section. It starts at 56 and gains one row for each
        ' of its 14 boxes that is unchecked, so every checked box takes one row of headroom. With
        ' 3 boxes checked, 11 are unchecked and the limit is 67. With all 14 checked it is 56, and
        ' with none checked it is 70.
        paradiminuir = 56

        ' These tests read only the box states, never pri(17), so the limit is worked out again on
        ' every call, even after the sweating list has printed. The fit test below amounts to
        ' countLines plus the number of checked boxes staying under 70.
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

        ' This is a strict less-than, so with a limit of 67 the section still starts on row 66 but
        ' not on row 67.
        If countLines < paradiminuir Then

            ' acabou(17) is set as soon as the dynamic test passes. With all 14 boxes checked the
            ' list needs 16 rows and the test passes only up to row 55, so the cursor can reach
            ' 71.
            acabou(17) = "sim"

            ' Only CheckBox103 is joined with the pri(17) test in this chain. Every other box
            ' reaches the inner check on the next line directly.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or
                CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or
                CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or
                CheckBox103.Checked = True And pri(17) <> "foi" Then

                If pri(17) <> "foi" Then

                    parouno = "17"
                    pri(17) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Transpiração:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox198.Checked = True Then

                        e.Graphics.DrawString("Transpiração espontânea ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox197.Checked = True Then

                        e.Graphics.DrawString("Transpiração noturna ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                    End If

                    If CheckBox196.Checked = True Then

                        e.Graphics.DrawString("Suor frio", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox195.Checked = True Then

                        e.Graphics.DrawString("Transpiração excessiva no tórax ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox194.Checked = True Then

                        e.Graphics.DrawString("Transpiração na cabeça ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox193.Checked = True Then

                        e.Graphics.DrawString("Suor quente", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox104.Checked = True Then

                        e.Graphics.DrawString("Não transpira", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox203.Checked = True Then

                        ' Long findings such as this one are drawn at a point and stay on one
                        ' unwrapped row. The dynamic limit above counts one row per finding,
                        ' whatever its length.
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox202.Checked = True Then

                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox201.Checked = True Then

                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox200.Checked = True Then

                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox199.Checked = True Then

                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox192.Checked = True Then

                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox103.Checked = True Then

                        e.Graphics.DrawString("Transpira pouco", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If


        ' Sleep questions, limit 68 inclusive. pri(18) is set only when at least one of the three
        ' answers is drawn.
        If countLines <= 68 Then

            ' acabou(18) is set whenever the cursor is at row 68 or less. All three sleep answers
            ' take five rows, so a start on 68 can leave the cursor on 73.
            acabou(18) = "sim"

            ' With all three sleep fields empty nothing is drawn and pri(18) stays unset. The fit
            ' test and acabou(18) still count the section as passed on that call.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then

                ' Starting on row 20 with all three answers: bedtime goes on 20, row 21 stays
                ' blank, falling asleep goes on 22, row 23 stays blank, sleep quality goes on 24,
                ' and the cursor ends on 25.
                If pri(18) <> "foi" Then

                    ' Bedtime: the answer row, then one blank row.
                    If TextBox6.Text <> "" Then

                        ' parouno and pri(18) are set by whichever sleep answer prints first. The
                        ' answers after it assign the same values again without changing them.
                        parouno = "18"
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1

                    End If

                    ' Falling asleep: one row, with no blank row after it.
                    If dormerapid.Text <> "" Then
                        ' This answer adds no blank row of its own. The gap before the
                        ' sleep-quality answer comes from the extra advance in the next block.
                        parouno = "18"
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                        pri(18) = "foi"

                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20

                    End If

                    If comodorm.Text <> "" Then

                        parouno = "18"

                        ' The cursor is advanced before the y is taken, so one blank row is left
                        ' above the sleep-quality answer.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                        pri(18) = "foi"

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1
                    End If

                End If

            End If

        End If

        ' Dreams, limit 65 inclusive.
        If countLines <= 65 Then

            ' Dreams pass up to row 65 and take at most three rows: a blank row, the yes-or-no
            ' answer, and the description.
            acabou(19) = "sim"

            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then

                If pri(19) <> "foi" Then

                    ' Starting on row 30 with both answers: row 30 stays blank, "Sonha?" goes on
                    ' 31, the description goes on 32, and the cursor ends on 33. With only the
                    ' description, it lands on 30 with no blank row above it.
                    If sonh.Text <> "" Then

                        parouno = "19"
                        pri(19) = "foi"
                        ' Blank row above the first dream answer, then one row after it.
                        countLines = countLines + 1
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sonha? " & sonh.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1
                    End If

                    If comosaosonhos.Text <> "" Then

                        parouno = "19"
                        pri(19) = "foi"

                        ' The description takes the row the cursor is on. That is the row just
                        ' after "Sonha?" when that answer was printed, and the section's first row
                        ' when it was not.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1
                    End If

                End If

            End If

        End If

        ' Appetite, limit 67 inclusive.
        If countLines <= 67 Then

            ' Appetite passes up to row 67. Three answers take four rows: a blank row, the two
            ' short answers side by side, another blank row, then the third answer.
            acabou(20) = "sim"

            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then

                If pri(20) <> "foi" Then

                    ' Starting on row 40 with all three answers: row 40 stays blank, the first two
                    ' answers share row 41 at leftMargin and at x = 360, row 42 stays blank, the
                    ' third answer goes on 43, and the cursor ends on 44.
                    If ComboBox14.Text <> "" Then

                        parouno = "20"
                        pri(20) = "foi"
                        ' One blank row above the appetite answer and one below it. The row below
                        ' is where the third answer lands if the second is absent.
                        countLines = countLines + 1
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1

                    End If

                    If ComboBox15.Text <> "" Then

                        parouno = "20"
                        pri(20) = "foi"

                        ' The second appetite answer sits at x = 360 on the same row as the first,
                        ' as a second column, or on a row of its own when the first is empty.
                        If ComboBox14.Text = "" Then
                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1
                        End If
                        ' x = 360 is a fixed page position, not an offset from leftMargin, so this
                        ' second column stays where it is when the margins change.
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, speHead, Brushes.Black, 360, lineOffsety, New StringFormat)
                        linha = linha + 20

                    End If

                    ' When the first answer is absent, this third answer follows straight on the
                    ' cursor row with no blank row above it.
                    If ComboBox16.Text <> "" Then

                        parouno = "20"
                        pri(20) = "foi"
                        ' The third answer takes the row after the first answer's blank row.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Thirst, limit 66 inclusive, laid out like appetite.
        If countLines <= 66 Then

            ' Thirst passes up to row 66 and uses the same four-row layout as appetite when all
            ' three answers are present: blank, two answers side by side, blank, final answer.
            acabou(21) = "sim"

            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then

                If pri(21) <> "foi" Then

                    If ComboBox17.Text <> "" Then

                        parouno = "21"
                        pri(21) = "foi"
                        countLines = countLines + 1
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1

                    End If

                    If ComboBox18.Text <> "" Then

                        parouno = "21"
                        pri(21) = "foi"
                        ' Second thirst answer in a second column at x = 360, on the first
                        ' answer's row.
                        If ComboBox17.Text = "" Then
                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1
                        End If
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, speHead, Brushes.Black, 360, lineOffsety, New StringFormat)
                        linha = linha + 20

                    End If

                    ' If only ComboBox20 is answered, it goes on the cursor row itself. If
                    ' ComboBox17 was printed, this answer lands two rows below that first answer,
                    ' past its blank row.
                    If ComboBox20.Text <> "" Then

                        parouno = "21"
                        pri(21) = "foi"
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Hearing, limit 66 inclusive.
        If countLines <= 66 Then

            ' Hearing passes up to row 66 and follows the same row pattern as appetite and thirst.
            ' Only the x of its second column differs.
            acabou(22) = "sim"

            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then

                If pri(22) <> "foi" Then

                    If ComboBox22.Text <> "" Then

                        parouno = "22"
                        pri(22) = "foi"
                        countLines = countLines + 1
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1

                    End If

                    ' With a left margin of 100, leftMargin + 360 puts this column at x = 460. The
                    ' appetite, thirst and vision columns stay at x = 360 whatever the margin is.
                    If senteouvidu.Text <> "" Then

                        parouno = "22"
                        pri(22) = "foi"
                        ' This second column is placed at leftMargin + 360, unlike the absolute
                        ' 360 used for appetite and thirst.
                        If ComboBox22.Text = "" Then
                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, speHead, Brushes.Black, leftMargin + 360, lineOffsety, New StringFormat)
                        linha = linha + 20

                    End If

                    If quesenteouvidos.Text <> "" Then

                        parouno = "22"
                        pri(22) = "foi"

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Vision, limit 66 inclusive.
        If countLines <= 66 Then

            ' Vision passes up to row 66 and repeats the appetite layout, with its second answer
            ' at the fixed x = 360.
            acabou(23) = "sim"

            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then

                If pri(23) <> "foi" Then

                    If ComboBox25.Text <> "" Then

                        parouno = "23"
                        pri(23) = "foi"
                        countLines = countLines + 1
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1
                    End If

                    If algoolhos.Text <> "" Then

                        parouno = "23"
                        pri(23) = "foi"
                        ' Second vision answer in the x = 360 column, on the row of the first.
                        If ComboBox25.Text = "" Then
                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, speHead, Brushes.Black, 360, lineOffsety, New StringFormat)
                        linha = linha + 20

                    End If

                    If sentenosolhos.Text <> "" Then

                        parouno = "23"
                        pri(23) = "foi"
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        linha = linha + 20
                        countLines = countLines + 1
                    End If

                End If

            End If

        End If

        ' Speech fit limit: 42 plus one per unchecked box among 10, so from 42 to 52.
        paradiminuir = 42
        ' As with sweating, the speech limit depends only on box states. The fit test amounts to
        ' countLines plus the number of checked speech boxes staying under 52. With three boxes
        ' checked, the section can start on any row up to 48.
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

        ' A cursor equal to the limit fails this test. acabou(24) then stays unset and the speech
        ' list waits for a later call, which also holds back the diagnosis and consent blocks
        ' through the scan near the end.
        If countLines < paradiminuir Then

            ' The low base of 42 keeps speech off the lower part of a page even with few boxes
            ' checked. With none checked, the cursor must still be below 52.
            acabou(24) = "sim"

            ' This condition has no pri term. The inner pri(24) test alone keeps the speech list
            ' from being drawn twice.
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or
                CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or
                CheckBox101.Checked = True Then

                If pri(24) <> "foi" Then
                    parouno = "24"
                    pri(24) = "foi"

                    ' Speech opens like the other checkbox lists: title row, then the first
                    ' finding row prepared in advance. Ten checked boxes use twelve rows, the last
                    ' of them blank.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Fala:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox87.Checked = True Then

                        e.Graphics.DrawString("Fala incoerente", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox88.Checked = True Then

                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox90.Checked = True Then

                        e.Graphics.DrawString("Afonia súbita", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox89.Checked = True Then

                        e.Graphics.DrawString("Rouquidão", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox91.Checked = True Then

                        e.Graphics.DrawString("Chorosa, gemência", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox99.Checked = True Then

                        e.Graphics.DrawString("Fala muito e em voz alta ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox100.Checked = True Then

                        e.Graphics.DrawString("Fala pouco e em voz baixa", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox105.Checked = True Then

                        e.Graphics.DrawString("Delírio em voz alta e forte ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox102.Checked = True Then

                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox101.Checked = True Then

                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Breathing fit limit: 55 plus one per unchecked box among 17, so from 55 to 72.
        ' CheckBox206 takes two rows but counts once here.
        paradiminuir = 55

        ' Breathing needs countLines plus checked boxes to stay under 72. CheckBox206 counts once
        ' here but draws two rows. With every box checked the list takes 20 rows, starts at most
        ' on 54, and can leave the cursor on 74.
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

        If countLines < paradiminuir Then

            ' acabou(25) marks breathing as passed even on calls where none of its boxes is
            ' checked. The closing scans see no difference between an empty section and a printed
            ' one.
            acabou(25) = "sim"

            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or
                CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or
                CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or
                CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or
                CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then

                If pri(25) <> "foi" Then

                    parouno = "25"
                    pri(25) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Respiração:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox94.Checked = True Then

                        e.Graphics.DrawString("Tosse seca ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox98.Checked = True Then

                        e.Graphics.DrawString("Tosse rouca ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox146.Checked = True Then

                        ' This asthma finding is drawn whole on one row, unlike CheckBox206
                        ' further down, whose text is split by hand over two rows.
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox92.Checked = True Then

                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox206.Checked = True Then
                        ' DrawString at a point does not wrap, so this long finding is split by
                        ' hand over two rows.
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox95.Checked = True Then

                        e.Graphics.DrawString("Falta de ar ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox151.Checked = True Then

                        e.Graphics.DrawString("Tosse com secreção fluida ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox150.Checked = True Then

                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox149.Checked = True Then

                        e.Graphics.DrawString("Tosse com secreção esverdeada ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox208.Checked = True Then

                        e.Graphics.DrawString("Bronquite 'em crise'", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox207.Checked = True Then

                        e.Graphics.DrawString("Bronquite crônica", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If


        ' Stool fit limit: 42 plus one per unchecked box among 11, so from 42 to 53.
        paradiminuir = 42

        ' Stool needs countLines plus checked boxes to stay under 53. With all eleven checked, it
        ' starts only up to row 41, and its 13 rows leave the cursor at most on 54.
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

        If countLines < paradiminuir Then

            ' acabou(26) is set on passing the fit test whether or not any stool box is checked.
            ' pri(26) is set only when the list is really drawn.
            acabou(26) = "sim"

            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or
                CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or
                CheckBox212.Checked = True Or
                CheckBox106.Checked = True Or CheckBox210.Checked = True Then

                If pri(26) <> "foi" Then
                    parouno = "26"
                    pri(26) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Fezes:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox209.Checked = True Then

                        e.Graphics.DrawString("Fezes finas e consistentes ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox111.Checked = True Then

                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox110.Checked = True Then

                        e.Graphics.DrawString("Fezes retidas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox109.Checked = True Then

                        e.Graphics.DrawString("Fezes finas com água ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox108.Checked = True Then

                        e.Graphics.DrawString("Fezes com muco ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox107.Checked = True Then

                        e.Graphics.DrawString("Fezes secas e duras", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox214.Checked = True Then

                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox213.Checked = True Then

                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox212.Checked = True Then

                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox106.Checked = True Then

                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox210.Checked = True Then

                        e.Graphics.DrawString("Fezes vermelhas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Urine fit limit: 42 plus one per unchecked box among 10, so from 42 to 52.
        paradiminuir = 42

        ' Urine needs countLines plus checked boxes to stay under 52. All ten checked allow a
        ' start up to row 41 and end with the cursor at most on 53.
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

        If countLines < paradiminuir Then

            acabou(27) = "sim"

            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or
                CheckBox113.Checked = True Or
                CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or
                CheckBox215.Checked = True Then

                ' The inner test is the only guard on the urine list, since the content condition
                ' above carries no pri term.
                If pri(27) <> "foi" Then

                    parouno = "27"
                    pri(27) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Urina:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox129.Checked = True Then

                        e.Graphics.DrawString("Escura", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox128.Checked = True Then

                        e.Graphics.DrawString("Clara e abundante", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox127.Checked = True Then

                        e.Graphics.DrawString("Muita urina", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox126.Checked = True Then

                        e.Graphics.DrawString("Pouca urina", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox113.Checked = True Then

                        e.Graphics.DrawString("Urina escassa e amarela ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox125.Checked = True Then

                        e.Graphics.DrawString("Incontinência/solta ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox124.Checked = True Then

                        e.Graphics.DrawString("Com  sangue /retenção ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox123.Checked = True Then

                        e.Graphics.DrawString("Enurese noturna ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox122.Checked = True Then

                        e.Graphics.DrawString("Noctúria", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox215.Checked = True Then

                        e.Graphics.DrawString("Hematúria", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If


        ' Menstruation fit limit: 56 plus one per unchecked box among 15, so from 56 to 71.
        paradiminuir = 56

        ' Menstruation needs countLines plus checked boxes to stay under 71. All fifteen checked
        ' allow a start up to row 55, and the 17 rows used leave the cursor at most on 72.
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

        If countLines < paradiminuir Then

            acabou(28) = "sim"

            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or
                CheckBox133.Checked = True Or CheckBox218.Checked = True Or
                CheckBox135.Checked = True Or CheckBox221.Checked = True Or
                CheckBox220.Checked = True Or CheckBox219.Checked = True Or
                CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then

                ' Menstruation marks parouno and pri(28) before any of its rows is drawn, so the
                ' marks are set even though the rows follow.
                If pri(28) <> "foi" Then

                    parouno = "28"
                    pri(28) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Menstruação:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox137.Checked = True Then

                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox136.Checked = True Then

                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox249.Checked = True Then

                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox130.Checked = True Then

                        e.Graphics.DrawString("Hipomenorréia", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox132.Checked = True Then

                        e.Graphics.DrawString("Amenorréia ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox133.Checked = True Then

                        e.Graphics.DrawString("Dismenorréia 'cólicas'", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox218.Checked = True Then

                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox135.Checked = True Then

                        e.Graphics.DrawString("Metrorragia, irregular ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox221.Checked = True Then

                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox220.Checked = True Then

                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox219.Checked = True Then

                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox223.Checked = True Then

                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox224.Checked = True Then

                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox211.Checked = True Then

                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If
        ' Leukorrhea fit limit: 67 plus one per unchecked box among 5, so from 67 to 72.
        paradiminuir = 67
        ' Leukorrhea needs countLines plus checked boxes to stay under 72. With all five checked
        ' it starts at most on row 66, and its seven rows leave the cursor on 73.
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
        If countLines < paradiminuir Then

            acabou(29) = "sim"

            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or
                CheckBox222.Checked = True Or CheckBox131.Checked = True Then

                If pri(29) <> "foi" Then

                    parouno = "29"
                    pri(29) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Leucorréia:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox227.Checked = True Then

                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox226.Checked = True Then

                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox228.Checked = True Then

                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox222.Checked = True Then

                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox131.Checked = True Then

                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                End If

            End If

        End If

        ' Hiccup, belching and vomiting fit limit: 63 plus one per unchecked box among 9, so from
        ' 63 to 72.
        paradiminuir = 63

        ' Hiccup, belching and vomiting need countLines plus checked boxes to stay under 72. With
        ' all nine checked the start is at most row 62, and 11 rows bring the cursor to 73.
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

        If countLines < paradiminuir Then

            acabou(30) = "sim"

            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or
                CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or
                CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True Then

                If pri(30) <> "foi" Then

                    parouno = "30"
                    pri(30) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Soluço, arroto e vômito:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox232.Checked = True Then

                        e.Graphics.DrawString("Soluço ruidoso e forte ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox231.Checked = True Then

                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox230.Checked = True Then

                        e.Graphics.DrawString("Arroto com cheiro ácido ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox229.Checked = True Then

                        e.Graphics.DrawString("Arroto com som alto ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox235.Checked = True Then

                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox234.Checked = True Then

                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox233.Checked = True Then

                        e.Graphics.DrawString("Vômito ácido e fétido ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox217.Checked = True Then

                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If


        ' Smell fit limit: 66 plus one per unchecked box among 6, so from 66 to 72.
        paradiminuir = 66

        ' Smell needs countLines plus checked boxes to stay under 72. Six checked boxes allow a
        ' start up to row 65, and eight rows bring the cursor to 73.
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

        If countLines < paradiminuir Then

            acabou(31) = "sim"

            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or
                CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True Then

                If pri(31) <> "foi" Then

                    parouno = "31"
                    pri(31) = "foi"

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Olfação:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox241.Checked = True Then

                        e.Graphics.DrawString("Hálito fétido na boca", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox240.Checked = True Then

                        e.Graphics.DrawString("Hálito ácido ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox239.Checked = True Then

                        e.Graphics.DrawString("Cheiro de peixe ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox238.Checked = True Then

                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox237.Checked = True Then

                        e.Graphics.DrawString("Flatulência fétida ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox236.Checked = True Then

                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If
        ' Dizziness fit limit: 42 plus one per unchecked box among 6, so from 42 to 48.
        ' CheckBox245 takes two rows but counts once.
        paradiminuir = 42

        ' Dizziness needs countLines plus checked boxes to stay under 48, one of the tightest
        ' limits on the page. With all six checked it may start only up to row 41, and its nine
        ' rows, counting the hand-split finding, end by cursor 50.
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
        If countLines < paradiminuir Then

            acabou(32) = "sim"

            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or
                CheckBox244.Checked = True Or
                CheckBox251.Checked = True Then

                If pri(32) <> "foi" Then

                    parouno = "32"
                    pri(32) = "foi"
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Vertigens:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox245.Checked = True Then

                        ' This finding is split by hand over two rows, because DrawString at a
                        ' point does not wrap.
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        countLines = countLines + 1
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox242.Checked = True Then

                        ' This finding is long but still drawn on a single row. Only CheckBox245
                        ' in this section is split by hand over two rows.
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox204.Checked = True Then

                        e.Graphics.DrawString("Tontura crônica com inicio gradual", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox243.Checked = True Then

                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox244.Checked = True Then

                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox251.Checked = True Then

                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If

        ' Pregnancy, limit 66 inclusive. The time answer is only looked at when the pregnancy
        ' answer is present.
        If countLines <= 66 Then

            ' Pregnancy passes up to row 66. With both answers it takes four rows: the answer, a
            ' blank row, the time answer at x = 300, and a blank row.
            acabou(33) = "sim"

            ' TextBox20 is read only inside this block. A time answer with an empty pregnancy
            ' answer prints nothing and leaves pri(33) unset.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then

                If pri(33) <> "foi" Then

                    parouno = "33"
                    pri(33) = "foi"
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    linha = linha + 20
                    countLines = countLines + 1

                    If TextBox20.Text <> "" Then

                        parouno = "33"
                        pri(33) = "foi"

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                        ' The time answer is indented to x = 300 on its own row, followed by a
                        ' blank row.
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, speHead, Brushes.Black, 300, lineOffsety, New StringFormat)

                        linha = linha + 20
                        countLines = countLines + 1
                    End If

                End If

            End If

        End If


        ' Other symptoms, limit 64 inclusive. The pri(34) test sits in the fit condition itself,
        ' so once printed the block is skipped entirely, and acabou(34) is not set again.
        If countLines <= 64 AndAlso pri(34) <> "foi" Then

            Dim areaReduzida As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
            ' One blank row, then a floor of row 9 so the block never starts at the very top of a
            ' page.
            countLines = countLines + 1
            ' Same y formula as elsewhere, since textWidth is 0.
            lineOffsety = countLines * (speHead.GetHeight(e.Graphics))
            countLines = countLines + 1
            If countLines < 9 Then
                countLines = 9
            End If

            ' acabou(34) is set only on calls where the block is entered, which needs pri(34)
            ' still unset. After the list has printed, acabou(34) keeps the "sim" written on that
            ' call.
            acabou(34) = "sim"

            ' An empty symptom list skips the drawing and leaves pri(34) unset. The two rows
            ' claimed above are still spent on that call.
            If sintomaspaciente.Items.Count <> 0 Then

                parouno = "34"
                pri(34) = "foi"
                unir.Text = ""
                unun = ""
                Dim ulclin As Integer

                ' If the first item's column 0 is empty, unun stays empty and the text begins with
                ' ", " followed by the second item, as in the pain list.
                If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then

                    unun = sintomaspaciente.Items(0).SubItems(0).Text

                End If

                For ulclin = 1 To sintomaspaciente.Items.Count - 1

                    unun = unun & ", " & sintomaspaciente.Items(ulclin).SubItems(0).Text

                Next
                unir.Text = unun
                ' Taking the cursor after the row-9 floor as r, the list text goes on row r + 1
                ' and the cursor jumps to r + 11 before the length estimate adds its share.
                countLines = countLines + 1
                lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                ' Ten rows are reserved for the wrapped symptom list before the length guess adds
                ' more.
                countLines = countLines + 10

                Dim rectPrintArea As New RectangleF(e.MarginBounds.Left, lineOffsety + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                Dim rectPrintArea2 As New RectangleF(e.MarginBounds.Left, lineOffsety, e.MarginBounds.Width, e.MarginBounds.Height)
                e.Graphics.MeasureString(("Outros sintomas: " & unir.Text), speHead, areaMaxumat, strFor, 50, 15)
                ' Drawn from the top of the row with no extra offset, wrapping within the margin
                ' width.
                e.Graphics.DrawString("Outros sintomas: " & unir.Text, speHead, Brushes.Black, rectPrintArea2, strFor)

                ' The y refreshed here is not used by the drawing above, which has already
                ' happened. It only keeps lineOffsety in step with the cursor for the blocks that
                ' follow.
                lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                ' 90 characters per printed line again, less one row because of the 10 already
                ' reserved. 450 characters gives 10 + 5 - 1 = 14 rows in all after the title.
                ' Under 90 characters adds 2.
                If Int(Len(unir.Text) / 90) > 0 Then
                    countLines = countLines + Int(Len(unir.Text) / 90) - 1
                Else

                    countLines = countLines + 2

                End If

            End If
            ' Clear the scratch control, whether or not a list was drawn.
            unir.Text = ""

        End If

        ' Face fit limit: 25 plus one per unchecked box among 26, so from 25 to 51.
        paradiminuir = 25

        ' The face limit equals 51 minus the number of checked face boxes, so the test is
        ' countLines plus checked face boxes staying under 51. With ten boxes checked, the face
        ' section can start on any row up to 40.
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

        ' The tongue and eye-sign sections below sit inside this face fit test. They are only
        ' considered on a call where the face section itself fits, even after the face section has
        ' already printed.
        If countLines < paradiminuir Then

            ' Row 9 is a floor for these image sections. Even on a fresh page the face block never
            ' starts above row 9.
            If countLines < 9 Then
                countLines = 9
            End If

            ' acabou(35) is set after the row-9 floor whether or not any face box is checked. On a
            ' page where the cursor is still above row 9, reaching this test moves it to row 9
            ' even when nothing in the face section is drawn.
            acabou(35) = "sim"

            If CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or
                CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or
                CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or
                CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or
                CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or
                CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or
                CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or
                CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or
                CheckBox85.Checked = True Or CheckBox80.Checked = True Then

                If pri(35) <> "foi" Then

                    Dim linhac As Integer

                    ' The face image sits to the right of the text list and is about 24 rows tall.
                    ' linhac holds the row just below it, so a short list still leaves the cursor
                    ' clear of the image.
                    linhac = countLines + 24
                    ' Starting on row 12 with five findings: the title and the image top are on 12
                    ' and the findings on 13 to 17. The cursor would stop at 19, but the check at
                    ' the end pushes it to linhac = 36 so the next section clears the image.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' pri(35) is marked before the image is loaded and drawn. The face list is
                    ' therefore not tried again on a later call, even though the rest of this
                    ' block runs after the mark is set.
                    pri(35) = "foi"
                    ' DrawImage with only a point draws the image at its own size, 300 units right
                    ' of the left margin, with its top on the title row.
                    Using imgFace As Image = My.Resources.face
                        e.Graphics.DrawImage(imgFace, leftMargin + 300, lineOffsety)
                    End Using

                    ' The title is drawn on the same row as the top of the face image.
                    e.Graphics.DrawString("Fisiognomonia:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    ' The first face finding goes on the row just after the title, on the left of
                    ' the image, and the list runs down beside it.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If CheckBox67.Checked = True Then

                        e.Graphics.DrawString("Região 1 com edema", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox66.Checked = True Then

                        e.Graphics.DrawString("Região 1 escura", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox65.Checked = True Then

                        e.Graphics.DrawString("Região 2 com edema ou vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox70.Checked = True Then

                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox253.Checked = True Then

                        e.Graphics.DrawString("Região 3 com rugas profundas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox254.Checked = True Then

                        e.Graphics.DrawString("Sobrancelhas (4) grossas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox255.Checked = True Then

                        e.Graphics.DrawString("Sobrancelhas (4) finas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox256.Checked = True Then

                        e.Graphics.DrawString("Região 5 com rugas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox69.Checked = True Then

                        e.Graphics.DrawString("Região 6 com edema ou vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox68.Checked = True Then

                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox73.Checked = True Then

                        e.Graphics.DrawString("Região 6 pálida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox72.Checked = True Then

                        e.Graphics.DrawString("Região 6 com rachaduras", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox71.Checked = True Then

                        e.Graphics.DrawString("Região 6 ressecada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox76.Checked = True Then

                        e.Graphics.DrawString("Região 7 com edema ou vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox75.Checked = True Then

                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox74.Checked = True Then

                        e.Graphics.DrawString("Região 7 pálida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox79.Checked = True Then

                        e.Graphics.DrawString("Região 7 com rachaduras", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox78.Checked = True Then

                        e.Graphics.DrawString("Região 7 ressecada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox77.Checked = True Then

                        e.Graphics.DrawString("Região 8 vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox84.Checked = True Then

                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox83.Checked = True Then

                        e.Graphics.DrawString("Região 9 vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox82.Checked = True Then

                        e.Graphics.DrawString("Região 9 pálida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox81.Checked = True Then

                        e.Graphics.DrawString("Região 10 com vasos dilatados", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If
                    If CheckBox80.Checked = True Then

                        e.Graphics.DrawString("Batimento das asas do nariz", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    If CheckBox85.Checked = True Then

                        e.Graphics.DrawString("Orelhas pálidas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                    End If

                    ' If the list ended above the bottom of the image, jump the cursor below the
                    ' image so the tongue section does not draw over it.
                    If countLines < linhac Then
                        countLines = linhac
                    End If

                End If

            End If

            ' Fit limit for the tongue section. It starts at 3 and gains one row per unchecked box
            ' in this list of 47 boxes, so the limit runs from 3 with every box checked to 50 with
            ' none checked.
            paradiminuir = 3

            ' The tongue limit is 50 minus the number of its 47 boxes that are checked. It is only
            ' worked out on calls where the face fit test above passed, whether or not the face
            ' section has already printed.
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

            If countLines < paradiminuir Then

                ' acabou(36) is set only when the face and tongue fit tests both pass on the same
                ' call. A crowded face page can therefore keep the tongue section waiting for a
                ' later call.
                acabou(36) = "sim"

                ' Content test for the tongue. Any checked box here draws the title and image,
                ' even when the fit limit was set by a different list of boxes.
                If CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or
                    CheckBox20.Checked = True Or CheckBox24.Checked = True Or
                    CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or
                    CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or
                    CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or
                    CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or
                    CheckBox36.Checked = True Or CheckBox52.Checked = True Or
                    CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or
                    CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or
                    CheckBox61.Checked = True Or CheckBox60.Checked = True Or
                    CheckBox55.Checked = True Or
                    CheckBox58.Checked = True Or
                    CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or
                    CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or
                    CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True Then

                    If pri(36) <> "foi" Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        ' Two rows go to the tongue title, one more than other titles, and the
                        ' list starts on the second of them.
                        countLines = countLines + 2

                        pri(36) = "foi"
                        Dim linhacuati As Integer
                        ' The tongue image is about 20 rows tall and is drawn 240 units right of
                        ' the margin. linhacuati is the row below it.
                        linhacuati = countLines + 20
                        Using imgLingua As Image = My.Resources.lingua2
                            ' The three images sit at different offsets from the margin: 300 for
                            ' the face, 240 for the tongue and 150 for the eye. Each is drawn at
                            ' its own size with its top on its title row.
                            e.Graphics.DrawImage(imgLingua, leftMargin + 240, lineOffsety)
                        End Using

                        e.Graphics.DrawString("Língua:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        ' Starting on row 20 with three findings: image and title sit on 20, row
                        ' 21 stays blank, the findings take 22 to 24, and the cursor would reach
                        ' 26 but is pushed to linhacuati = 42.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                        ' Findings print in this order, one row each.
                        If CheckBox4.Checked = True Then

                            e.Graphics.DrawString("Pálida e úmida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If
                        If CheckBox3.Checked = True Then

                            e.Graphics.DrawString("Pálida e seca", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If
                        If CheckBox21.Checked = True Then

                            e.Graphics.DrawString("Ponta da língua vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox23.Checked = True Then

                            e.Graphics.DrawString("Raiz da língua vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox20.Checked = True Then

                            e.Graphics.DrawString("Ponta da língua arroxeada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox24.Checked = True Then
                            e.Graphics.DrawString("Centro da língua arroxeado", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox32.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox35.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox22.Checked = True Then

                            e.Graphics.DrawString("Raiz da língua roxo-azulada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox25.Checked = True Then
                            e.Graphics.DrawString("Centro da língua vermelho", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox62.Checked = True Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox31.Checked = True Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox34.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox33.Checked = True Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox29.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox28.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox27.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox26.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox30.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox49.Checked = True Then
                            e.Graphics.DrawString("Saburra cinza", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox50.Checked = True Then
                            e.Graphics.DrawString("Saburra seca e amarela", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox51.Checked = True Then
                            e.Graphics.DrawString("Saburra espessa no centro", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox36.Checked = True Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox52.Checked = True Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox41.Checked = True Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox37.Checked = True Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox53.Checked = True Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox40.Checked = True Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox48.Checked = True Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1
                        End If
                        If CheckBox39.Checked = True Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox47.Checked = True Then

                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox46.Checked = True Then

                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox61.Checked = True Then

                            e.Graphics.DrawString("Fissuras horizontais", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox60.Checked = True Then

                            e.Graphics.DrawString("Fissuras irregulares", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox55.Checked = True Then

                            e.Graphics.DrawString("Língua enrolada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox58.Checked = True Then

                            e.Graphics.DrawString("Língua desviada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If
                        If CheckBox44.Checked = True Then

                            e.Graphics.DrawString("Língua trêmula", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If
                        If CheckBox38.Checked = True Then

                            e.Graphics.DrawString("Língua rígida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox42.Checked = True Then
                            e.Graphics.DrawString("Lateral aumentada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox59.Checked = True Then

                            e.Graphics.DrawString("na área do estômago", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox57.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e pálida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox56.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox43.Checked = True Then
                            e.Graphics.DrawString("Língua longa e vermelha", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox45.Checked = True Then
                            e.Graphics.DrawString("Língua com marcas de dentes", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox54.Checked = True Then
                            e.Graphics.DrawString("Língua ulcerada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox64.Checked = True Then

                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox63.Checked = True Then

                            e.Graphics.DrawString("Coberta por feridas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        ' Move the cursor below the tongue image if the list was shorter than the
                        ' image.
                        If countLines < linhacuati Then
                            countLines = linhacuati
                        End If
                    End If
                End If

            End If

            ' Fit limit for the eye signs. It starts at 33 and gains one row per unchecked box
            ' among its 18, so it runs from 33 to 51.
            paradiminuir = 33

            ' The eye-sign limit is 51 minus the number of its 18 boxes that are checked. It is
            ' tested only on calls where the face fit test also passed.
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

            If countLines < paradiminuir Then

                ' Same row-9 floor as the face section, so the eye image never starts at the top
                ' edge.
                If countLines < 9 Then
                    countLines = 9
                End If

                ' acabou(37) is set after the row-9 floor whenever the eye-sign fit test passes,
                ' with or without any checked sign.
                acabou(37) = "sim"

                If CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or
                    CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or
                    CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or
                    CheckBox11.Checked = True Or CheckBox18.Checked = True Or
                    CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or
                    CheckBox19.Checked = True Or CheckBox252.Checked = True Then

                    If pri(37) <> "foi" Then

                        ' Starting on row 30: the image and the "Olho segundo a MTC:" title share
                        ' row 30, "Sinais dos olhos:" goes on 44, and the first sign goes on 45.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        pri(37) = "foi"
                        Dim linhacuatrocinto As Integer
                        linhacuatrocinto = countLines + 11
                        ' The eye image goes 150 units right of the margin with its top on the
                        ' title row.
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            e.Graphics.DrawImage(imgIris, leftMargin + 150, lineOffsety)
                        End Using

                        ' The title stays beside the image, and the list of signs begins 14 rows
                        ' lower, under the image. This is why the cursor jumps by 14 here.
                        countLines = countLines + 14

                        e.Graphics.DrawString("Olho segundo a MTC:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1
                        ' "Sinais dos olhos" is a second, plain heading one row under the title
                        ' row, which is 14 rows down.
                        e.Graphics.DrawString("Sinais dos olhos:", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        countLines = countLines + 1

                        ' The sign list starts under the image rather than beside it. Unlike the
                        ' face and tongue, there is no jump to a row below the image once the list
                        ' ends.
                        If CheckBox1.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox2.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox6.Checked = True Then

                            e.Graphics.DrawString("Esclera esverdeada", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox5.Checked = True Then

                            e.Graphics.DrawString("Esclera esverdeada e fosca", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox10.Checked = True Then
                            e.Graphics.DrawString("Esclera escura", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox9.Checked = True Then

                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If
                        If CheckBox8.Checked = True Then

                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox7.Checked = True Then
                            e.Graphics.DrawString("Globo ocular protaído", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox14.Checked = True Then

                            e.Graphics.DrawString("Globo ocular afundado", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox13.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox12.Checked = True Then

                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox11.Checked = True Then

                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox18.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox17.Checked = True Then

                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1
                        End If

                        If CheckBox16.Checked = True Then

                            e.Graphics.DrawString("Pálpebras escuras", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox15.Checked = True Then

                            e.Graphics.DrawString("Pálpebras esverdeadas", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox19.Checked = True Then

                            e.Graphics.DrawString("Secreção amarelo pegajosa", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                        If CheckBox252.Checked = True Then

                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                End If

            End If

        End If


        ' Xi palpation fit limit: 56 plus one for each of 12 points with neither button of its
        ' pair checked, so from 56 to 68.
        paradiminuir = 56
        ' A pair adds one row to the limit only when neither of its buttons is checked, so the Xi
        ' test is countLines plus answered points staying under 68. With all twelve answered, the
        ' start is at most row 55, and the 14 rows used leave the cursor on 69.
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
        If countLines < paradiminuir Then

            acabou(38) = "sim"
            ' Any one checked button among the 24 opens the list. A point with neither button
            ' checked adds no row of its own.
            If RadioButton86.Checked = True Or RadioButton87.Checked = True Or
                RadioButton88.Checked = True Or RadioButton89.Checked = True Or
                RadioButton90.Checked = True Or RadioButton91.Checked = True Or
                RadioButton92.Checked = True Or RadioButton93.Checked = True Or
                RadioButton94.Checked = True Or RadioButton95.Checked = True Or
                RadioButton96.Checked = True Or RadioButton97.Checked = True Or
                RadioButton98.Checked = True Or RadioButton99.Checked = True Or
                RadioButton100.Checked = True Or RadioButton101.Checked = True Or
                RadioButton102.Checked = True Or RadioButton103.Checked = True Or
                RadioButton104.Checked = True Or RadioButton105.Checked = True Or
                RadioButton106.Checked = True Or RadioButton107.Checked = True Or
                RadioButton108.Checked = True Or RadioButton109.Checked = True Then

                If pri(38) <> "foi" Then

                    ' parouno is not assigned in this section, nor in the image, Shu, Mo or pulse
                    ' sections. On any call, its last value comes from section 34 or an earlier
                    ' section.
                    pri(38) = "foi"
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' Palpation titles use the larger underlined SubTitulo but still take one
                    ' speHead row, so the bigger font sits in a row sized for the 9-point body
                    ' text.
                    e.Graphics.DrawString("Palpação pontos Xi:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' Each point has a pair of buttons. The first prints "superficial" and the
                    ' second "profundo", and a point with neither checked prints nothing.
                    If RadioButton86.Checked = True Or RadioButton87.Checked = True Then

                        ' The first button of each pair decides the text. If it is checked the
                        ' point prints "superficial". Otherwise the second button must be the
                        ' checked one, and the point prints "profundo".
                        If RadioButton86.Checked = True Then

                            e.Graphics.DrawString("P6 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("P6 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton88.Checked = True Or RadioButton89.Checked = True Then

                        If RadioButton88.Checked = True Then

                            e.Graphics.DrawString("PC4 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("PC4 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton90.Checked = True Or RadioButton91.Checked = True Then

                        If RadioButton90.Checked = True Then

                            e.Graphics.DrawString("C6 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("C6 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton92.Checked = True Or RadioButton93.Checked = True Then

                        If RadioButton92.Checked = True Then

                            e.Graphics.DrawString("BP8 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("BP8 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton94.Checked = True Or RadioButton95.Checked = True Then

                        If RadioButton94.Checked = True Then

                            e.Graphics.DrawString("F6 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("F6 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton96.Checked = True Or RadioButton97.Checked = True Then

                        If RadioButton96.Checked = True Then

                            e.Graphics.DrawString("R5 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("R5 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton98.Checked = True Or RadioButton99.Checked = True Then

                        If RadioButton98.Checked = True Then

                            e.Graphics.DrawString("IG7 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("IG7 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton100.Checked = True Or RadioButton101.Checked = True Then

                        If RadioButton100.Checked = True Then

                            e.Graphics.DrawString("TA7 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("TA7 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton102.Checked = True Or RadioButton103.Checked = True Then

                        If RadioButton102.Checked = True Then

                            e.Graphics.DrawString("ID6 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("ID6 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton104.Checked = True Or RadioButton105.Checked = True Then

                        If RadioButton104.Checked = True Then

                            e.Graphics.DrawString("E34 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("E34 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton106.Checked = True Or RadioButton107.Checked = True Then

                        If RadioButton106.Checked = True Then

                            e.Graphics.DrawString("VB36 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VB36 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton108.Checked = True Or RadioButton109.Checked = True Then

                        If RadioButton108.Checked = True Then

                            e.Graphics.DrawString("B63 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B63 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                End If

            End If

        End If


        ' Shu palpation fit limit: 56 plus one per unanswered pair among 12, so from 56 to 68.
        paradiminuir = 56

        ' Shu uses the same pair rule as Xi. The test is countLines plus answered points staying
        ' under 68, so all twelve answered allow a start up to row 55.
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

        If countLines < paradiminuir Then

            acabou(39) = "sim"

            If RadioButton61.Checked = True Or RadioButton63.Checked = True Or
                RadioButton62.Checked = True Or RadioButton64.Checked = True Or
                RadioButton65.Checked = True Or RadioButton66.Checked = True Or
                RadioButton68.Checked = True Or RadioButton69.Checked = True Or
                RadioButton76.Checked = True Or RadioButton77.Checked = True Or
                RadioButton74.Checked = True Or RadioButton75.Checked = True Or
                RadioButton72.Checked = True Or RadioButton73.Checked = True Or
                RadioButton70.Checked = True Or RadioButton71.Checked = True Or
                RadioButton84.Checked = True Or RadioButton85.Checked = True Or
                RadioButton82.Checked = True Or RadioButton83.Checked = True Or
                RadioButton80.Checked = True Or RadioButton81.Checked = True Or
                RadioButton78.Checked = True Or RadioButton79.Checked = True Then

                If pri(39) <> "foi" Then

                    pri(39) = "foi"
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    e.Graphics.DrawString("Palpação pontos Shu:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' The Shu pairs are not numbered in order: RadioButton61 pairs with 63, and 62
                    ' with 64. Each point's label is fixed by its own If, not by the button
                    ' numbers.
                    If RadioButton61.Checked = True Or RadioButton63.Checked = True Then

                        If RadioButton61.Checked = True Then

                            e.Graphics.DrawString("B13 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B13 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton62.Checked = True Or RadioButton64.Checked = True Then

                        If RadioButton62.Checked = True Then

                            e.Graphics.DrawString("B14 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B14 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton65.Checked = True Or RadioButton66.Checked = True Then

                        If RadioButton65.Checked = True Then

                            e.Graphics.DrawString("B15 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B15 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton68.Checked = True Or RadioButton69.Checked = True Then

                        If RadioButton68.Checked = True Then

                            e.Graphics.DrawString("B20 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B20 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton76.Checked = True Or RadioButton77.Checked = True Then

                        If RadioButton76.Checked = True Then

                            e.Graphics.DrawString("B18 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B18 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton74.Checked = True Or RadioButton75.Checked = True Then

                        If RadioButton74.Checked = True Then

                            e.Graphics.DrawString("B23 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B23 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton72.Checked = True Or RadioButton73.Checked = True Then

                        If RadioButton72.Checked = True Then

                            e.Graphics.DrawString("B25 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B25 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton70.Checked = True Or RadioButton71.Checked = True Then

                        If RadioButton70.Checked = True Then

                            e.Graphics.DrawString("B22 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B22 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton84.Checked = True Or RadioButton85.Checked = True Then

                        If RadioButton84.Checked = True Then

                            e.Graphics.DrawString("B27 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B27 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton82.Checked = True Or RadioButton83.Checked = True Then

                        If RadioButton82.Checked = True Then

                            e.Graphics.DrawString("B21 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B21 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton80.Checked = True Or RadioButton81.Checked = True Then

                        If RadioButton80.Checked = True Then

                            e.Graphics.DrawString("B19 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B19 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton78.Checked = True Or RadioButton79.Checked = True Then

                        If RadioButton78.Checked = True Then

                            e.Graphics.DrawString("B28 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("B28 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                End If

            End If

        End If


        ' Mo palpation fit limit: 56 plus one per unanswered pair among 12, so from 56 to 68.
        paradiminuir = 56
        ' Mo uses the same pair rule, with countLines plus answered points staying under 68. If
        ' this test fails, the second Mo copy near the end of the page gets another try with a
        ' fixed limit of 55.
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
        If countLines < paradiminuir Then

            ' acabou(40) can also be set by the second Mo copy further down, so section 40 counts
            ' as passed if either copy's fit test succeeds.
            acabou(40) = "sim"

            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or
                RadioButton130.Checked = True Or RadioButton131.Checked = True Or
                RadioButton132.Checked = True Or RadioButton133.Checked = True Or
                RadioButton152.Checked = True Or RadioButton153.Checked = True Or
                RadioButton154.Checked = True Or RadioButton155.Checked = True Or
                RadioButton156.Checked = True Or RadioButton157.Checked = True Or
                RadioButton158.Checked = True Or RadioButton159.Checked = True Or
                RadioButton160.Checked = True Or RadioButton161.Checked = True Or
                RadioButton162.Checked = True Or RadioButton163.Checked = True Or
                RadioButton164.Checked = True Or RadioButton165.Checked = True Or
                RadioButton166.Checked = True Or RadioButton167.Checked = True Or
                RadioButton168.Checked = True Or RadioButton169.Checked = True Then

                If pri(40) <> "foi" Then

                    pri(40) = "foi"
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    e.Graphics.DrawString("Palpação pontos Mo:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then

                        If RadioButton128.Checked = True Then

                            e.Graphics.DrawString("P1 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("P1 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then

                        If RadioButton130.Checked = True Then

                            e.Graphics.DrawString("VC17 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC17 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then

                        If RadioButton132.Checked = True Then

                            e.Graphics.DrawString("VC14 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC14 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then

                        If RadioButton152.Checked = True Then

                            e.Graphics.DrawString("F13 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("F13 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then

                        If RadioButton154.Checked = True Then

                            e.Graphics.DrawString("F14 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("F14 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then

                        If RadioButton156.Checked = True Then

                            e.Graphics.DrawString("VB25 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VB25 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then

                        If RadioButton158.Checked = True Then

                            e.Graphics.DrawString("E25 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("E25 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then

                        If RadioButton160.Checked = True Then

                            e.Graphics.DrawString("VC5 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC5 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then

                        If RadioButton162.Checked = True Then

                            e.Graphics.DrawString("VC4 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC4 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then

                        If RadioButton164.Checked = True Then

                            e.Graphics.DrawString("VC12 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC12 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then

                        If RadioButton166.Checked = True Then

                            e.Graphics.DrawString("VB24 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VB24 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then

                        If RadioButton168.Checked = True Then

                            e.Graphics.DrawString("VC3 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC3 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                End If

            End If

        End If


        ' Fit limit for the left pulse. It starts at 59 and gains one row for each organ whose
        ' strength pair (full or thin) has neither button checked, across 6 organs. The beat-count
        ' buttons do not enter the limit.
        paradiminuir = 59

        ' Only the strength pairs move the pulse limit. The test is countLines plus answered
        ' organs staying under 65, so six answered organs allow a start up to row 58.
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
        If countLines < paradiminuir Then

            acabou(41) = "sim"
            ' The content test covers strength and beat-count buttons alike. A beat count with no
            ' strength answer still opens the block and draws the title with no organ line under
            ' it.
            If RadioButton1.Checked = True Or RadioButton2.Checked = True Or
                RadioButton4.Checked = True Or RadioButton5.Checked = True Or
                RadioButton6.Checked = True Or RadioButton8.Checked = True Or
                RadioButton9.Checked = True Or RadioButton14.Checked = True Or
                RadioButton15.Checked = True Or RadioButton13.Checked = True Or
                RadioButton10.Checked = True Or RadioButton11.Checked = True Or
                RadioButton7.Checked = True Or RadioButton12.Checked = True Or
                RadioButton3.Checked = True Or RadioButton23.Checked = True Or
                RadioButton24.Checked = True Or RadioButton29.Checked = True Or
                RadioButton30.Checked = True Or RadioButton28.Checked = True Or
                RadioButton21.Checked = True Or RadioButton22.Checked = True Or
                RadioButton26.Checked = True Or RadioButton27.Checked = True Or
                RadioButton25.Checked = True Or RadioButton19.Checked = True Or
                RadioButton20.Checked = True Or
                RadioButton17.Checked = True Or RadioButton18.Checked = True Or
                RadioButton16.Checked = True Then

                If pri(41) <> "foi" Then

                    pri(41) = "foi"

                    ' Blank row above the pulse title.
                    countLines = countLines + 1

                    ' Starting on row r: row r stays blank, the title goes on r + 1, and the first
                    ' organ line on r + 2. No blank row follows the last organ line. Two lines
                    ' from r = 30 use rows 32 and 33 and leave the cursor on 34.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' This title is long and drawn at a point in the larger SubTitulo font, so it
                    ' stays on one row however far it reaches.
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    linha = linha + 20

                    ' Each organ has a strength pair and a beat-count group of three. One line is
                    ' printed for each strength and count pair that are both checked, so an organ
                    ' with only one of the two answered prints nothing. Here the y is taken from
                    ' the current row before the text is drawn, and the cursor moves on after it.
                    If RadioButton1.Checked = True And RadioButton4.Checked = True Then

                        ' Small intestine uses RadioButton1 for full and strong and RadioButton2
                        ' for thin and weak. Its beat counts are 4, 5 and 6, for more than five,
                        ' four to five, and fewer than four beats.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton1.Checked = True And RadioButton5.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton1.Checked = True And RadioButton6.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton2.Checked = True And RadioButton4.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton2.Checked = True And RadioButton5.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton2.Checked = True And RadioButton6.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' Gallbladder uses RadioButton8 and 9 for strength, and 14, 15 and 13 for the
                    ' beat counts, in the order more than five, four to five, fewer than four.
                    If RadioButton8.Checked = True And RadioButton14.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton8.Checked = True And RadioButton15.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton8.Checked = True And RadioButton13.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton9.Checked = True And RadioButton14.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton9.Checked = True And RadioButton15.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton9.Checked = True And RadioButton13.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' Bladder pairs the strength buttons RadioButton10 and 11 with the counts 7,
                    ' 12 and 3, in the same three-count order.
                    If RadioButton10.Checked = True And RadioButton7.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton10.Checked = True And RadioButton12.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton10.Checked = True And RadioButton3.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton11.Checked = True And RadioButton7.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton11.Checked = True And RadioButton12.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton11.Checked = True And RadioButton3.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' Heart pairs the strength buttons RadioButton23 and 24 with the counts 29, 30
                    ' and 28.
                    If RadioButton23.Checked = True And RadioButton29.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton23.Checked = True And RadioButton30.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton23.Checked = True And RadioButton28.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton24.Checked = True And RadioButton29.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton24.Checked = True And RadioButton30.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton24.Checked = True And RadioButton28.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    ' Liver pairs the strength buttons RadioButton21 and 22 with the counts 26, 27
                    ' and 25.
                    If RadioButton21.Checked = True And RadioButton26.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton21.Checked = True And RadioButton27.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton21.Checked = True And RadioButton25.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton22.Checked = True And RadioButton26.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton22.Checked = True And RadioButton27.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton22.Checked = True And RadioButton25.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    ' Kidney pairs the strength buttons RadioButton19 and 20 with the counts 17,
                    ' 18 and 16. These are the last organ lines on the left side.
                    If RadioButton19.Checked = True And RadioButton17.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton19.Checked = True And RadioButton18.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton19.Checked = True And RadioButton16.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton20.Checked = True And RadioButton17.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton20.Checked = True And RadioButton18.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton20.Checked = True And RadioButton16.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If
                End If
            End If
        End If


        ' Right pulse fit limit: 59 plus one per organ with neither strength button checked,
        ' across 6 organs.
        paradiminuir = 59

        ' The right pulse limit has the same shape as the left: countLines plus answered organs
        ' staying under 65, counting only the six strength pairs.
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
        If countLines < paradiminuir Then

            acabou(42) = "sim"
            ' The content test lists every strength and count button, so a page that has only beat
            ' counts checked still prints the title with no organ lines under it.
            If RadioButton38.Checked = True Or RadioButton39.Checked = True Or
                RadioButton44.Checked = True Or RadioButton45.Checked = True Or
                RadioButton43.Checked = True Or RadioButton36.Checked = True Or
                RadioButton37.Checked = True Or RadioButton41.Checked = True Or
                RadioButton42.Checked = True Or RadioButton40.Checked = True Or
                RadioButton34.Checked = True Or RadioButton35.Checked = True Or
                RadioButton32.Checked = True Or RadioButton33.Checked = True Or
                RadioButton31.Checked = True Or
                RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or
                RadioButton60.Checked = True Or RadioButton58.Checked = True Or
                RadioButton51.Checked = True Or RadioButton52.Checked = True Or
                RadioButton56.Checked = True Or RadioButton57.Checked = True Or
                RadioButton55.Checked = True Or RadioButton49.Checked = True Or
                RadioButton50.Checked = True Or
                RadioButton47.Checked = True Or RadioButton48.Checked = True Or
                RadioButton46.Checked = True Then

                If pri(42) <> "foi" Then

                    pri(42) = "foi"
                    ' Blank row above the right pulse title, as on the left side.
                    countLines = countLines + 1

                    ' The right pulse follows the left pulse's row pattern: a blank row, the
                    ' title, then organ lines with no blank row after the last one.
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    linha = linha + 20

                    ' One line per checked strength and count pair, y taken before drawing and the
                    ' cursor advanced after.
                    If RadioButton38.Checked = True And RadioButton44.Checked = True Then

                        ' Large intestine uses RadioButton38 and 39 for strength, with counts 44,
                        ' 45 and 43 for more than five, four to five, and fewer than four beats.
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton38.Checked = True And RadioButton45.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton38.Checked = True And RadioButton43.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton39.Checked = True And RadioButton44.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton39.Checked = True And RadioButton45.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton39.Checked = True And RadioButton43.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' Stomach pairs the strength buttons RadioButton36 and 37 with the counts 41,
                    ' 42 and 40.
                    If RadioButton36.Checked = True And RadioButton41.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton36.Checked = True And RadioButton42.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton36.Checked = True And RadioButton40.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton37.Checked = True And RadioButton41.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton37.Checked = True And RadioButton42.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton37.Checked = True And RadioButton40.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' Triple heater pairs the strength buttons RadioButton34 and 35 with the
                    ' counts 32, 33 and 31.
                    If RadioButton34.Checked = True And RadioButton32.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton34.Checked = True And RadioButton33.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton34.Checked = True And RadioButton31.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton35.Checked = True And RadioButton32.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton35.Checked = True And RadioButton33.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton35.Checked = True And RadioButton31.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' Lung pairs the strength buttons RadioButton53 and 54 with the counts 59, 60
                    ' and 58.
                    If RadioButton53.Checked = True And RadioButton59.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1
                    End If

                    If RadioButton53.Checked = True And RadioButton60.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton53.Checked = True And RadioButton58.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton54.Checked = True And RadioButton59.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton54.Checked = True And RadioButton60.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton54.Checked = True And RadioButton58.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' The "Baço pâncreas" lines pair the strength buttons RadioButton51 and 52
                    ' with the counts 56, 57 and 55.
                    If RadioButton51.Checked = True And RadioButton56.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton51.Checked = True And RadioButton57.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton51.Checked = True And RadioButton55.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton52.Checked = True And RadioButton56.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton52.Checked = True And RadioButton57.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton52.Checked = True And RadioButton55.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    ' Pericardium pairs the strength buttons RadioButton49 and 50 with the counts
                    ' 47, 48 and 46. These are the last organ lines on the right side.
                    If RadioButton49.Checked = True And RadioButton47.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton49.Checked = True And RadioButton48.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton49.Checked = True And RadioButton46.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton50.Checked = True And RadioButton47.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton50.Checked = True And RadioButton48.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                    If RadioButton50.Checked = True And RadioButton46.Checked = True Then

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                        countLines = countLines + 1

                    End If

                End If

            End If

        End If


        ' Second chance for the Mo palpation block, with a fixed limit of 55. pri(40) guards both
        ' copies, so the Mo list is drawn at most once on the whole record, whichever copy gets
        ' there first.
        If countLines <= 55 Then

            ' This copy sets acabou(40) when its own fixed test passes, even if the first copy's
            ' dynamic test failed. Either copy can therefore release the closing scans for section
            ' 40.
            acabou(40) = "sim"

            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or
                                           RadioButton130.Checked = True Or RadioButton131.Checked = True Or
                                           RadioButton132.Checked = True Or RadioButton133.Checked = True Or
                                           RadioButton152.Checked = True Or RadioButton153.Checked = True Or
                                           RadioButton154.Checked = True Or RadioButton155.Checked = True Or
                                           RadioButton156.Checked = True Or RadioButton157.Checked = True Or
                                           RadioButton158.Checked = True Or RadioButton159.Checked = True Or
                                           RadioButton160.Checked = True Or RadioButton161.Checked = True Or
                                           RadioButton162.Checked = True Or RadioButton163.Checked = True Or
                                           RadioButton164.Checked = True Or RadioButton165.Checked = True Or
                                           RadioButton166.Checked = True Or RadioButton167.Checked = True Or
                                           RadioButton168.Checked = True Or RadioButton169.Checked = True Then

                If pri(40) <> "foi" Then

                    pri(40) = "foi"
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    e.Graphics.DrawString("Palpação pontos Mo:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then

                        If RadioButton128.Checked = True Then

                            e.Graphics.DrawString("P1 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("P1 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then

                        If RadioButton130.Checked = True Then

                            e.Graphics.DrawString("VC17 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC17 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then

                        If RadioButton132.Checked = True Then

                            e.Graphics.DrawString("VC14 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC14 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then

                        If RadioButton152.Checked = True Then

                            e.Graphics.DrawString("F13 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("F13 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then

                        If RadioButton154.Checked = True Then

                            e.Graphics.DrawString("F14 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("F14 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then

                        If RadioButton156.Checked = True Then

                            e.Graphics.DrawString("VB25 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VB25 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then

                        If RadioButton158.Checked = True Then

                            e.Graphics.DrawString("E25 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("E25 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then

                        If RadioButton160.Checked = True Then

                            e.Graphics.DrawString("VC5 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC5 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then

                        If RadioButton162.Checked = True Then

                            e.Graphics.DrawString("VC4 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC4 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then

                        If RadioButton164.Checked = True Then

                            e.Graphics.DrawString("VC12 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC12 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then

                        If RadioButton166.Checked = True Then

                            e.Graphics.DrawString("VB24 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VB24 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then

                        If RadioButton168.Checked = True Then

                            e.Graphics.DrawString("VC3 superficial", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        Else

                            e.Graphics.DrawString("VC3 profundo", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                            countLines = countLines + 1

                        End If

                    End If

                End If

            End If

        End If


        Dim gdf, fylng, stringdois, ccco As Integer
        Dim stringum As String

        'Varre a array para verificar quais itens deixaram de ser imresso para poder comear a impresso dos itens nao impresos.

        stringum = "sim"

        ' stringum stays "sim" only if every section from 7 to 41 has passed its fit test, on this
        ' call or an earlier one, because acabou is never cleared here. The diagnosis, ear-point,
        ' chiropractic and consent blocks below all wait on it, so they always come after every
        ' finding section.
        For gdf = 7 To 41

            ' One unset entry between 7 and 41 sets stringum to "nao" and ends the scan. Entry 42,
            ' the right pulse, is not looked at by this scan.
            If acabou(gdf) <> "sim" Then
                stringum = "nao"

                Exit For
            End If
        Next

        ' Reserves one row per treatment point. With 5 items in pontostratado the diagnosis block
        ' starts only while countLines is below 44. With 49 or more items it can never start.
        paradiminuir = 49 - pontostratado.Items.Count


        ' Both conditions are needed: room for the treatment list, and every finding section from
        ' 7 to 41 already passed its fit test.
        If countLines < paradiminuir And stringum = "sim" Then

            ' One blank row before the diagnosis title.
            countLines = countLines + 1
            ' The diagnosis title's y is taken after one blank row. The room test above counts
            ' every treatment item, including those with an empty first column that will not
            ' print.
            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
            acabou(44) = "sim"

            ' pri(44) is set before the text fields are checked. An empty diagnosis still counts
            ' as done, which the ear-point and chiropractic blocks need, because they run only
            ' once pri(44) = "foi".
            If pri(44) <> "foi" Then

                pri(44) = "foi"

                ' With the cursor on 20 before this block: the title goes on 21, DIAG on 22, DIAG2
                ' on 25, DIAGYINYANG on 28, and the cursor reaches 30. The blank row after that
                ' leaves the goals title on 31.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then

                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    countLines = countLines + 1

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    If DIAG.Text <> "" Then

                        ' Each diagnosis text wraps inside a rectangle that spans the margin width
                        ' and the whole margin height, drawn with the shared strFor. Its y is the
                        ' row prepared just before it.
                        Dim rectPrintArea17 As New RectangleF(e.MarginBounds.Left, lineOffsety, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString(("- " & DIAG.Text), speHead, areaMaxumat, strFor, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, speHead, Brushes.Black, rectPrintArea17, strFor)
                        linha = linha + 20

                        ' Each diagnosis text gets a fixed 3 rows, whatever its length. A text
                        ' that wraps to more than 3 lines runs into the next one.
                        countLines = countLines + 3
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    End If

                    If DIAG2.Text <> "" Then

                        Dim rectPrintArea17 As New RectangleF(e.MarginBounds.Left, lineOffsety, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString(("- " & DIAG2.Text), speHead, areaMaxumat, strFor, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, speHead, Brushes.Black, rectPrintArea17, strFor)
                        linha = linha + 20

                        countLines = countLines + 3
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    End If

                    If DIAGYINYANG.Text <> "" Then
                        Dim rectPrintArea17 As New RectangleF(e.MarginBounds.Left, lineOffsety, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString(("- " & DIAGYINYANG.Text), speHead, areaMaxumat, strFor, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, speHead, Brushes.Black, rectPrintArea17, strFor)
                        linha = linha + 20
                        ' The yin-yang diagnosis gets 2 rows instead of 3.
                        countLines = countLines + 2

                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    End If

                End If
                ' Blank row after the diagnosis block, drawn or not.
                countLines = countLines + 1

                ' When no diagnosis text exists, two blank rows remain: the one before the title
                ' slot and this one. The goals title then lands two rows below the starting
                ' cursor.
                lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                ' The stringum test only binds to objeyinyang, since And binds tighter than Or.
                ' stringum is already "sim" inside this block, so the test never changes the
                ' result.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And stringum = "sim" Then

                    ' The goals title is drawn on the row prepared above. Its texts begin one row
                    ' later, with the same fixed row budgets as the diagnosis texts.
                    e.Graphics.DrawString("Objetivo:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    countLines = countLines + 1

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    If obje1.Text <> "" Then

                        Dim rectPrintArea17 As New RectangleF(e.MarginBounds.Left, lineOffsety, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString(("- " & obje1.Text), speHead, areaMaxumat, strFor, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, speHead, Brushes.Black, rectPrintArea17, strFor)
                        linha = linha + 20

                        ' Like the diagnosis texts, each goal text is given a fixed 3 rows, and
                        ' the yin-yang goal 2.
                        countLines = countLines + 3
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    End If

                    If obje2.Text <> "" Then
                        Dim rectPrintArea17 As New RectangleF(e.MarginBounds.Left, lineOffsety, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString(("- " & obje2.Text), speHead, areaMaxumat, strFor, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, speHead, Brushes.Black, rectPrintArea17, strFor)
                        linha = linha + 20

                        countLines = countLines + 3
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    End If

                    If objeyinyang.Text <> "" Then
                        Dim rectPrintArea17 As New RectangleF(e.MarginBounds.Left, lineOffsety, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString(("- " & objeyinyang.Text), speHead, areaMaxumat, strFor, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, speHead, Brushes.Black, rectPrintArea17, strFor)
                        linha = linha + 20
                        countLines = countLines + 2
                        lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    End If
                End If

                ' Count - 1 >= 0 is true for any non-empty list.
                If pontostratado.Items.Count - 1 >= 0 And stringum = "sim" Then

                    ' The treatment title gets a blank row above it. Its items start on the next
                    ' row, one unwrapped row each.
                    countLines = countLines + 1
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Conduta definida pelo profissional:", SubTitulo, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    countLines = countLines + 1

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    ' gdf is reused here as the item index. The scan that used it for the acabou
                    ' entries has already finished.
                    For gdf = 0 To pontostratado.Items.Count - 1

                        ' Items whose first column is empty are skipped and take no row. Columns 1
                        ' and 2 are read for every printed item, so each item needs at least three
                        ' subitems.
                        If pontostratado.Items(gdf).SubItems(0).Text <> "" Then

                            ' Each treatment item is one unwrapped row: columns 0, 1 and 2 joined
                            ' with " - ".
                            e.Graphics.DrawString(pontostratado.Items(gdf).SubItems(0).Text & " - " & pontostratado.Items(gdf).SubItems(1).Text & " - " & pontostratado.Items(gdf).SubItems(2).Text, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                            ' Only printed items advance the cursor. A list of five where two
                            ' items have an empty first column uses three rows.
                            countLines = countLines + 1
                            lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                        End If

                    Next

                End If

            End If

        End If


        ' verificar por pontos auriculares

        If countLines < 65 And stringum = "sim" And pri(44) = "foi" Then

            ' The y here is taken without textWidth, which gives the same value, since textWidth
            ' is 0.
            lineOffsety = countLines * (speHead.GetHeight(e.Graphics))
            ' The diagnosis may have set pri(44) moments earlier on this same call, so the
            ' diagnosis and the ear points can print together. If the diagnosis pushed the cursor
            ' to 65 or beyond, acabou(43) stays unset here, and the consent scan further down
            ' holds the consent text back as well.
            acabou(43) = "sim"

            If pri(43) <> "foi" Then

                ' pri(43) is marked before the query runs. The lookup therefore happens on one
                ' call only, whatever it returns.
                pri(43) = "foi"

                Dim conto, conta As Integer
                Dim querybusca As String = ""
                Dim ponto As Single

                ' The shared connection is closed and reopened before the query runs.
                oDB.Close()
                AbrirBanco()
                querybusca = ""

                ' Rows whose nome starts with the text of TextBox1 (LIKE with a trailing %) and
                ' whose busca equals tud.Text exactly, sorted by ponto. Each single quote is
                ' doubled to stay inside the SQL literal, so a'b becomes 'a''b%'.
                querybusca = " SELECT * FROM auricula " & " WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'" & _
                    " AND busca = '" & Replace(tud.Text, "'", "''") & "'" & " ORDER BY ponto "

                ' The loop below reads oDataTable.Rows right after CarregarDataSet is given the
                ' query text. The rows it joins are whatever that table holds at that point.
                CarregarDataSet(querybusca)

                unun = ""
                ' The first row starts the list and every later row is added after a comma. After
                ' the first pass conta is never 1 again, since it only grows from 1.
                conta = 1

                ' Rows are taken in ORDER BY ponto order, and each row's ponto value is added to
                ' the text. For rows whose ponto values are x, y and z, the text becomes "x, y,
                ' z".
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If conta = 1 Then
                            unun = oDataRow.Item("ponto")
                        End If

                        If conta <> 1 Then
                            unun = unun + ", " + oDataRow.Item("ponto")
                        End If

                        conta = conta + 1

                    End If
                Next
                ' The points string goes through the unir scratch control, like the other joined
                ' lists.
                unir.Text = unun

                ' With no matching rows nothing is drawn, but pri(43) is already "foi", so the
                ' lookup is not repeated on a later call.
                If unun <> "" Then

                    ' Starting from cursor r: row r stays blank, the points text goes on row r + 1
                    ' plus 8 units, and the cursor moves to r + 2 before the length estimate.
                    countLines = countLines + 1
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1

                    ' Drawn 8 units below its row, wrapping within the margin width.
                    Dim rectPrintArea15 As New RectangleF(e.MarginBounds.Left, lineOffsety + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString(("Pontos auriculares: " & unir.Text), speHead, areaMaxumat, strFor, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, speHead, Brushes.Black, rectPrintArea15, strFor)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    ' 90 characters per printed line again. 300 characters reserves 3 rows, and
                    ' under 90 a flat 5.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        countLines = countLines + Int(Len(unir.Text) / 90)
                    Else

                        countLines = countLines + 5

                    End If
                End If

                ' unir is cleared whether or not any point was found, so the next block that uses
                ' it starts empty.
                unir.Text = ""
            End If

        End If


        ' Chiropractic runs only after the diagnosis block (pri(44)) and once all finding sections
        ' have fit, with limit 66 inclusive.
        If countLines <= 66 And stringum = "sim" And pri(44) = "foi" Then

            ' unun is emptied before and after this block, so the vertebra list never carries over
            ' the ear-point or symptom text.
            unun = ""

            ' acabou(45) is set on each call where the diagnosis is done, stringum is "sim" and
            ' the cursor is at most 66, whether or not any vertebra is listed.
            acabou(45) = "sim"

            If pri(45) <> "foi" Then

                pri(45) = "foi"

                ' An empty Listquiro draws nothing, but pri(45) is already marked, so the block
                ' does not run again on a later call.
                If Listquiro.Items.Count - 1 >= 0 Then

                    ' The first item is taken even if its text is empty. Later empty items are
                    ' skipped.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    Dim conte As Integer

                    For conte = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(conte).SubItems(0).Text <> "" Then

                            unun = unun & ", " & Listquiro.Items(conte).SubItems(0).Text

                        End If
                    Next
                    ' Row r stays blank, and the vertebra line goes on r + 1, leaving the cursor
                    ' on r + 2.
                    countLines = countLines + 1
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    ' One unwrapped row, so a long vertebra list runs past the right margin.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    linha = linha + 20

                End If

            End If
            unun = ""
        End If

        ' de acordo do com o CFM a assinatura do profissional se nao for fisio ter que 
        ' por que realiza procedimentos invasivos como punturas e aplicacao de tecnicas.

        If countLines <= 55 And stringum = "sim" Then
            ' acabou(46) is set before the 7-to-45 scan, which does not include 46.
            acabou(46) = "sim"

            Dim osdf As Integer, stringtres As String

            'Varre a array para verificar quais itens deixaram de ser imresso para poder comear a impresso dos itens nao impresos.

            stringtres = "sim"

            ' The consent block needs acabou from 7 to 45, so it also waits for the diagnosis
            ' (44), ear points (43) and chiropractic (45). It is always the last thing on the
            ' record.
            For osdf = 7 To 45

                ' Unlike the first scan, which stopped at 41, this one also requires acabou(42),
                ' so the right pulse must have passed its fit test before the consent text can
                ' print.
                If acabou(osdf) <> "sim" Then
                    stringtres = "nao"

                    Exit For
                End If
            Next

            If stringtres = "sim" Then

                If pri(46) <> "foi" Then

                    ' pula is set to "nao" only at the moment the consent block is drawn.
                    pula = "nao"
                    ' pri(46) is marked before the consent text is drawn, so the consent block
                    ' prints once per record.
                    pri(46) = "foi"

                    ' Two blank rows before the consent text. The three consent lines are split by
                    ' hand, because DrawString at a point does not wrap.
                    countLines = countLines + 2

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    ' Starting on row r: two rows pass blank, the three consent lines go on r + 2,
                    ' r + 3 and r + 4, the date line on r + 9, the signature rule on r + 15, and
                    ' its caption on r + 16. From the limit of 55, the caption lands on row 71.
                    countLines = countLines + 1

                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    countLines = countLines + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)
                    ' Four rows down to the place and date line.
                    countLines = countLines + 4
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", speHead, Brushes.Black, leftMargin, lineOffsety, New StringFormat)

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    ' Six rows below the date line for the signature rule, then the caption on the
                    ' next row.
                    countLines = countLines + 6

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    ' tamanhoString and x belong to the form, not to this handler. MeasureString
                    ' with the page width as its limit returns the width of the rule as it would
                    ' be drawn on one line.
                    tamanhoString = e.Graphics.MeasureString("_______________________", speHead, e.PageBounds.Width)
                    ' Centred on the whole page, not on the margins. A page 850 wide and a rule
                    ' 150 wide give x = 350.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    ' x is worked out again for each centred string because the rule and the
                    ' caption have different measured widths. Each one is centred on its own
                    ' width.
                    e.Graphics.DrawString("_______________________", speHead, Brushes.Black, x, lineOffsety, New StringFormat)
                    countLines = countLines + 1

                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", speHead, e.PageBounds.Width)
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", speHead, Brushes.Black, x, lineOffsety, New StringFormat)
                    lineOffsety = textWidth + countLines * (speHead.GetHeight(e.Graphics))

                    countLines = countLines + 1

                End If

            End If

        End If


        ' This handler always prints page 7. PaginaAtual is 8 when it returns.
        PaginaAtual = 7

        ' The footer rule sits 10 units above the bottom margin edge.
        e.Graphics.DrawLine(CaneAzui, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)

        ' FormatDateTime returns a short-date string, and assigning it to a Date drops the time of
        ' day. When a Date with a midnight time is turned into a string, VB shows only the date,
        ' so the footer carries no time.
        Data = FormatDateTime(Date.Now(), DateFormat.ShortDate)

        ' Footer text starts at the bottom margin edge, in the margin strip. rodinha comes first,
        ' then the print date.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & Data, _
            TitulofonPE, Brushes.Black, leftMargin, bottomMargin, New StringFormat)
        ' The page label starts 50 units left of the right margin edge.
        e.Graphics.DrawString(("Página : 7"), TitulofonPE, Brushes.Black, rightMargin - 50, bottomMargin, New StringFormat)

        PaginaAtual = PaginaAtual + 1
        ' Every font, the pen and the three StringFormats are created anew on each call, so they
        ' are disposed before the handler returns. The images were already released by their Using
        ' blocks.
        CaneAzui.Dispose()
        speHead.Dispose()
        SubTitulo.Dispose()
        TitulofonTeste.Dispose()
        TitulofonTestesl.Dispose()
        Titulofon.Dispose()
        TitulofonPE.Dispose()
        Titulo.Dispose()
        strFor.Dispose()
        formatoincio.Dispose()
        string_format.Dispose()

    End Sub

End Class
