Namespace anamneseNew
Partial Public Class form1
    Inherits Global.ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Prints page two of the intake form. Layout runs on a row counter, count, which restarts at 1
    ''' on every call. A row is one line height of printFontbolo, and y = topMargin + count * that
    ''' height. topMargin is 0 here, so rows are measured from the top of the drawing surface, not
    ''' from the margin box. Sections are tried in a fixed order, and each one sits behind its own
    ''' room test on count.
    ''' </summary>
    Private Sub pdd2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Each call creates its own Font objects and releases them in the Dispose calls at the
        ' very end of the method, after the footer has been drawn. A font added to this list needs
        ' a matching Dispose there. No Dispose may move above a draw that still uses that font, so
        ' the footer fonts must stay alive until the last DrawString.
        Dim printFont As System.Drawing.Font
        Dim printFontbolininha As System.Drawing.Font
        Dim printFontbolininhasublinhadaGRANDE As System.Drawing.Font
        Dim printFontbolininhasublinhada As System.Drawing.Font
        Dim printFontbolo As System.Drawing.Font
        Dim printFontbolofio As System.Drawing.Font
        Dim printFontbolofioGRANDE As System.Drawing.Font
        ' sf is the format handed to every rectangle-bounded DrawString and every MeasureString
        ' below: the pain list and its follow-up, other symptoms, the diagnosis and goal fields,
        ' and the auricular points. Lines drawn at a point get a fresh StringFormat each, so a
        ' change to sf affects only those wrapped blocks and leaves the single-line findings
        ' alone.
        Dim sf As New System.Drawing.StringFormat
        ' Word trimming only applies when text overflows its layout rectangle. The rectangles
        ' below are as tall as the whole margin box, so long text wraps at the margin width
        ' instead.
        sf.Trimming = StringTrimming.Word
        Dim textoRelatorio As String = RichTextBox1.Text
        Dim linesPerPage As Single = 0
        Dim y As Single = 0
        ' count is the row index behind every y on the page. It is set to 1 before the first
        ' section and never goes down. Apart from plain increments, it is only ever raised, either
        ' to the floor of 9 or to a reserved end row (tism) in the image sections.
        Dim count As Integer = 0
        ' Every left-aligned line starts at the margin box's left edge, and no finding is
        ' indented. The fixed x values used further down, 300 and 360, are absolute drawing
        ' coordinates, so they stay put when the left margin changes. The hearing section's
        ' leftMargin + 360 does move with it.
        Dim leftMargin As Single = e.MarginBounds.Left
        ' topMargin is added into every y that is actually drawn, so a non-zero value would push
        ' all rows down by the same amount. The room tests count rows, not units, and would not
        ' change with it, so a larger value moves the last allowed row closer to the bottom of the
        ' page.
        Dim topMargin As Single = 0
        ' rightMargin and bottomMargin feed only the footer rule and the footer text at the end.
        ' No room test compares y with the page or margin height. The body's limits are fixed row
        ' counts such as 59, 65 or 66, whatever the paper size.
        Dim rightMargin As Single = e.MarginBounds.Right
        Dim bottomMargin As Single = e.MarginBounds.Bottom
        Dim imp As String = e.MarginBounds.Location.X.ToString
        Dim bodyHight As Single = e.MarginBounds.X
        Dim formatoString As New System.Drawing.StringFormat
        Dim lapis As System.Drawing.Pen
        formatoString.Alignment = StringAlignment.Center
        ' lapis is a one-unit black pen used only for the footer rule, and it is disposed with the
        ' fonts at the end of the method.
        lapis = New Pen(Color.Black, 1)
        Dim count2 As Single = 0
        ' printFontbolo's height is the row height for every y on this page. Changing its size
        ' rescales the whole layout, while the fixed and computed row thresholds stay the same.
        printFontbolo = New System.Drawing.Font("Arial", 9, FontStyle.Bold) 'LETRA PEQUENA EM NEGRITO
        ' printFontbolininha headings are taller than a row, but rows still advance by
        ' printFontbolo's height, so these headings share a 9-point row.
        printFontbolininha = New System.Drawing.Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline) 'LETRA EM NEGRITO
        printFontbolininhasublinhadaGRANDE = New System.Drawing.Font("Arial", 15, FontStyle.Bold)
        printFontbolininhasublinhada = New System.Drawing.Font("Arial", 15, FontStyle.Underline)
        printFont = New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        ' printFontbolofio is used only for the footer.
        printFontbolofio = New System.Drawing.Font("Arial", 8)
        printFontbolofioGRANDE = New System.Drawing.Font("Arial", 9)

        linha = 700

        Dim rv007z As New System.Drawing.RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        Dim sv007z As New System.Drawing.SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        'Se o rect e size estão em um bloco - > contenedor que foi definido na página (PrintPage), então:
        Dim altura As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim largura As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim yzabx As Integer = 0
        Dim teste As Integer = 0

        Dim perimetro As New System.Drawing.RectangleF(yzabx, teste, largura, altura)

        Dim stf As New System.Drawing.StringFormat(StringFormatFlags.LineLimit)
        linesPerPage = e.MarginBounds.Height / printFontbolofioGRANDE.GetHeight(e.Graphics) - 9

        linha = linha + 2

        ' Row 0 is never drawn on. The first section places its label on row 1, which with
        ' topMargin at 0 is one row height below the top edge of the drawing surface.
        count = 1
        ' This y is computed from a different font and is replaced before anything is drawn. Each
        ' section computes its own y from count and printFontbolo's height.
        y = (count * printFontbolofioGRANDE.GetHeight(e.Graphics))

        ' Every section below uses the same bookkeeping. acabou(n) = "sim" means section n passed
        ' its room test. pri(n) = "foi" means it has printed and must be skipped from then on.
        ' parouno holds the number of the last section printed, as text. None of these is declared
        ' in this method, so their values outlive the call. A section that fails its room test
        ' sets neither flag and stays pending.
        If count <= 59 Then
            ' count is always 1 when this test runs, so it always passes. Section 7 is therefore
            ' marked reached on every call, whether the pain fields hold anything or not.
            acabou(7) = "sim"
            ' The pain block starts when the list has entries or RichTextBox4 has text. Or
            ' evaluates both sides, which is harmless here because neither side indexes the list.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' An empty Then means a section already printed does nothing. The same If pri(n) =
                ' "foi" Then / Else shape guards every section below.
                If pri(7) = "foi" Then
                Else
                    ' parouno and pri(7) are set on entry, before any text is drawn. Once this
                    ' branch starts, the pain section counts as printed however far its wrapped
                    ' text runs down the page.
                    parouno = "7"
                    pri(7) = "foi"
                    unir.Text = ""
                    ' unun is not declared in this method. It serves as the join buffer for the
                    ' pain list, the symptom list, the auricular points and the chiropractic line.
                    ' Each of those blocks resets it before building, so a join left by another
                    ' block is never drawn here.
                    unun = ""
                    ' AndAlso is needed here. The block is also entered when only RichTextBox4 has
                    ' text, and then the list can be empty. With And, Items.Item(0) would still be
                    ' evaluated and would throw.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items.Item(0).SubItems(0).Text <> "" Then
                        ' Only a non-empty first entry seeds the join. If the first entry is
                        ' empty, later entries are still appended after ", ", so rows "", B, C
                        ' give ", B, C".
                        unun = dorpaciente.Items.Item(0).SubItems(0).Text
                    End If

                    ' The loop starts at 1 because row 0 was placed above without a separator.
                    ' Rows A, B, C give "A, B, C". With one row the loop body does not run.
                    Dim Ing7 As Integer = 1
                    For nn As Integer = Ing7 To dorpaciente.Items.Count - 1
                        ' Later entries are appended even when their text is empty, so rows A, "",
                        ' C give "A, , C". The loop reads SubItems(0) only, so any other columns
                        ' the list holds play no part here.
                        unun = unun & ", " & dorpaciente.Items.Item(nn).SubItems(0).Text
                    Next
                    ' unir is a control used as scratch space for the joined text. Every use in
                    ' this method clears it afterwards, so the next block starts from an empty
                    ' value.
                    unir.Text = unun
                    ' On this path count is 1, so the label's y is one row height, and count
                    ' becomes 2 before drawing. With a 14-unit row the text starts at y = 14 + 6 =
                    ' 20. The length estimate below adds its rows to that count of 2.
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' The rectangle is as wide as the margin box, so DrawString wraps the text
                    ' there. y + 6 drops it slightly below the row's line.
                    Dim rv007 As New System.Drawing.RectangleF(e.MarginBounds.Left, y + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, printFontbolo, sv007z, sf, 50, 15)
                    ' The rectangle is margin-box wide and a full margin-box tall from its top, so
                    ' the text wraps only at the width. The drawn height is not fed back into
                    ' count. The estimate that follows alone decides where the next block starts,
                    ' so a list that wraps to more lines than estimated still leaves count where
                    ' the estimate puts it.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, printFontbolo, System.Drawing.Brushes.Black, rv007, sf)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    ' Rows used are estimated at 90 characters per printed line, not measured, plus
                    ' one row for the label and the 6-unit drop. A 250-character list advances
                    ' Int(250 / 90) + 1 = 3 rows. Under 90 characters the block takes a fixed 6
                    ' rows instead.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        count = count + Int(Len(unir.Text) / 90) + 1
                    Else
                        ' The estimate jumps at 90 characters. A list of 89 characters advances 6
                        ' rows (count 2 to 8), while exactly 90 gives Int(1) = 1 and advances only
                        ' 2 (count 2 to 4). A short list therefore reserves more rows than one
                        ' just over a line long.
                        count = count + 6
                    End If

                    ' The follow-up is tested only inside this branch, so it prints in the same
                    ' pass as the pain label and has no pri entry of its own. Because the outer
                    ' test also accepts RichTextBox4 alone, the "Dores do cliente:" label still
                    ' prints, with nothing after it, when the list is empty.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' The follow-up pain question starts on a fresh row, with a 20-unit drop
                        ' in its rectangle.
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))

                        ' After a short list count is 8 here. y becomes row 8, count moves to 9,
                        ' and the question starts 20 units below row 8. With a 14-unit row that is
                        ' 112 + 20 = 132.
                        count = count + 1

                        Dim rv007s As New System.Drawing.RectangleF(e.MarginBounds.Left, y + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, printFontbolo, sv007z, sf, 50, 15)
                        ' Question and answer are one string in one rectangle, so the answer
                        ' continues straight after the question text and wraps with it, rather
                        ' than starting on a line of its own.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, printFontbolo, System.Drawing.Brushes.Black, rv007s, sf)
                        ' Same 90-character estimate as the list above, but with a fixed 4 rows
                        ' under 90 characters.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the list, no extra row is added here. From count 9, a
                            ' 180-character answer adds Int(180 / 90) = 2 and leaves count at 11,
                            ' where the next section starts.
                            count = count + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            ' An answer under 90 characters reserves 4 rows, while exactly 90
                            ' characters give Int(1) = 1 and reserve only 1. This is the same jump
                            ' at 90 as in the list estimate above.
                            count = count + 4
                        End If
                    End If
                End If
            End If
            ' unir is cleared whether or not anything printed, so later sections never see this
            ' join.
            unir.Text = ""
        End If


        ' Head: fixed test count < 65 with at most four findings, so the last line lands on row 68
        ' or above.
        If count < 65 Then
            ' acabou(8) is set as soon as there is room, before any head box is looked at. An
            ' empty head section is therefore reached, and does not hold back the diagnosis block,
            ' whenever count is below 65.
            acabou(8) = "sim"
            ' And binds tighter than Or, so the pri(8) test in this condition applies only to
            ' CheckBox114. The nested pri(8) test below is what stops the section printing a
            ' second time. The same holds for every condition below that ORs several boxes and
            ' ends with an And on pri.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then
                If pri(8) = "foi" Then
                Else
                    ' This is the shape of every list section. The title goes on the current row,
                    ' then one row per checked finding in the order of the Ifs below. Count is
                    ' left one row past the last line drawn, which becomes the blank row before
                    ' the next section. Example: a title on row 30 with 2 findings draws rows 30
                    ' to 32 and leaves count at 34.
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' Section titles in this stretch use printFontbolo, the same 9-point bold font
                    ' as the findings beneath them. The 10-point underlined heading font first
                    ' appears with the physiognomy section.
                    e.Graphics.DrawString("Cabeça:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' Each finding is drawn at the y prepared just before it, then prepares y for
                    ' the next row. After the last finding y points at an empty row, which the
                    ' next section replaces with its own y computed from count.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    ' Here the flags are set after drawing, while most later sections set them
                    ' first. Both happen within the same pass, so the order changes nothing on the
                    ' page.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If


        ' Hair: fixed test count <= 62 with up to seven findings, so the last line lands on row 69
        ' or above.
        If count <= 62 Then
            ' Hair's fixed test is count <= 62. If count is 63 when this runs, acabou(9) stays
            ' unset even with no hair box checked. That alone keeps the diagnosis, auricular,
            ' chiropractic and consent blocks off the page, because they need every acabou from 7
            ' to 41.
            acabou(9) = "sim"
            ' No pri term appears in this condition, so it is true whenever any hair box is
            ' checked, and only the nested pri(9) test prevents a reprint. VB's Or evaluates every
            ' operand, so all seven Checked values are read each time.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                If pri(9) = "foi" Then
                Else
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' With a 14-unit row, a hair title on row 40 is drawn at y = 560 and its first
                    ' finding at y = 574. Each further finding adds another 14 units.
                    e.Graphics.DrawString("Cabelos:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' Findings print in the same order as the condition lists them. The fixed test
                    ' allows seven findings: a title on row 62 puts them on rows 63 to 69. With an
                    ' eighth box the last finding could reach row 70 under the same test.
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If

        ' Eyes: count <= 60 with up to nine findings, so the last line lands on row 69 or above.
        ' The Or chain can enter this block after the section has printed, so parouno is set to
        ' "10" again before the pri test turns it away.
        If count <= 60 Then
            ' Eyes at the limit, count 60 with all nine boxes checked: the title goes on row 60,
            ' the findings on rows 61 to 69, and count ends at 71.
            acabou(10) = "sim"
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then
                parouno = "10"
                If pri(10) = "foi" Then
                Else
                    ' In this section pri(10) is set before drawing, the reverse of the head and
                    ' hair sections. Within one pass the outcome on the page is the same.
                    pri(10) = "foi"
                    linha = linha + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Olhos:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If

        ' Ears: count <= 66 with up to three findings, so the last line lands on row 69.
        ' acabou(11) is set inside the pri(11) test, so after the section has printed, later
        ' passes leave the earlier "sim" untouched.
        If count <= 66 Then
            If pri(11) = "foi" Then
            Else
                acabou(11) = "sim"
                ' Inside this Else pri(11) is known to be unset, so the And term on CheckBox174
                ' reduces to CheckBox174 being checked. Any one of the three boxes is enough to
                ' enter.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then
                    parouno = "11"
                    pri(11) = "foi"
                    ' Ears at the limit, count 66 with all three boxes checked: title on row 66,
                    ' findings on rows 67 to 69, and count ends at 71.
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Orelhas:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If


        ' Nose: count <= 63 with up to five findings, so the last line lands on row 68 or above.
        ' Findings print in the order 177, 248, 176, 250, 175, not the order of the condition.
        If count <= 63 Then
            ' Nose at the limit, count 63 with all five boxes checked: title on row 63, findings
            ' on rows 64 to 68, and count ends at 70.
            acabou(12) = "sim"
            ' The condition lists the boxes as 177, 248, 175, 250, 176. Because And binds first,
            ' the pri(12) term guards only CheckBox176. The nested test below is what keeps an
            ' already printed nose section from printing again.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) = "foi" Then
                Else
                    parouno = "12"
                    pri(12) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Nariz:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If


        ' Trismus: one unwrapped line that takes two rows, its own and a blank after it.
        If count <= 66 Then
            ' Trismus at the limit: from count 66 the line is on row 66, and count ends at 68, the
            ' row after the blank.
            acabou(13) = "sim"
            ' When pri(13) is already "foi" this condition is false. An answer printed on an
            ' earlier call is then neither drawn again nor given any rows.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) = "foi" Then
                Else
                    parouno = "13"
                    pri(13) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' The answer follows the question on one point-drawn line, so it is never
                    ' wrapped. However long it is, it takes this single row.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    linha = linha + 20
                    ' This second increment is the blank row after the answer. Without it the next
                    ' section would start on the row directly below the trismus line.
                    count = count + 1
                End If
            End If
        End If
        ' Lips: fixed test count <= 62 with up to seven findings, so the last line lands on row 69
        ' or above.
        If count <= 62 Then
            ' Lips at the limit, count 62 with all seven boxes checked: title on row 62, findings
            ' on rows 63 to 69, and count ends at 71.
            acabou(14) = "sim"
            ' And binds before Or, so the pri(14) term applies only to CheckBox178. The nested pri
            ' test below is what stops a second printing when any of the other six boxes is
            ' checked.
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then
                If pri(14) = "foi" Then
                Else
                    parouno = "14"
                    pri(14) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Lábios:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Teeth and gums: fixed test count <= 59 with up to ten findings, so the last line lands
        ' on row 69 or above.
        If count <= 59 Then
            acabou(15) = "sim"
            ' This condition has no pri term at all, so the nested test alone prevents a reprint.
            ' Its ten boxes are the same ten printed below, in the same order.
            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True Then
                If pri(15) = "foi" Then
                Else
                    parouno = "15"
                    pri(15) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Dentes e gengivas:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Throat: like the trismus line, one row plus a blank after it.
        If count <= 66 Then
            ' Throat at the limit: from count 66 the answer is on row 66, and count ends at 68.
            acabou(16) = "sim"
            ' The answer is drawn only when the combo box shows text. An empty selection leaves
            ' the section reached, since acabou(16) is already set, but takes no rows.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) = "foi" Then
                Else
                    parouno = "16"
                    pri(16) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    linha = linha + 20
                    ' As with trismus, this increment is the blank row after the throat line.
                    count = count + 1
                End If
            End If
        End If


        ' Room test for the perspiration list: 54 plus one for each of its 14 boxes left
        ' unchecked. With k boxes checked, the section starts only when count < 68 - k. It draws a
        ' title row and k finding rows, so its last line lands on row 67 or above whatever k is.
        ' With 3 checked the threshold is 54 + 11 = 65. The same base-plus-unchecked pattern
        ' recurs below with other bases.
        paradiminuir = 54
        ' paradiminuir is not declared in this method, so its value outlives the call. But every
        ' list section assigns its base before adding to it, so no threshold carries over from one
        ' section, or from one call, to the next.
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

        ' With none of the 14 boxes checked the threshold is 68, so acabou(17) is set whenever
        ' count is 67 or less, even though nothing then prints. The reached flag depends only on
        ' room, never on content.
        If count < paradiminuir Then
            acabou(17) = "sim"
            ' And binds before Or, so the pri(17) term qualifies only CheckBox103. Any other
            ' checked box enters, and the nested pri test is what prevents a reprint.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                If pri(17) = "foi" Then
                Else
                    parouno = "17"
                    pri(17) = "foi"
                    ' Example with 3 boxes checked: the threshold is 65, so count 64 is the last
                    ' start allowed. The title goes on row 64, the findings on rows 65 to 67, and
                    ' count ends at 69.
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Transpiração:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Sleep answers. Bedtime takes its row plus a blank. "Dorme rapidamente" takes one row.
        ' The sleep-quality answer is drawn one row below the row it reserves, so a blank row sits
        ' above it.
        If count <= 66 Then
            ' Started at the limit, count 66, with all three answers filled, the lines land on
            ' rows 66, 68 and 70 and count ends at 71. The fixed test does not change with how
            ' many answers are filled.
            acabou(18) = "sim"

            ' No pri term here, so the block is entered on every pass where any answer has text.
            ' The nested pri(18) test is what stops a second printing.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                If pri(18) = "foi" Then
                Else
                    ' From count 30 with all three answers: bedtime goes on row 30 and count moves
                    ' to 32. "Dorme rapidamente?" goes on row 32 and count moves to 33. Count then
                    ' moves to 34 and "Como é teu sono?" goes on row 34. Count ends at 35.
                    If TextBox6.Text <> "" Then
                        parouno = "18"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                    ' pri(18) is set again in each answer's branch. Since the block is entered
                    ' only when at least one field has text, at least one branch always runs and
                    ' sets it.
                    If dormerapid.Text <> "" Then
                        parouno = "18"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                    End If
                    If comodorm.Text <> "" Then
                        parouno = "18"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        pri(18) = "foi"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' "Sonha?" is preceded by a blank row. "Como são seus sonhos?" takes a single row with
        ' none above.
        If count <= 65 Then
            ' Dreams at the limit, count 65 with both answers: "Sonha?" goes on row 66, the dream
            ' description on row 67, and count ends at 68.
            acabou(19) = "sim"

            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then
                If pri(19) = "foi" Then
                Else
                    ' The blank row is taken only when sonh has text. With only the dream
                    ' description filled, it goes on the current row with no gap above it.
                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        count = count + 1
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sonha? " & sonh.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' The appetite answer sits between two blank rows, so count rises by 3 for it. The
        ' digestion answer then takes the next single row.
        If count <= 66 Then
            ' Appetite at the limit, count 66 with all three answers: the appetite line and "Come
            ' muito?" share row 67, the digestion answer is on row 69, and count ends at 70.
            acabou(20) = "sim"

            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then
                If pri(20) = "foi" Then
                Else
                    ' From count 20: count moves to 21, the appetite line goes on row 21, and
                    ' count ends at 23, so rows 20 and 22 stay empty around it.
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        count = count + 1
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Reuses the y of the appetite line, so both answers share one row, or
                        ' takes a row of its own when that answer is empty. x = 360 is measured
                        ' from the drawing origin, not from leftMargin.
                        If ComboBox14.Text = "" Then
                            ' When the appetite answer is empty, "Come muito?" takes the current
                            ' row by itself at x = 360. The digestion answer then follows on the
                            ' next row, with no blank between them.
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, printFontbolo, System.Drawing.Brushes.Black, 360, y, New StringFormat)
                        linha = linha + 20
                    End If
                    ' After the appetite line, count is two rows below it, so the digestion answer
                    ' sits with one empty row between them.
                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Thirst follows the same three-answer layout as appetite: the first answer sits between
        ' two blank rows, and the second shares its row.
        If count <= 66 Then
            ' Thirst from count 40 with all three answers: "Sente muita sede?" and "Bebe muito
            ' líquido?" share row 41, "Sobre a sede:" is on row 43, and count ends at 44.
            acabou(21) = "sim"

            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then
                If pri(21) = "foi" Then
                Else
                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        count = count + 1
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' The ComboBox18 answer is placed by the y left from the ComboBox17
                        ' branch. Recomputing y between the two branches would move it to a later
                        ' row, off the shared line.
                        If ComboBox17.Text = "" Then
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, printFontbolo, System.Drawing.Brushes.Black, 360, y, New StringFormat)
                        linha = linha + 20
                    End If
                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Hearing follows the appetite layout, but the second answer is placed at leftMargin + 360
        ' instead of a fixed 360.
        If count <= 66 Then
            ' Hearing at the limit, count 66 with all three answers: the first two share row 67,
            ' "O que sente nos ouvidos?" is on row 69, and count ends at 70.
            acabou(22) = "sim"

            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then
                If pri(22) = "foi" Then
                Else
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        count = count + 1
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        If ComboBox22.Text = "" Then
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        ' This answer is offset from leftMargin. With a left margin of 100 it
                        ' starts at x = 460, 100 units further right than the second answers of
                        ' the appetite, thirst and vision sections, which sit at a fixed 360.
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin + 360, y, New StringFormat)
                        linha = linha + 20
                    End If
                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Vision: the first answer sits between two blank rows, and "Sente algo nos olhos?" shares
        ' its row at x = 360.
        If count <= 66 Then
            ' Vision follows the same row plan. From count 10 with all three answers, the first
            ' two share row 11, "O que sente nos olhos?" is on row 13, and count ends at 14.
            acabou(23) = "sim"

            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then
                If pri(23) = "foi" Then
                Else
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        count = count + 1
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' With "Enxerga bem?" empty, this answer takes a row of its own at x =
                        ' 360, and "O que sente nos olhos?" follows on the very next row.
                        If ComboBox25.Text = "" Then
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, printFontbolo, System.Drawing.Brushes.Black, 360, y, New StringFormat)
                        linha = linha + 20
                    End If
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If

        ' Speech: 42 plus one per unchecked box among 10. With k checked the start must be below
        ' row 52 - k, so the last finding lands on row 51 or above. With 2 checked the threshold
        ' is 50.
        paradiminuir = 42
        ' Speech counts the same ten boxes that its condition and findings test. Each checked box
        ' therefore both prints one row and lowers the threshold by one.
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

        ' With nothing checked the threshold is 52, so acabou(24) is set while count is 51 or
        ' less, even though the section prints nothing. With all ten checked it is 42: a title on
        ' row 41 puts the findings on rows 42 to 51, and count ends at 53.
        If count < paradiminuir Then
            acabou(24) = "sim"
            ' No pri term here. The nested pri(24) test alone prevents a reprint once speech has
            ' printed.
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True Then
                If pri(24) = "foi" Then
                Else
                    parouno = "24"
                    pri(24) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Fala:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If

        ' Breathing: 55 plus one per unchecked box among 17, at most 72.
        paradiminuir = 55
        ' Seventeen boxes are counted, CheckBox206 among them. That box prints two rows but lowers
        ' the threshold by only one, so with it checked the list can end one row lower than with
        ' any other box.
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

        ' With k boxes checked the start must be below 72 - k, so the last finding lands on row 71
        ' or above, or on row 72 with CheckBox206. Example, 4 checked including 206: threshold 68,
        ' title on row 67, findings on rows 68 to 72, and count ends at 74.
        If count < paradiminuir Then
            acabou(25) = "sim"
            ' The condition ends with CheckBox206, while the findings print it after CheckBox205.
            ' Since every term is joined by Or, the order inside the condition has no effect.
            ' There is no pri term, so the nested test prevents a reprint.
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then
                If pri(25) = "foi" Then
                Else
                    parouno = "25"
                    pri(25) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Respiração:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    ' This finding is split over two DrawString calls and two rows, because text
                    ' drawn at a point never wraps.
                    If CheckBox206.Checked = True Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        ' The second half is drawn on the row prepared after the first half, and
                        ' count advances again, so this single box moves count by two rows.
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If

        ' Stools: 42 plus one per unchecked box among 11, at most 53. The last finding lands on
        ' row 52 or above.
        paradiminuir = 42
        ' Stools count eleven boxes, the same eleven that the condition and the findings test, in
        ' the same order.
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

        ' With none checked the threshold is 53, and the section is reached while count is 52 or
        ' less. With all eleven checked it is 42: a title on row 41 puts the findings on rows 42
        ' to 52, and count ends at 54.
        If count < paradiminuir Then
            acabou(26) = "sim"
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True Then
                If pri(26) = "foi" Then
                Else
                    parouno = "26"
                    pri(26) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Fezes:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If

        ' Urine: 42 plus one per unchecked box among 10, at most 52. The last finding lands on row
        ' 51 or above.
        paradiminuir = 42
        ' Urine counts its ten boxes in the same order as the condition and the findings below.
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
        ' With none checked the threshold is 52. With 3 checked it is 49: a title on row 48 puts
        ' the findings on rows 49 to 51, and count ends at 53.
        If count < paradiminuir Then
            acabou(27) = "sim"
            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True Then
                If pri(27) = "foi" Then
                Else
                    parouno = "27"
                    pri(27) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Urina:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If

        ' Menstruation: 56 plus one per unchecked box among 15, at most 71. The last finding lands
        ' on row 70 or above.
        paradiminuir = 56
        ' Menstruation counts fifteen boxes, the same fifteen that the condition and the findings
        ' below use.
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
        ' Example with 5 checked: the threshold is 66, so count 65 is the last start allowed. The
        ' title goes on row 65, the findings on rows 66 to 70, and count ends at 72.
        If count < paradiminuir Then
            acabou(28) = "sim"
            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then
                If pri(28) = "foi" Then
                Else
                    parouno = "28"
                    pri(28) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Menstruação:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Leucorrhoea: 67 plus one per unchecked box among 5, at most 72.
        paradiminuir = 67
        ' Leucorrhoea counts five boxes, so its threshold runs from 67 with all of them checked up
        ' to 72 with none.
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
        ' Example with 2 checked: the threshold is 70, so a title on row 69 puts the findings on
        ' rows 70 and 71, and count ends at 73.
        If count < paradiminuir Then
            acabou(29) = "sim"
            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True Then
                If pri(29) = "foi" Then
                Else
                    parouno = "29"
                    pri(29) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Leucorréia:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If

        ' Hiccup, belching and vomiting: 63 plus one per unchecked box among 9, at most 72.
        paradiminuir = 63
        ' Nine boxes are counted here, in the same order as the condition and the findings below.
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
        ' With all nine checked the threshold is 63: a title on row 62 puts the findings on rows
        ' 63 to 71, and count ends at 73.
        If count < paradiminuir Then
            acabou(30) = "sim"
            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True Then
                If pri(30) = "foi" Then
                Else
                    parouno = "30"
                    pri(30) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Soluço, arroto e vômito:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Smell: 66 plus one per unchecked box among 6, at most 72.
        paradiminuir = 66
        ' Six boxes are counted, so the threshold runs from 66 with all of them checked to 72 with
        ' none.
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

        ' With all six checked the threshold is 66: a title on row 65 puts the findings on rows 66
        ' to 71, and count ends at 73.
        If count < paradiminuir Then
            acabou(31) = "sim"
            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True Then
                If pri(31) = "foi" Then
                Else
                    parouno = "31"
                    pri(31) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Olfação:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Vertigo: 42 plus one per unchecked box among 6, at most 48.
        paradiminuir = 42
        ' Six boxes are counted. CheckBox245 prints two rows but lowers the threshold by only one.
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
        ' Example with CheckBox245 and CheckBox204 checked: the threshold is 46, so a title on row
        ' 45 puts 245 on rows 46 and 47 and 204 on row 48, and count ends at 50. With k checked
        ' the last line is on row 47 or above, or on row 48 with CheckBox245.
        If count < paradiminuir Then
            acabou(32) = "sim"
            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True Then
                If pri(32) = "foi" Then
                Else
                    parouno = "32"
                    pri(32) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Vertigens:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' This finding takes two rows, with its text split at a comma, because
                    ' point-drawn text does not wrap.
                    If CheckBox245.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Pregnancy: the answer takes its row plus a blank.
        If count <= 66 Then
            ' Pregnancy at the limit, count 66 with both answers: "Está grávida?" goes on row 66,
            ' "Quanto tempo?" on row 68, and count ends at 70.
            acabou(33) = "sim"

            ' With pri(33) already "foi" this condition is false, so the pregnancy lines are never
            ' drawn a second time and take no rows.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) = "foi" Then
                Else
                    parouno = "33"
                    pri(33) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    linha = linha + 20
                    count = count + 1
                    ' The duration is only looked at when the pregnancy answer is filled. It goes
                    ' on its own row, indented to x = 300, followed by a blank.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        ' The duration line takes the row after the blank that follows the
                        ' pregnancy answer, then leaves one more blank row of its own.
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, printFontbolo, System.Drawing.Brushes.Black, 300, y, New StringFormat)
                        linha = linha + 20
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Other symptoms: fixed test count <= 64. Two rows are always taken first, even when the
        ' list is empty. Count is then raised to 9 if lower, so the block never starts above row
        ' 9.
        If count <= 64 Then

            ' pri(34) is tested before any rows are taken, so once the symptom list has printed
            ' this block takes nothing on later calls. While the list is empty pri(34) stays
            ' unset, and the block takes its two rows again on every call that reaches it.
            If pri(34) <> "foi" Then
                Dim rvr As New System.Drawing.SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)

                count = count + 1
                y = count * printFontbolo.GetHeight(e.Graphics)
                count = count + 1
                ' Count can be below 9 here only when little has printed above on this call.
                ' Example: a call where every earlier section was already printed leaves count at
                ' 1, which becomes 2, then 3, and is raised to 9.
                If count <= 9 Then
                    count = 9
                End If
                ' acabou(34) is set before the list is checked, so an empty symptom list still
                ' counts as reached and does not hold back the diagnosis block. This only happens
                ' while pri(34) is unset; after that the earlier "sim" stays.
                acabou(34) = "sim"
                ' Only a non-empty list sets parouno and pri(34) and takes the rows below.
                If sintomaspaciente.Items.Count <> 0 Then
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""
                    ' Item 0 exists here because of the Count test on the enclosing If.
                    If sintomaspaciente.Items.Item(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items.Item(0).SubItems(0).Text
                    End If
                    Dim Ing8 As Integer = 1
                    For nn As Integer = Ing8 To sintomaspaciente.Items.Count - 1
                        ' As with the pain list, later entries are appended even when empty, and
                        ' an empty first entry leaves the text starting with ", ".
                        unun = unun & ", " & sintomaspaciente.Items.Item(nn).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' The wrapped text is drawn one row down from the current row. Then 10 rows
                    ' are reserved before the length estimate adds Int(Len / 90) - 1 more, or 2
                    ' under 90 characters. Example: 300 characters take 1 + 10 + (3 - 1) = 13
                    ' rows.
                    count = count + 1
                    ' From count 30 at the top of this block, count moves to 32, then to 33 here.
                    ' The text is drawn on row 33, and count jumps to 43 before the length
                    ' estimate is added.
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 10
                    Dim pas As New System.Drawing.RectangleF(e.MarginBounds.Left, y + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim pass As New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, printFontbolo, sv007z, sf, 50, 15)
                    ' The text is drawn in pass, whose top is the row itself with no drop. The
                    ' wrapped text flows down into the 10 rows reserved just above.
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, printFontbolo, System.Drawing.Brushes.Black, pass, sf)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))

                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Between 90 and 179 characters Int gives 1, so this adds 0 rows, fewer
                        ' than the 2 added for anything under 90. A 150-character list therefore
                        ' ends at count 43 in the example above, while an 80-character one ends at
                        ' 45.
                        count = count + Int(Len(unir.Text) / 90) - 1
                    Else
                        count = count + 2
                    End If

                End If
                ' unir is cleared even when the list was empty, so later blocks never see a stale
                ' symptom join.
                unir.Text = ""
            End If
        End If
        ' Physiognomy: 25 plus one per unchecked box among the 26 counted here, at most 51. With 4
        ' checked the threshold is 47.
        paradiminuir = 25
        ' The 26 boxes counted here are the 26 in the condition below. Only which boxes are
        ' checked affects the threshold, not the order they are listed in.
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
        ' Example: if count is 5 here it passes easily, is raised to 9, and the title goes on row
        ' 9. Because the floor comes after the test, a low start is laid out as if it had begun on
        ' row 9.
        If count < paradiminuir Then
            ' Raises count to 9 when it is lower. This happens after the room test has already
            ' passed.
            If count <= 9 Then
                count = 9
            End If
            acabou(35) = "sim"
            ' No pri term appears here, so the nested pri(35) test prevents a reprint. The
            ' condition lists CheckBox80 last, while the findings print it between the region 10
            ' line and the two ear lines. An Or chain gives the same result in any order.
            If CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True Then
                If pri(35) = "foi" Then
                Else
                    ' tism is counted from the title row. Count is raised to at least tism when
                    ' the list ends, so the section always occupies 24 rows beside the face image,
                    ' however few findings print. Example: a title on row 20 with 5 findings
                    ' leaves count at 27, which is then raised to 44.
                    Dim tism As Integer = count + 24
                    ' y is taken before count moves, so the title, the top of the face image and
                    ' the start of the tism reservation all refer to this same row.
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    pri(35) = "foi"
                    ' The face image's top-left corner is on the title row, 300 units right of
                    ' leftMargin. The findings run down the left side next to it.
                    Using imgFace As Image = My.Resources.face
                        e.Graphics.DrawImage(imgFace, leftMargin + 300, y)
                    End Using
                    e.Graphics.DrawString("Fisiognomonia:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If CheckBox67.Checked = True Then
                        e.Graphics.DrawString("Região 1 com edema", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox66.Checked = True Then
                        e.Graphics.DrawString("Região 1 escura", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox65.Checked = True Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox70.Checked = True Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox253.Checked = True Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox254.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox255.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox256.Checked = True Then
                        e.Graphics.DrawString("Região 5 com rugas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox69.Checked = True Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox68.Checked = True Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox73.Checked = True Then
                        e.Graphics.DrawString("Região 6 pálida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox72.Checked = True Then
                        e.Graphics.DrawString("Região 6 com rachaduras", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox71.Checked = True Then
                        e.Graphics.DrawString("Região 6 ressecada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox76.Checked = True Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox75.Checked = True Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox74.Checked = True Then
                        e.Graphics.DrawString("Região 7 pálida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox79.Checked = True Then
                        e.Graphics.DrawString("Região 7 com rachaduras", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox78.Checked = True Then
                        e.Graphics.DrawString("Região 7 ressecada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox77.Checked = True Then
                        e.Graphics.DrawString("Região 8 vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox84.Checked = True Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox83.Checked = True Then
                        e.Graphics.DrawString("Região 9 vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox82.Checked = True Then
                        e.Graphics.DrawString("Região 9 pálida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox81.Checked = True Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    ' CheckBox80 prints here, after the region 10 line and before the two ear
                    ' lines, so a box added to this section has to be placed in the print order
                    ' and the condition separately.
                    If CheckBox80.Checked = True Then
                        e.Graphics.DrawString("Batimento das asas do nariz", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If CheckBox85.Checked = True Then
                        e.Graphics.DrawString("Orelhas pálidas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                    End If
                    If count < tism Then
                        count = tism
                    End If
                End If
            End If
            ' The tongue and eye-sign sections below sit inside the physiognomy room test, so they
            ' are tried only when count was under that section's threshold. When it was not,
            ' acabou(36) and acabou(37) stay unset. The diagnosis block further down needs acabou
            ' 7 through 41, so it cannot print either. The tongue threshold is 3 plus one per
            ' unchecked box among the 47 listed, so at most 50; with 6 checked it is 44.
            paradiminuir = 3
            ' The tongue threshold counts 47 boxes, the same set that the condition and the
            ' findings use, listed here in a different order.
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
            ' With k checked the title must start on row 49 - k or above, so the last finding
            ' lands on row 50 or above. The 22-row reservation can still carry count as far as 71
            ' - k.
            If count < paradiminuir Then
                ' acabou(36) is set only when the tongue's own test passes. Passing the
                ' physiognomy test above is needed to get here, but does not set it.
                acabou(36) = "sim"
                ' No pri term appears here. The nested pri(36) test alone stops the tongue section
                ' from printing twice.
                If CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True Then
                    If pri(36) = "foi" Then
                    Else
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        ' Count jumps two rows, so the row under the title stays empty and the
                        ' first finding goes on the title row plus 2.
                        count = count + 2
                        pri(36) = "foi"

                        ' Same reservation as the face section, but counted after the two rows
                        ' taken above. The tongue section ends no earlier than 22 rows below its
                        ' title row, beside the tongue image.
                        Dim tism As Integer = count + 20
                        ' The tongue image's top-left corner is on the title row, 240 units right
                        ' of leftMargin.
                        Using imgLingua As Image = My.Resources.lingua2
                            e.Graphics.DrawImage(imgLingua, leftMargin + 240, y)
                        End Using
                        e.Graphics.DrawString("Língua:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        If CheckBox4.Checked = True Then
                            e.Graphics.DrawString("Pálida e úmida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox3.Checked = True Then
                            e.Graphics.DrawString("Pálida e seca", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox21.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox23.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox20.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox24.Checked = True Then
                            e.Graphics.DrawString("Centro da língua arroxeado", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox32.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox35.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox22.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox25.Checked = True Then
                            e.Graphics.DrawString("Centro da língua vermelho", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox62.Checked = True Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox31.Checked = True Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox34.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox33.Checked = True Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox29.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox28.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox27.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox26.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox30.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox49.Checked = True Then
                            e.Graphics.DrawString("Saburra cinza", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox50.Checked = True Then
                            e.Graphics.DrawString("Saburra seca e amarela", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox51.Checked = True Then
                            e.Graphics.DrawString("Saburra espessa no centro", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox36.Checked = True Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox52.Checked = True Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox41.Checked = True Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox37.Checked = True Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox53.Checked = True Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox40.Checked = True Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox48.Checked = True Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox39.Checked = True Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox47.Checked = True Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox46.Checked = True Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox61.Checked = True Then
                            e.Graphics.DrawString("Fissuras horizontais", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox60.Checked = True Then
                            e.Graphics.DrawString("Fissuras irregulares", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox55.Checked = True Then
                            e.Graphics.DrawString("Língua enrolada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox58.Checked = True Then
                            e.Graphics.DrawString("Língua desviada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox44.Checked = True Then
                            e.Graphics.DrawString("Língua trêmula", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox38.Checked = True Then
                            e.Graphics.DrawString("Língua rígida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox42.Checked = True Then
                            e.Graphics.DrawString("Lateral aumentada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox59.Checked = True Then
                            e.Graphics.DrawString("na área do estômago", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox57.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e pálida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox56.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox43.Checked = True Then
                            e.Graphics.DrawString("Língua longa e vermelha", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox45.Checked = True Then
                            e.Graphics.DrawString("Língua com marcas de dentes", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox54.Checked = True Then
                            e.Graphics.DrawString("Língua ulcerada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox64.Checked = True Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox63.Checked = True Then
                            e.Graphics.DrawString("Coberta por feridas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If count < tism Then
                            count = tism
                        End If
                    End If
                End If
            End If
            ' Eye signs: 33 plus one per unchecked box among 18, at most 51. Findings begin 14
            ' rows below the title, so with k checked the start is below row 51 - k and the last
            ' line, at start + 14 + k, lands on row 64 or above.
            paradiminuir = 33
            ' The eye-sign threshold counts 18 boxes, the same 18 that the condition and the
            ' findings below test.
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


            ' Example with 5 checked: the threshold is 46, so count 45 is the last start allowed.
            ' The title is on row 45, "Sinais dos olhos" on row 59, the findings on rows 60 to 64,
            ' and count ends at 66.
            If count < paradiminuir Then
                ' Same floor at row 9 as the physiognomy section, applied after the room test.
                If count <= 9 Then
                    count = 9
                End If
                ' acabou(37) likewise depends only on this test and on the physiognomy test that
                ' encloses it.
                acabou(37) = "sim"
                ' No pri term here. The nested pri(37) test prevents a reprint.
                If CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True Then
                    If pri(37) = "foi" Then
                    Else
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        pri(37) = "foi"
                        Dim fisona As Integer = count + 11
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            e.Graphics.DrawImage(imgIris, leftMargin + 150, y)
                        End Using
                        ' The eye image is drawn on the title row and count jumps 14 rows at once.
                        ' The title sits beside the image, while "Sinais dos olhos" and the
                        ' findings start 14 rows lower. Unlike the face and tongue sections, the
                        ' list itself moves down rather than running beside the picture.
                        count = count + 14
                        e.Graphics.DrawString("Olho segundo a MTC:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        ' "Sinais dos olhos" is a second heading, in the 9-point bold font, drawn
                        ' on the row right after the 14-row jump. The first finding goes on the
                        ' row after it.
                        e.Graphics.DrawString("Sinais dos olhos:", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        count = count + 1
                        If CheckBox1.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox2.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox6.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox5.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox10.Checked = True Then
                            e.Graphics.DrawString("Esclera escura", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox9.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If

                        If CheckBox7.Checked = True Then
                            e.Graphics.DrawString("Globo ocular protaído", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox14.Checked = True Then
                            e.Graphics.DrawString("Globo ocular afundado", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox13.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox12.Checked = True Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox11.Checked = True Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox18.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox17.Checked = True Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox16.Checked = True Then
                            e.Graphics.DrawString("Pálpebras escuras", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox15.Checked = True Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox19.Checked = True Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                        If CheckBox252.Checked = True Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If

        ' The Xi threshold is rebuilt here from its base. This section sits outside the
        ' physiognomy If, so it is tried even when the face, tongue and eye sections were not.
        paradiminuir = 56
        ' Xi palpation: each radio pair is one point, with the first radio meaning superficial and
        ' the second deep. The threshold is 56 plus one per pair with neither radio chosen, at
        ' most 68. With p points chosen, the list starts below row 68 - p and its last line lands
        ' on row 67 or above.
        If RadioButton86.Checked = False And RadioButton87.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Both radios of a pair must be clear for the pair to raise the threshold. A pair with
        ' either radio chosen prints exactly one row below, so the threshold drops by one for each
        ' row the list will print.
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
        ' Example with 4 points chosen: the threshold is 64, so a title on row 63 puts the points
        ' on rows 64 to 67, and count ends at 69.
        If count < paradiminuir Then
            acabou(38) = "sim"
            ' Any one of the 24 radios enters. There is no pri term, so the nested pri(38) test
            ' prevents a reprint.
            If RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                If pri(38) = "foi" Then
                Else
                    ' pri(38) is set before drawing, and this section does not touch parouno, so
                    ' after the Xi list prints parouno still holds the last section that set it.
                    pri(38) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' The heading uses the 10-point underlined font. Each point then takes one
                    ' 9-point row below it.
                    e.Graphics.DrawString("Palpação pontos Xi:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' Exactly one row per answered pair. A pair with neither radio set prints
                    ' nothing.
                    If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                        ' If both radios of a pair were checked, only "superficial" would print,
                        ' because the first test decides.
                        If RadioButton86.Checked = True Then
                            e.Graphics.DrawString("P6 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("P6 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                        If RadioButton88.Checked = True Then
                            e.Graphics.DrawString("PC4 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                        If RadioButton90.Checked = True Then
                            e.Graphics.DrawString("C6 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("C6 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                        If RadioButton92.Checked = True Then
                            e.Graphics.DrawString("BP8 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                        If RadioButton94.Checked = True Then
                            e.Graphics.DrawString("F6 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F6 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                        If RadioButton96.Checked = True Then
                            e.Graphics.DrawString("R5 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("R5 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                        If RadioButton98.Checked = True Then
                            e.Graphics.DrawString("IG7 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                        If RadioButton100.Checked = True Then
                            e.Graphics.DrawString("TA7 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                        If RadioButton102.Checked = True Then
                            e.Graphics.DrawString("ID6 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                        If RadioButton104.Checked = True Then
                            e.Graphics.DrawString("E34 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("E34 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                        If RadioButton106.Checked = True Then
                            e.Graphics.DrawString("VB36 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                        If RadioButton108.Checked = True Then
                            e.Graphics.DrawString("B63 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B63 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If
        ' Shu palpation uses the same scheme and numbers as the Xi section. Its radio pairs are
        ' not numbered in sequence, so each pair tested here must match the pair printed below.
        paradiminuir = 56
        ' The pairs counted here (61/63, 62/64, 65/66, 68/69, 76/77, 74/75, 72/73, 70/71, 84/85,
        ' 82/83, 80/81 and 78/79) are the same twelve pairs printed below, in the same order.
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
        ' Example with all twelve points chosen: the threshold is 56, so a title on row 55 puts
        ' the points on rows 56 to 67, and count ends at 69.
        If count < paradiminuir Then
            acabou(39) = "sim"
            If RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                If pri(39) = "foi" Then
                Else
                    pri(39) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Palpação pontos Shu:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' In each pair the first radio listed gives "superficial". Here that is
                    ' RadioButton61 for B13, with RadioButton63 as its deep counterpart.
                    If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                        If RadioButton61.Checked = True Then
                            e.Graphics.DrawString("B13 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B13 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                        If RadioButton62.Checked = True Then
                            e.Graphics.DrawString("B14 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B14 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                        If RadioButton65.Checked = True Then
                            e.Graphics.DrawString("B15 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B15 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                        If RadioButton68.Checked = True Then
                            e.Graphics.DrawString("B20 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B20 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    ' B18 comes from pair 76/77 and prints after B20, following the counting order
                    ' above rather than the radio numbering.
                    If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                        If RadioButton76.Checked = True Then
                            e.Graphics.DrawString("B18 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B18 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                        If RadioButton74.Checked = True Then
                            e.Graphics.DrawString("B23 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B23 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                        If RadioButton72.Checked = True Then
                            e.Graphics.DrawString("B25 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B25 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                        If RadioButton70.Checked = True Then
                            e.Graphics.DrawString("B22 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B22 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                        If RadioButton84.Checked = True Then
                            e.Graphics.DrawString("B27 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B27 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                        If RadioButton82.Checked = True Then
                            e.Graphics.DrawString("B21 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B21 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                        If RadioButton80.Checked = True Then
                            e.Graphics.DrawString("B19 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B19 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                        If RadioButton78.Checked = True Then
                            e.Graphics.DrawString("B28 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("B28 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If
        ' Mo palpation uses the same scheme and numbers as the Xi section.
        paradiminuir = 56
        ' Mo's twelve pairs are 128 to 133 and then 152 to 169, each in consecutive pairs,
        ' matching the twelve printed below.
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
        ' Example with 7 points chosen: the threshold is 61, so a title on row 60 puts the points
        ' on rows 61 to 67, and count ends at 69.
        If count < paradiminuir Then
            acabou(40) = "sim"
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                If pri(40) = "foi" Then
                Else
                    pri(40) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' Each pair prints one row. As in the other palpation lists, the first radio
                    ' of the pair wins if both are checked.
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If


        ' Left pulse: 59 plus one per organ whose strength pair (full or thin) has neither radio
        ' set, at most 65. Beat-count radios are not counted. The heading comes one row below
        ' count, and the organ lines end on row 65 or above.
        paradiminuir = 59
        ' Only strength pairs lower the threshold. A strength radio with no beat radio prints no
        ' organ line yet still lowers it by one. A beat radio alone neither lowers it nor prints a
        ' line.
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
        ' Example with 3 strength pairs set and one beat count per organ: the threshold is 62, so
        ' count 61 is the last start allowed. Row 61 stays blank, the heading goes on row 62, the
        ' organ lines on rows 63 to 65, and count ends at 66.
        If count < paradiminuir Then
            ' acabou(41) is set whenever there is room, even when no pulse radio on the left side
            ' is chosen.
            acabou(41) = "sim"
            ' Any radio of the group, beat counts included, is enough to print the heading. The
            ' heading can therefore print with no organ line under it.
            If RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True Then
                If pri(41) = "foi" Then
                Else
                    ' pri(41) is set before the heading is drawn, and this section does not change
                    ' parouno.
                    pri(41) = "foi"
                    ' One blank row, then the heading row; the first organ line goes directly
                    ' below the heading.
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    linha = linha + 20
                    ' An organ line needs both its strength radio and one of its three beat-count
                    ' radios. Each matching combination prints its own row, with y computed before
                    ' drawing and count advanced after.
                    If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                        ' The heading left count on the row below it, so this first possible line
                        ' lands directly under the heading, with no gap.
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' Gallbladder pairs strength 8/9 with beat radios 14, 15 and 13, in that order
                    ' for more than five, four to five and fewer than four beats.
                    If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' Bladder pairs strength 10/11 with beat radios 7, 12 and 3.
                    If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' Heart pairs strength 23/24 with beat radios 29, 30 and 28.
                    If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If

                    ' Liver pairs strength 21/22 with beat radios 26, 27 and 25.
                    If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' Kidney pairs strength 19/20 with beat radios 17, 18 and 16.
                    If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                End If
            End If
        End If


        ' Right pulse: same scheme as the left pulse, 59 plus one per strength pair left blank, at
        ' most 65.
        paradiminuir = 59
        ' The right pulse counts its six strength pairs: 38/39, 36/37, 34/35, 53/54, 51/52 and
        ' 49/50. As on the left side, beat radios do not move the threshold.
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
        ' Example with all six strength pairs set and one beat count per organ: the threshold is
        ' 59, so a start of 58 leaves row 58 blank, puts the heading on row 59 and the lines on
        ' rows 60 to 65, and count ends at 66.
        If count < paradiminuir Then
            acabou(42) = "sim"
            If RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True Then
                If pri(42) = "foi" Then
                Else
                    pri(42) = "foi"
                    ' The blank row before the heading is taken only when this section prints.
                    ' When the left pulse printed just before, one empty row separates the two
                    ' lists.
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    linha = linha + 20
                    ' Large intestine pairs strength 38/39 with beat radios 44, 45 and 43.
                    If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' Stomach pairs strength 36/37 with beat radios 41, 42 and 40.
                    If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' The "Triplo aquecedor" lines pair strength 34/35 with beat radios 32, 33 and
                    ' 31.
                    If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' Lung pairs strength 53/54 with beat radios 59, 60 and 58.
                    If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' The "Baço pâncreas" lines pair strength 51/52 with beat radios 56, 57 and
                    ' 55.
                    If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    ' Pericardium pairs strength 49/50 with beat radios 47, 48 and 46.
                    If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                        count = count + 1
                    End If
                End If
            End If
        End If
        ' Shares pri(40) with the Mo palpation section above, so the Mo list prints at most once,
        ' from whichever of the two blocks reaches it first. This block uses the fixed test count
        ' <= 55 instead of a computed threshold.
        If count <= 55 Then
            ' Because this block also sets acabou(40), section 40 counts as reached from here
            ' whenever count is 55 or less, even on a call where the first Mo test failed for lack
            ' of room.
            acabou(40) = "sim"
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                If pri(40) = "foi" Then
                Else
                    ' At the limit, count 55 with all twelve points: title on row 55, points on
                    ' rows 56 to 67, and count ends at 69.
                    pri(40) = "foi"
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                            count = count + 1
                        End If
                    End If
                End If
            End If
        End If
        Dim li65reis As Integer
        Dim li65repara As Integer
        ' li65xong is the gate shared by the diagnosis, auricular, chiropractic and consent tests.
        ' It is computed once, by the loop below, and not changed afterwards, so sections marked
        ' reached later in this call do not alter it.
        Dim li65xong As String = "sim"
        ' Sections 7 through 41 must all have passed their room tests, on this call or an earlier
        ' one. Until then the diagnosis, auricular, chiropractic and consent blocks do not print;
        ' one pending section in that range keeps all of them off the page.
        For li65reis = 7 To 41
            ' The range stops at 41, so the right pulse (42) takes no part, and acabou(40) may
            ' come from either Mo block. One section left unset for lack of room is enough to turn
            ' the gate off for the rest of this call.
            If acabou(li65reis) <> "sim" Then
                li65xong = "nao"
                Exit For
            End If
        Next
        ' Each treatment point prints one row, so this threshold drops by one per point. With 5
        ' points the diagnosis block starts only if count < 44; with none, only if count < 49.
        paradiminuir = 49 - pontostratado.Items.Count

        ' Room alone is not enough: every earlier section must also have been reached. acabou(44)
        ' is set only when both hold.
        If count < paradiminuir And li65xong = "sim" Then
            acabou(44) = "sim"
            ' pri(44) is tested only after room and gate have both passed. Once set, it also opens
            ' the auricular and chiropractic tests below, which require it.
            If pri(44) = "foi" Then

            Else
                ' pri(44) is set before any field is examined, so the block counts as printed even
                ' when every diagnosis, goal and point field is empty and only two blank rows are
                ' taken.
                pri(44) = "foi"

                ' One blank row before the diagnosis heading.
                count = count + 1
                ' This blank row is taken whether or not a diagnosis field has text. With all
                ' three empty, no heading is drawn and the goals start one row lower.
                y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                ' The heading prints only when at least one of the three diagnosis fields has
                ' text. The block is marked printed either way.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    ' From a start count c, the heading is on row c + 1 and the first field on row
                    ' c + 2. With all three fields filled they land on rows c + 2, c + 5 and c +
                    ' 8, and count ends at c + 10.
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    If DIAG.Text <> "" Then
                        ' Drawn into a margin-wide rectangle, so the text wraps. Each diagnosis
                        ' field still advances a fixed 3 rows (the yin-yang field 2) whatever its
                        ' length.
                        Dim qu As New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, printFontbolo, sv007z, sf, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, printFontbolo, System.Drawing.Brushes.Black, qu, sf)
                        linha = linha + 20
                        ' The reservation is fixed at three rows per field. The length of DIAG has
                        ' no effect on where DIAG2 starts.
                        count = count + 3
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    End If
                    If DIAG2.Text <> "" Then
                        Dim qu As New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, printFontbolo, sv007z, sf, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, printFontbolo, System.Drawing.Brushes.Black, qu, sf)
                        linha = linha + 20
                        count = count + 3
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim qu As New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, printFontbolo, sv007z, sf, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, printFontbolo, System.Drawing.Brushes.Black, qu, sf)
                        linha = linha + 20
                        count = count + 2
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    End If
                End If
                ' One row separates the diagnosis fields from the goals.
                count = count + 1
                ' With all diagnosis fields filled, count is c + 11 here, so the goals heading
                ' goes on that row. The goals then sit on rows c + 12, c + 15 and c + 18.
                y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                ' The goals heading prints when any goal field has text. Each goal then reserves
                ' rows the same way as the diagnosis fields.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And li65xong = "sim" Then
                    e.Graphics.DrawString("Objetivo:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    If obje1.Text <> "" Then
                        Dim qu As New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, printFontbolo, sv007z, sf, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, printFontbolo, System.Drawing.Brushes.Black, qu, sf)
                        linha = linha + 20
                        count = count + 3
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then
                        Dim qu As New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, printFontbolo, sv007z, sf, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, printFontbolo, System.Drawing.Brushes.Black, qu, sf)
                        linha = linha + 20
                        count = count + 3
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim qu As New System.Drawing.RectangleF(e.MarginBounds.Left, y, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, printFontbolo, sv007z, sf, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, printFontbolo, System.Drawing.Brushes.Black, qu, sf)
                        linha = linha + 20
                        count = count + 2
                        y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    End If

                End If
                ' Count - 1 >= 0 is true as soon as one treatment point exists.
                If pontostratado.Items.Count - 1 >= 0 And li65xong = "sim" Then
                    ' One blank row, then the heading, with the first point on the next row. With
                    ' the heading on row 60 and three points, the points fill rows 61 to 63 and
                    ' count ends at 64.
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Conduta definida pelo profissional:", printFontbolininha, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    ' Rows whose first column is empty are skipped without taking a row. Every
                    ' other row prints as "column 0 - column 1 - column 2", so it must carry at
                    ' least three subitems or the index throws.
                    For li65repara = 0 To pontostratado.Items.Count - 1
                        If pontostratado.Items.Item(li65repara).SubItems(0).Text <> "" Then
                            e.Graphics.DrawString(pontostratado.Items.Item(li65repara).SubItems(0).Text & " - " & pontostratado.Items.Item(li65repara).SubItems(1).Text & " - " & pontostratado.Items.Item(li65repara).SubItems(2).Text, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                            count = count + 1
                            y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                        End If
                    Next
                End If
            End If
        End If
        Dim li65numa As Integer
        ' Auricular points follow only once the diagnosis block has printed, on this call or an
        ' earlier one, because pri(44) is tested here. They also need count < 65.
        If count < 65 And li65xong = "sim" And pri(44) = "foi" Then
            acabou(43) = "sim"
            If pri(43) = "foi" Then

            Else
                ' This y is replaced before anything is drawn. When points are found, their y is
                ' recomputed from count further down.
                y = count * printFontbolo.GetHeight(e.Graphics)
                pri(43) = "foi"
                Dim sQuery As String = ""

                ' The shared connection oDB is closed and reopened through AbrirBanco before the
                ' query. The loop below reads oDataTable after CarregarDataSet is given the query.
                oDB.Close()
                AbrirBanco()
                sQuery = ""
                ' Selects rows whose nome begins with TextBox1's text and whose busca equals tud's
                ' text, ordered by ponto. Each single quote in either value is doubled so it stays
                ' inside its SQL string literal.
                sQuery = " SELECT * FROM auricula " _
                    & " WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%' " _
                    & " AND busca = '" & Replace(tud.Text, "'", "''") & "'" _
                    & " ORDER BY ponto "
                CarregarDataSet(sQuery)
                ' unun is reset here so that a pain or symptom join from earlier in this call
                ' cannot leak into the point list.
                unun = ""
                li65numa = 1
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If li65numa = 1 Then
                            ' Points are joined in the query's ORDER BY ponto order, so rows A, B,
                            ' C give "A, B, C".
                            unun = oDataRow.Item("ponto")
                        End If
                        If li65numa <> 1 Then
                            unun = unun + ", " + oDataRow.Item("ponto")
                        End If
                        ' li65numa only tells the first row from the rest. It starts at 1 and
                        ' counts up on each row, never returning to 1, so every row after the
                        ' first is appended after ", ".
                        li65numa = li65numa + 1
                    End If
                Next
                ' unir carries the joined text only for the draw below. It is cleared after the
                ' block whether or not anything was drawn.
                unir.Text = unun
                ' With no matching rows unun stays empty and nothing is drawn, but pri(43) is
                ' already set, so the section counts as printed.
                If unun <> "" Then
                    ' From count 50: count moves to 51, y is row 51, count becomes 52 before
                    ' drawing, and the text starts 8 units below row 51.
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' The rectangle is margin-box wide and a full margin-box tall, so the point
                    ' list wraps at the right margin, and its drawn height is not fed back into
                    ' count.
                    Dim qu As New System.Drawing.RectangleF(e.MarginBounds.Left, y + 8, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, printFontbolo, sv007z, sf, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, printFontbolo, System.Drawing.Brushes.Black, qu, sf)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))

                    ' Same 90-characters-per-line estimate as the pain list, with 5 rows under 90
                    ' characters. Example: 200 characters advance Int(200 / 90) = 2 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        count = count + Int(Len(unir.Text) / 90)
                    Else
                        ' Under 90 characters 5 rows are added, while exactly 90 give Int(1) = 1.
                        ' From count 52, a 60-character list leaves count at 57 and a 90-character
                        ' one at 53.
                        count = count + 5
                    End If

                End If
                unir.Text = ""
            End If

        End If
        ' Chiropractic also waits for the diagnosis block through pri(44). unun is cleared both
        ' before and after, so no earlier join leaks into this line.
        If count <= 66 And li65xong = "sim" And pri(44) = "foi" Then
            unun = ""
            ' acabou(45) is set whenever this test passes, even after the section has printed. The
            ' consent check needs it for section 45.
            acabou(45) = "sim"
            If pri(45) = "foi" Then

            Else
                pri(45) = "foi"
                ' An empty list draws nothing and takes no rows, but pri(45) is already set, so
                ' the section is done either way.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first entry is used as it is, even with empty text. In that case the
                    ' line begins with ", " before the second entry.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    ' Entries after the first with empty text are skipped. The first entry is
                    ' taken as it is.
                    For Ing10 As Integer = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(Ing10).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items(Ing10).SubItems(0).Text
                        End If
                    Next
                    ' One blank row, then all vertebrae on a single unwrapped row joined with ",
                    ' ".
                    count = count + 1
                    ' From count 60: row 60 stays blank, the line goes on row 61, and count ends
                    ' at 62.
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' The vertebrae are drawn at a point, so however many there are they stay on
                    ' one line. The rows taken above assume that single line.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    linha = linha + 20

                End If
            End If
            ' Clearing unun after the block as well means nothing built here reaches a later use
            ' of the buffer.
            unun = ""
        End If
        ' The consent block uses 17 rows from where it starts. That is 2 blank rows, three lines
        ' of text, 4 rows down to the place-and-date line, 6 rows down to the signature line, then
        ' the caption. Starting at the limit, row 55, the caption lands on row 71.
        If count <= 55 And li65xong = "sim" Then
            ' acabou(46) records room, not printing. It is set before the 7 to 45 check, while
            ' pri(46) below records that the consent text was drawn.
            acabou(46) = "sim"
            Dim li65reis2 As Integer
            Dim li65xong2 As String = "sim"
            ' Consent needs every section from 7 through 45 reached. That adds the diagnosis (44),
            ' auricular (43) and chiropractic (45) blocks to the earlier check, so consent prints
            ' only once those have been reached too.
            For li65reis2 = 7 To 45
                If acabou(li65reis2) <> "sim" Then
                    li65xong2 = "nao"
                    Exit For
                End If
            Next
            ' With any of sections 7 to 45 unset, the consent text is held back even when there is
            ' room, and pula is not touched.
            If li65xong2 = "sim" Then
                ' pri(46) keeps the consent text from being drawn a second time on a later call.
                If pri(46) <> "foi" Then
                    ' pula is set to "nao" only when the consent block prints.
                    pula = "nao"
                    pri(46) = "foi"
                    count = count + 2
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    ' From a start of 55, the first consent line is on row 57 and the next two on
                    ' rows 58 and 59. The underscores are printed as typed, so the name and ID
                    ' number can be filled in by hand.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1

                    ' The runs of spaces are printed as typed. Text drawn at a point is neither
                    ' wrapped nor justified, so spacing is the only control over this line's
                    ' width.
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    count = count + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    ' count moves four rows at once. The last consent line is on row c + 4 and the
                    ' place-and-date line goes on c + 9, so rows c + 5 to c + 8 stay empty.
                    count = count + 4
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    ' The place-and-date line sits four rows below the last consent line. Its
                    ' blanks are left for handwriting.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", printFontbolo, System.Drawing.Brushes.Black, leftMargin, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    ' count jumps six rows, so the signature line sits six rows below the
                    ' place-and-date line, with five empty rows between them.
                    count = count + 6
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    ' MeasureString with the page width as its maximum returns the size the
                    ' underscores need. Only its width is used, to centre the line.
                    tamanhoString = e.Graphics.MeasureString("_______________________", printFontbolo, e.PageBounds.Width)
                    ' Centres on the full page width, not the margin box. A page 850 units wide
                    ' and a string 160 wide give x = (850 - 160) / 2 = 345.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("_______________________", printFontbolo, System.Drawing.Brushes.Black, x, y, New StringFormat)
                    ' The caption goes on the row directly under the signature line.
                    count = count + 1
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", printFontbolo, e.PageBounds.Width)
                    ' The caption is centred the same way, on the row just under the signature
                    ' line.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", printFontbolo, System.Drawing.Brushes.Black, x, y, New StringFormat)
                    y = topMargin + (count * printFontbolo.GetHeight(e.Graphics))
                    ' count ends one row past the caption. The footer that follows uses
                    ' bottomMargin, not count, so nothing else reads this value.
                    count = count + 1
                End If
            End If
        End If


        ' PaginaAtual is left at 3 when the handler returns. e.HasMorePages is never set, so it
        ' keeps its default of False and the print job ends after this page. Anything still
        ' pending is not printed by this handler.
        PaginaAtual = 2
        ' The footer rule sits 10 units above MarginBounds.Bottom. The footer text starts at that
        ' bottom edge, so it prints in the bottom margin, outside the area the sections use.
        e.Graphics.DrawLine(lapis, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)
        ' FormatDateTime returns the short date as text. Storing it in a Date discards the time of
        ' day. When & turns it back into text, VB leaves out a midnight time, so only the date
        ' prints, in the current culture's format.
        Dim hojetmp As Date = FormatDateTime(Date.Now, DateFormat.ShortDate)
        ' rodinha is not declared in this method. Its text leads the footer line, which is drawn
        ' at MarginBounds.Bottom in the 8-point regular font, under the rule.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & hojetmp, printFontbolofio, System.Drawing.Brushes.Black, leftMargin, bottomMargin, New StringFormat)
        ' The page number is the fixed text "2", drawn 50 units left of the margin box's right
        ' edge.
        e.Graphics.DrawString("Página : 2", printFontbolofio, System.Drawing.Brushes.Black, rightMargin - 50, bottomMargin, New StringFormat)
        PaginaAtual = PaginaAtual + 1

        ' The fonts, the pen and the StringFormat objects are released here, after the footer has
        ' been drawn. Any draw placed below these calls would use disposed objects.
        printFontbolo.Dispose()
        printFontbolininha.Dispose()
        printFontbolininhasublinhadaGRANDE.Dispose()
        printFontbolininhasublinhada.Dispose()
        printFont.Dispose()
        printFontbolofio.Dispose()
        printFontbolofioGRANDE.Dispose()
        lapis.Dispose()
        formatoString.Dispose()
        sf.Dispose()
        stf.Dispose()

    End Sub

End Class
End Namespace
