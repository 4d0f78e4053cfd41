Imports System.Data.OleDb
Imports System.Drawing.Printing

Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Print handler for page five of the intake form. It has no Handles clause, so it runs only
    ''' where AddHandler attaches it to a PrintDocument's PrintPage event. The sections are numbered
    ''' 7 to 46 and drawn in a fixed order. Each one is tried only if the row counter min still
    ''' leaves room for it. The flags in pri and acabou record what has been printed or reached, so
    ''' a section that does not fit stays unmarked for a later call.
    ''' </summary>
    Private Sub pdd5_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        ' The opening block creates this format, a second StringFormat, the pen and seven fonts,
        ' and the cleanup at the end of the method disposes every one of them. The point-based
        ' DrawString calls below each pass their own inline New StringFormat(), which is a default
        ' format. They therefore do not pick up the Word trimming set on this object, and text
        ' drawn at a point neither wraps nor trims. Only the rectangle-based calls for the pain
        ' list, symptoms, diagnosis, objectives and auricular points use this object.
        Dim stringFormat As New StringFormat
        ' Used only by the DrawString calls that pass a RectangleF. There, text wraps within the
        ' margin width, and a line that does not fit ends at a word boundary.
        stringFormat.Trimming = StringTrimming.Word
        Dim s As String = RichTextBox1.Text
        Dim linhas As Single = 0
        Dim celHeight As Single = 0
        Dim min As Integer = 0
        Dim xx As Integer, yyyy As Integer
        Dim y As String
        ' leftM is the x coordinate of the left text column in every section. Most second columns
        ' and picture offsets are measured from it (leftM + 150, + 240, + 300, + 360). Horizontal
        ' placement therefore follows the printer margins, while vertical placement counts rows
        ' from y = 0 through min. If a different PrintDocument margin is set, the text column
        ' moves sideways, but every section keeps its row number.
        Dim leftM As Single = e.MarginBounds.Left
        ' topM is added in nearly every row formula. Two formulas, the first row of the symptom
        ' block and the first row of the auricular block, leave it out. They give the same y only
        ' while topM stays 0. Changing this value would therefore shift most rows but not those
        ' two.
        Dim topM As Single = 0
        ' rightM and bottomM are read only by the footer at the end of the method. The rule across
        ' the page is drawn 10 units above bottomM, the footer text starts on bottomM itself, and
        ' the fixed page number starts 50 units to the left of rightM.
        Dim rightM As Single = e.MarginBounds.Right
        Dim bottomM As Single = e.MarginBounds.Bottom
        y = e.MarginBounds.Location.X.ToString
        Dim leftX As Single = e.MarginBounds.X
        Dim format As StringFormat = New StringFormat()
        format.Alignment = StringAlignment.Center
        ' The pen's only use is the footer rule drawn from leftM to rightM. Its width of 1 is in
        ' the page unit of the printer Graphics. It is disposed with the fonts at the end of the
        ' method.
        Dim cellPen As Pen = New Pen(Color.Black, 1)
        Dim blank As Single = 0.0
        ' This 9-point bold Arial is the body font, and its GetHeight on the printer Graphics is
        ' the row pitch for the whole page. A row number min maps to y = min × that height, so
        ' changing the size or family here moves every section up or down without changing any row
        ' threshold. Headings drawn in the larger cellFont8 still advance min by a single cellFont
        ' row.
        Dim cellFont As Font = New Font("Arial", 9, FontStyle.Bold)
        ' This 10-point bold underlined font is used for the larger headings: face, tongue, iris,
        ' the three palpation blocks, both pulse blocks, diagnosis, objective and conduct. Its
        ' line is taller than the row pitch, which is still taken from cellFont. A heading in this
        ' font therefore occupies one row in min's count even though its glyphs are slightly
        ' taller than that row.
        Dim cellFont8 As Font = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim titleFont As Font = New Font("Arial", 15, FontStyle.Bold)
        Dim titleFontSub As Font = New Font("Arial", 15, FontStyle.Underline)
        Dim cellFont9 As Font = New Font("Arial", 12, FontStyle.Bold)
        ' This 8-point regular Arial is used only for the footer line and the page number. Both
        ' are drawn with their top at bottomM, so they print inside the bottom margin rather than
        ' in the text area.
        Dim footerFont As Font = New Font("Arial", 8)
        Dim cellFont2 As Font = New Font("Arial", 9)
        linha = 700
        Dim RectF2 As New System.Drawing.RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        Dim rectFT As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim height As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim width As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim rectF1 As New System.Drawing.RectangleF(xx, yyyy, width, height)
        Dim StrFm3 As StringFormat = New StringFormat(StringFormatFlags.LineLimit)
        linhas = e.MarginBounds.Height / cellFont2.GetHeight(e.Graphics) - 9
        linha = linha + 2
        ' min is the row counter for the whole page. Every y position below is topM + min × the
        ' cellFont line height, and topM is 0, so rows count from the top edge of the page, not
        ' from MarginBounds.Top. If a line is 14 units high, min = 50 puts text at y = 700. Every
        ' section threshold below is a row number on this scale.
        min = 1
        celHeight = min * cellFont2.GetHeight(e.Graphics)
        'Dor
        If min <= 60 Then
            ' acabou(7) is set as soon as the guard passes, even when the pain section has nothing
            ' to print, so an empty section still counts as reached. pri(7) = "foi" marks the
            ' section as printed, and parouno holds the number of the last section drawn. pri,
            ' acabou, parouno, unun and unir are not declared here, so their values carry over
            ' between calls. A section marked "foi" stays skipped until something outside this
            ' method resets it.
            acabou(7) = "sim"
            ' VB's Or evaluates both operands, so RichTextBox4.Text is read even when the list
            ' already has items. If the list is empty and the description is blank, the whole
            ' block is skipped and pri(7) keeps whatever it held. acabou(7) has already been set,
            ' so the section still counts as reached for the later completeness checks.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' Once pri(7) is "foi" from an earlier call, the pain block is skipped. The unir
                ' reset after this If still runs, and min stays at its starting value of 1. The
                ' next section therefore begins at the top of the page on that call. This is how a
                ' later call starts over with a clean row counter while skipping sections already
                ' drawn.
                If pri(7) <> "foi" Then
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir (a control's Text) and unun serve as the scratch buffer for joined
                    ' lists. Both are cleared first so that text from the symptom or auricular
                    ' lists of an earlier call cannot prefix this one. The same pair is reused by
                    ' those later sections, which is why each of them clears the pair again before
                    ' building.
                    unir.Text = ""
                    unun = ""
                    ' The section is also entered when only RichTextBox4 has text, so dorpaciente
                    ' may be empty. The Count check keeps Items(0) from being read on an empty
                    ' list.
                    If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        ' The first item seeds the list without a leading separator. If its text
                        ' is empty, unun stays empty and the next item is still appended with ",
                        ' ". Items "", "B", "C" therefore give ", B, C", with the printed list
                        ' starting at a comma.
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' Items are joined with ", " in list order, so "A", "B", "C" gives "A, B, C".
                    ' Later items are appended even when their text is empty.
                    For q = 1 To dorpaciente.Items.Count - 1
                        ' With one item, the range runs from 1 to 0 and the body does not execute,
                        ' so a single pain prints without a separator. With an empty list it also
                        ' runs zero times, and unun stays as set above. The separator is placed
                        ' before each later item, never after the last.
                        unun = unun & ", " & dorpaciente.Items(q).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' The label row is taken before min advances. On the first call min is 1, so
                    ' the pain text box starts one cellFont line below y = 0, plus the 6-unit drop
                    ' applied to RectF3. min then becomes 2, and the length estimate below adds
                    ' the rows the wrapped text is expected to need.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The rectangle spans the full margin width and height from this row down, so
                    ' DrawString wraps long text word by word instead of running past the right
                    ' margin. The wrapped height is not fed back into min; the length estimate
                    ' below takes its place.
                    Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, cellFont, rectFT, stringFormat, 50, 15)
                    ' The text wraps within RectF3's width, which is the margin width. Drawing
                    ' stops at the rectangle's bottom edge, a full margin height below the
                    ' starting row. The row counter does not learn how many lines were actually
                    ' drawn. Only the length estimate that follows moves min past the text.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    ' Rows are estimated from the text length at 90 characters per row, not
                    ' measured, plus one row for the "Dores do cliente: " label and the 6-unit
                    ' drop. 250 characters gives Int(2.78) + 1 = 3 more rows, while anything under
                    ' 90 characters reserves a fixed 6.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        min = min + Int(Len(unir.Text) / 90) + 1
                    Else
                        min = min + 6
                    End If
                    'Situação da dor
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' The description row is the next min after the list estimate. RectF4 then
                        ' places the text 20 units below that row, a larger drop than the 6 units
                        ' used for the list. With the list under 90 characters, min was raised by
                        ' 6, so the question starts about seven rows below the list heading.
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        Dim RectF4 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, cellFont, rectFT, stringFormat, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, cellFont, Brushes.Black, RectF4, stringFormat)
                        ' Same 90-characters-per-row estimate for the pain description. Text under
                        ' 90 characters reserves 4 rows.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the pain list, no extra row is added for the question text
                            ' here. For example, 200 characters gives Int(2.22) = 2 rows, and 90
                            ' to 179 characters gives 1 row. Anything shorter than 90 characters
                            ' takes the fixed 4 rows. The row after the question line itself was
                            ' already claimed by the step above RectF4.
                            min = min + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            min = min + 4
                        End If
                    End If
                End If
            End If
            ' unir is cleared here as well, whether or not the pain section printed.
            unir.Text = ""
        End If
        'Cabeça
        If min < 68 Then
            ' Fixed threshold: a heading plus at most four findings, starting no lower than row
            ' 67, ends by row 71.
            acabou(8) = "sim"
            ' And binds tighter than Or, so the pri(8) test here applies only to CheckBox114. The
            ' inner pri(8) test is what keeps the section from printing twice. Several later
            ' sections repeat this form.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then
                If pri(8) <> "foi" Then
                    ' Layout shared by the checklist sections: the heading goes on row m and k
                    ' findings on rows m+1 to m+k. min ends at m+k+2, which leaves one blank row
                    ' before the next section.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The heading uses the same font as its findings, so only its colon and its
                    ' place at the top set it apart. Worked rows: with min = 20 and two boxes
                    ' checked, the heading lands on row 20, the findings on rows 21 and 22, and
                    ' min ends at 24. Row 23 is left blank before the next section.
                    e.Graphics.DrawString("Cabeça:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' Each finding is drawn at the row already stored in celHeight. celHeight is
                    ' then set from the current min, and min advances. celHeight therefore holds
                    ' the row for the next finding before that finding is drawn, and an unchecked
                    ' box uses no row at all.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    ' parouno and pri(8) are written after all the drawing. Here they change only
                    ' on the call that actually prints the heading. Some other sections write them
                    ' before drawing, which gives the same result by the end of the call.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If
        'Cabelos
        If min <= 65 Then
            ' Seven possible findings starting at row 65 or earlier end by row 72.
            acabou(9) = "sim"
            ' No pri(9) term appears in this condition, so it passes whenever any of the seven
            ' hair boxes is checked. The inner pri(9) test alone decides whether the hair section
            ' prints. Without that inner test, the heading and findings would be drawn again on
            ' every later call.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True _
            Or CheckBox139.Checked = True Then
                If pri(9) <> "foi" Then
                    ' Heading on the current row. Worked example: entering at the largest allowed
                    ' start, row 65, with all seven boxes checked leaves min at 74 after the
                    ' findings. That is above every later threshold and row limit in this method,
                    ' so no further section prints on that call.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Cabelos:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    ' Only the printing call sets parouno to "9". A call that finds the hair
                    ' section already printed leaves parouno at the number of the last section
                    ' that call actually drew, or at its earlier value if nothing was drawn.
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If
        'Olhos
        If min <= 63 Then
            ' Nine possible findings starting at row 63 or earlier end by row 72.
            acabou(10) = "sim"
            ' When the eye section was printed on an earlier call, this condition can still be
            ' true through any of the first eight boxes, because the trailing pri(10) term binds
            ' only to CheckBox155. The inner pri(10) test below is what keeps the section from
            ' being drawn twice.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or
                CheckBox143.Checked = True Or CheckBox142.Checked = True Or _
                CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or
                CheckBox155.Checked = True And pri(10) <> "foi" Then
                ' parouno is set here, before the inner pri(10) test. It is therefore updated to
                ' "10" on any call where one of the first eight eye boxes is checked and the
                ' threshold passes, even when the eye section was printed on an earlier call and
                ' nothing is drawn now.
                parouno = "10"
                If pri(10) <> "foi" Then
                    pri(10) = "foi"
                    linha = linha + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The eye checklist uses the same row layout as the head and hair lists:
                    ' heading on row m and findings on rows m+1 onward. With min = 63, the highest
                    ' allowed start, and all nine boxes checked, the findings fill rows 64 to 72
                    ' and min ends at 74.
                    e.Graphics.DrawString("Olhos:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Orelhas
        If min <= 66 Then
            ' In this section the pri(11) test comes first, so acabou(11) is written only on a
            ' call while the ears are still unprinted. Once printed, acabou(11) keeps the "sim"
            ' from that call, because nothing in this method resets it. The completeness checks
            ' further down still see the section as reached.
            If pri(11) <> "foi" Then
                acabou(11) = "sim"
                ' The trailing pri(11) term repeats the enclosing test, so any one of the three
                ' boxes is enough here. With none checked, acabou(11) is still "sim", and the
                ' section counts as reached with nothing printed. pri(11) stays unset in that
                ' case, so a later call will look at the ears again.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = _
                    True And pri(11) <> "foi" Then
                    parouno = "11"
                    pri(11) = "foi"
                    ' Heading row for the ears. Three findings starting at row 66, the largest
                    ' allowed start, land on rows 67 to 69 and leave min at 71. The fixed limit
                    ' therefore keeps the whole section at or above row 69.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Orelhas:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Nariz
        If min <= 66 Then
            ' Five possible findings starting at row 66 or earlier end by row 71.
            acabou(12) = "sim"
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = _
            True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Nariz:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The findings are drawn in the order 177, 248, 176, 250, 175, which differs
                    ' from the order of the terms in the condition above. The condition only asks
                    ' whether any box is checked, so the printed order is set entirely by the
                    ' order of these blocks.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Trismo
        If min <= 66 Then
            ' A one-row answer, followed by one blank row.
            acabou(13) = "sim"
            ' The answer is printed only when trism holds text. An empty field still marks the
            ' section as reached through acabou(13), so it does not hold back the diagnosis or the
            ' consent text, and pri(13) stays unset.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The label and answer are drawn on one line at a point, so a long answer is
                    ' not wrapped. The step below leaves one blank row. From row 66, the largest
                    ' allowed start, the answer sits on row 66 and min ends at 68.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    linha = linha + 20
                    min = min + 1
                End If
            End If
        End If
        'Lábios
        If min <= 65 Then
            ' Seven possible findings starting at row 65 or earlier end by row 72.
            acabou(14) = "sim"
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or _
            CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then
                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Lábios:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' Worked rows: starting at row 40 with CheckBox184 and CheckBox178 checked,
                    ' the heading is on row 40, "Lábios pálidos" on 41 and the lip-tic finding on
                    ' 42. min ends at 44. The five unchecked boxes between them use no rows.
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Dentes e gengiva
        If min <= 62 Then
            ' Ten possible findings starting at row 62 or earlier end by row 72.
            acabou(15) = "sim"
            ' Here the checkbox group is parenthesized and joined to the pri(15) test with
            ' AndAlso. The pri test therefore covers every box, no inner check follows, and
            ' parouno and pri(15) are written before anything is drawn. AndAlso also skips the pri
            ' read when no box is checked.
            If (CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True _
                Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or _
               CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True) AndAlso pri(15) <> "foi" Then
                parouno = "15"
                pri(15) = "foi"
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                e.Graphics.DrawString("Dentes e gengivas:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                ' This list has at most ten findings. From the largest allowed start, row 62, all
                ' ten fill rows 63 to 72, and min ends at 74. That is past every later threshold
                ' in this method, so the rest of the page waits for another call.
                If CheckBox191.Checked = True Then
                    e.Graphics.DrawString("Dentes secos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox190.Checked = True Then
                    e.Graphics.DrawString("Dente seco como osso morto ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox189.Checked = True Then
                    e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox188.Checked = True Then
                    e.Graphics.DrawString("Mastigar durante o sono ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox246.Checked = True Then
                    e.Graphics.DrawString("Gengivite", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox187.Checked = True Then
                    e.Graphics.DrawString("Gengiva pálida ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox186.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox185.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox112.Checked = True Then
                    e.Graphics.DrawString("Dor das gengivas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox247.Checked = True Then
                    e.Graphics.DrawString("Gengiva com hemorragia", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
            End If
        End If
        'Garganta
        If min <= 66 Then
            ' A one-row answer, followed by one blank row.
            acabou(16) = "sim"
            ' The combo box's Text is printed whatever it holds, whether typed or picked from the
            ' list, after "Garganta" with a single space and no colon. The same one-row layout as
            ' the trismus answer follows, with one blank row after it.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    linha = linha + 20
                    min = min + 1
                End If
            End If
        End If
        'Transpiração
        paradiminuir = 56
        ' paradiminuir is a threshold that drops by one for every checked box. It starts at 56 and
        ' gains one for each unchecked box, so with the 14 boxes below it equals 70 minus the
        ' number checked. With 4 boxes checked the section needs min < 66, then draws a heading
        ' and 4 rows. Its last row therefore never falls below row 69, however many boxes are
        ' checked. The same pattern, each with its own base and box list, repeats for the
        ' checklist sections below.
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
        ' Worked check: with three of the 14 boxes checked the threshold is 67, so the section
        ' runs only when min is 66 or less. The heading on 66 and findings on 67 to 69 keep the
        ' last row at 69. With none checked the threshold is 70, but nothing prints, and
        ' acabou(17) is still set.
        If min < paradiminuir Then
            acabou(17) = "sim"
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True _
                Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True _
                Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Transpiração:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The 14 findings print in the same order the threshold counted them, one row
                    ' each. Long labels such as the palm-sweat finding are drawn at a point with a
                    ' default format, so they run on a single line without wrapping.
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Sono
        If min <= 68 Then
            acabou(18) = "sim"
            ' The sleep block has no checkbox threshold. It is tried whenever min is 68 or less
            ' and prints up to three answers. acabou(18) is set before the fields are looked at,
            ' so empty fields still let the section count as reached.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                ' All the non-empty answers are printed on the same call, or none are. A later
                ' call sees pri(18) = "foi" and skips the block, even if a field was left empty
                ' before and has text now.
                If pri(18) <> "foi" Then
                    ' Worked rows from min = 68: the bedtime answer goes on 68 with row 69 blank,
                    ' and "Dorme rapidamente?" goes on 70. Row 71 is blank and "Como é teu sono?"
                    ' goes on 72, leaving min at 73. Each answer is drawn at a point, so it stays
                    ' on one line.
                    If TextBox6.Text <> "" Then
                        parouno = "18"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                    ' This answer advances min only once, before drawing, so it leaves no blank
                    ' row of its own. The blank row that follows it comes from the comodorm block,
                    ' which steps min again before computing its row.
                    If dormerapid.Text <> "" Then
                        parouno = "18"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                    End If
                    If comodorm.Text <> "" Then
                        parouno = "18"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        pri(18) = "foi"
                        ' celHeight is recomputed after the step above, so this answer sits one
                        ' row below the row the block first took. That extra row is the blank line
                        ' between the two answers.
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Sonho
        If min <= 65 Then
            acabou(19) = "sim"
            ' The dream block starts only at min 65 or less. With both answers it uses two rows
            ' after a blank one: from row 65 the answers land on 66 and 67, and min ends at 68.
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then
                If pri(19) <> "foi" Then
                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' min advances before the row is computed, which leaves a blank row above
                        ' "Sonha?". It advances again after drawing, so the dream description
                        ' below follows on the very next row with no gap.
                        min = min + 1
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Sonha? " & sonh.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                    ' When sonh is empty, this answer is drawn on the current row with no blank
                    ' row above it. It then claims that row by advancing min once.
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Apetite e Digestão
        If min <= 67 Then
            acabou(20) = "sim"
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then
                If pri(20) <> "foi" Then
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' min advances before the row is computed, which leaves a blank row above
                        ' this answer. The next answer, ComboBox16, lands two rows further down.
                        min = min + 1
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Drawn on the same row as the appetite answer, or on a row of its own
                        ' when that answer is empty, in a second column at x = 360 page units. This
                        ' position is absolute, not offset from leftM.
                        If ComboBox14.Text = "" Then
                            ' When the appetite answer is empty, this answer takes the current row
                            ' and claims it by advancing min. The digestion note then follows on
                            ' the next row, with no blank row between them.
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                        ' With the default PrintDocument margin of 100, this second column starts
                        ' 260 units to the right of leftM. A wider left margin moves the first
                        ' column but not this one.
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, cellFont, Brushes.Black, 360, celHeight, New StringFormat())
                        linha = linha + 20
                    End If
                    ' Worked rows from min = 67 with all three answers: the appetite and "Come
                    ' muito?" answers share row 68 and row 69 is blank. The digestion note lands
                    ' on row 70, leaving min at 71.
                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Sede
        If min <= 66 Then
            acabou(21) = "sim"
            ' The thirst block uses the same three-answer layout as appetite, starting at min 66
            ' or less. With all three answers from row 66, it uses rows 67 and 69 and leaves min
            ' at 70.
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then
                If pri(21) <> "foi" Then
                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        min = min + 1
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' Shares the row of the thirst answer, at the absolute x = 360.
                        If ComboBox17.Text = "" Then
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, cellFont, Brushes.Black, 360, celHeight, New StringFormat())
                        linha = linha + 20
                    End If
                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' The note is drawn at the current row and then claims it. When both
                        ' earlier answers are empty, it is the only line and sits at the starting
                        ' row with no blank row above it.
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Ouvidos
        If min <= 66 Then
            acabou(22) = "sim"
            ' In the hearing block, ComboBox22 and senteouvidu share one row, and quesenteouvidos
            ' goes two rows lower, as in the thirst layout. The limit of min 66 or less keeps the
            ' last line at or above row 69.
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then
                If pri(22) <> "foi" Then
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        min = min + 1
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' Shares the row of the hearing answer, but at leftM + 360 rather than at
                        ' an absolute x.
                        If ComboBox22.Text = "" Then
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, cellFont, Brushes.Black, leftM + 360, celHeight, New StringFormat())
                        linha = linha + 20
                    End If
                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Olhos
        If min <= 66 Then
            acabou(23) = "sim"
            ' This eyesight block is separate from the eye checklist in section 10. It records its
            ' own acabou(23) and pri(23) flags and uses the same three-answer row pattern as
            ' thirst and hearing. The second column here is at the absolute x = 360.
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then
                If pri(23) <> "foi" Then
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        min = min + 1
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Shares the row of the eyesight answer, at the absolute x = 360.
                        If ComboBox25.Text = "" Then
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, cellFont, Brushes.Black, 360, celHeight, New StringFormat())
                        linha = linha + 20
                    End If
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Fala
        paradiminuir = 42
        ' Base 42 plus 10 boxes gives 52 minus the number checked, so the last row stays at or
        ' above row 51.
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
        ' Worked check: with two speech boxes checked the threshold is 50, so the heading can
        ' start no lower than row 49. The two findings then end at row 51, and min ends at 53.
        If min < paradiminuir Then
            acabou(24) = "sim"
            ' No pri(24) term appears here, so any checked box reaches the inner test, which alone
            ' prevents reprinting. When no box is checked, acabou(24) has still been set above.
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = _
            True Or CheckBox89.Checked = True Or CheckBox91.Checked = True _
            Or CheckBox99.Checked = True Or CheckBox100.Checked = True _
            Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or _
            CheckBox101.Checked = True Then
                If pri(24) <> "foi" Then
                    parouno = "24"
                    pri(24) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Fala:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Respiração
        paradiminuir = 55
        ' Base 55 plus 17 boxes gives 72 minus the number checked. CheckBox206 prints two rows, so
        ' with it checked the last row can reach row 72.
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
        ' Breathing worked check: with CheckBox206 and one other box checked, the threshold is 70,
        ' so the heading starts no lower than row 69. The other finding and the two lines of
        ' CheckBox206 then fill rows 70 to 72.
        If min < paradiminuir Then
            acabou(25) = "sim"
            ' The terms are listed in a different order from the drawing blocks below, and
            ' CheckBox206 comes last here. Or only asks whether any box is checked, so the order
            ' of terms has no effect on the result.
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or _
            CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or _
        CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then
                If pri(25) <> "foi" Then
                    parouno = "25"
                    pri(25) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Respiração:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox206.Checked = True Then
                        ' This finding is split over two DrawString calls because point draws do
                        ' not wrap.
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        ' The second half of the CheckBox206 text goes on the next row, and both
                        ' rows advance min. This finding costs two rows, while the threshold above
                        ' counted it as one.
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Fezes
        paradiminuir = 42
        ' Base 42 plus 11 boxes gives 53 minus the number checked. The last row stays at or above
        ' row 52.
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
        ' Stool worked check: with all 11 boxes checked the threshold is 42, so the heading needs
        ' min 41 or less. The findings then fill rows 42 to 52.
        If min < paradiminuir Then
            acabou(26) = "sim"
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True _
                Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True Then
                If pri(26) <> "foi" Then
                    parouno = "26"
                    pri(26) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Fezes:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Urina
        paradiminuir = 42
        ' Base 42 plus 10 boxes gives 52 minus the number checked. The last row stays at or above
        ' row 51.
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
        ' In the urine section the pri(27) test sits inside the parenthesized AndAlso condition,
        ' so no inner check follows and the flags are set before drawing. With a single box
        ' checked the threshold is 51, so that one finding can land as low as row 51.
        If min < paradiminuir Then
            acabou(27) = "sim"
            If (CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or _
            CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True _
                Or CheckBox215.Checked = True) AndAlso pri(27) <> "foi" Then
                parouno = "27"
                pri(27) = "foi"
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                e.Graphics.DrawString("Urina:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                If CheckBox129.Checked = True Then
                    e.Graphics.DrawString("Escura", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox128.Checked = True Then
                    e.Graphics.DrawString("Clara e abundante", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox127.Checked = True Then
                    e.Graphics.DrawString("Muita urina", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox126.Checked = True Then
                    e.Graphics.DrawString("Pouca urina", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox113.Checked = True Then
                    e.Graphics.DrawString("Urina escassa e amarela ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox125.Checked = True Then
                    e.Graphics.DrawString("Incontinência/solta ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox124.Checked = True Then
                    e.Graphics.DrawString("Com  sangue /retenção ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox123.Checked = True Then
                    e.Graphics.DrawString("Enurese noturna ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox122.Checked = True Then
                    e.Graphics.DrawString("Noctúria", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox215.Checked = True Then
                    e.Graphics.DrawString("Hematúria", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
            End If
        End If
        'Menstruação
        paradiminuir = 56
        ' Base 56 plus 15 boxes gives 71 minus the number checked. The last row stays at or above
        ' row 70.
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
        ' Menstruation worked check: with five boxes checked the threshold is 66, so the heading
        ' starts at row 65 or earlier and the five findings end by row 70.
        If min < paradiminuir Then
            acabou(28) = "sim"
            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = _
            True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = _
              True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True _
             Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then
                If pri(28) <> "foi" Then
                    parouno = "28"
                    pri(28) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Menstruação:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Leucorréia
        paradiminuir = 67
        ' Base 67 plus 5 boxes gives 72 minus the number checked. The last row stays at or above
        ' row 71.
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
        ' Leucorrhea with all five boxes checked: the threshold is 67, so the heading is no lower
        ' than row 66 and the findings fill rows 67 to 71.
        If min < paradiminuir Then
            acabou(29) = "sim"
            If (CheckBox227.Checked = True Or CheckBox226.Checked = True Or _
            CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True) AndAlso pri(29) <> "foi" Then
                parouno = "29"
                pri(29) = "foi"
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                e.Graphics.DrawString("Leucorréia:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                If CheckBox227.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox226.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox228.Checked = True Then
                    e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox222.Checked = True Then
                    e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox131.Checked = True Then
                    e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
            End If
        End If
        'Soluço, arroto e vomito
        paradiminuir = 63
        ' Base 63 plus 9 boxes gives 72 minus the number checked. The last row stays at or above
        ' row 71.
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
        ' With four of the nine boxes checked the threshold is 68, so the heading can be on row 67
        ' and the four findings on rows 68 to 71.
        If min < paradiminuir Then
            acabou(30) = "sim"
            If (CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = _
            True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = _
                True Or CheckBox217.Checked = True) AndAlso pri(30) <> "foi" Then
                parouno = "30"
                pri(30) = "foi"
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                e.Graphics.DrawString("Soluço, arroto e vômito:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                If CheckBox232.Checked = True Then
                    e.Graphics.DrawString("Soluço ruidoso e forte ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox231.Checked = True Then
                    e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox230.Checked = True Then
                    e.Graphics.DrawString("Arroto com cheiro ácido ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox229.Checked = True Then
                    e.Graphics.DrawString("Arroto com som alto ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox216.Checked = True Then
                    e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox235.Checked = True Then
                    e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox234.Checked = True Then
                    e.Graphics.DrawString("Vômito amarelo de sabor amargo ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox233.Checked = True Then
                    e.Graphics.DrawString("Vômito ácido e fétido ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox217.Checked = True Then
                    e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
            End If
        End If

        'Olfação
        paradiminuir = 66
        ' Base 66 plus 6 boxes gives 72 minus the number checked. The last row stays at or above
        ' row 71.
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
        ' Smell worked check: with two boxes checked the threshold is 70. From row 69, the heading
        ' is followed by findings on rows 70 and 71.
        If min < paradiminuir Then
            acabou(31) = "sim"
            If (CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True) AndAlso pri(31) <> "foi" Then
                parouno = "31"
                pri(31) = "foi"
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                e.Graphics.DrawString("Olfação:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                If CheckBox241.Checked = True Then
                    e.Graphics.DrawString("Hálito fétido na boca", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox240.Checked = True Then
                    e.Graphics.DrawString("Hálito ácido ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox239.Checked = True Then
                    e.Graphics.DrawString("Cheiro de peixe ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox238.Checked = True Then
                    e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox237.Checked = True Then
                    e.Graphics.DrawString("Flatulência fétida ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox236.Checked = True Then
                    e.Graphics.DrawString("Catarro com sangue com cheiro fétido", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
            End If
        End If
        'Vertigens
        paradiminuir = 42
        ' Base 42 plus 6 boxes gives 48 minus the number checked. CheckBox245 prints two rows.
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
        ' Vertigo worked check: with k boxes checked the threshold is 48 − k, so the heading
        ' starts no lower than row 47 − k. The last finding stays at or above row 47, or row 48
        ' when CheckBox245 adds its second line.
        If min < paradiminuir Then
            acabou(32) = "sim"
            If (CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True _
                Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True) AndAlso pri(32) <> "foi" Then
                parouno = "32"
                pri(32) = "foi"
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                e.Graphics.DrawString("Vertigens:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                If CheckBox245.Checked = True Then
                    ' This finding is split over two DrawString calls because point draws do not
                    ' wrap.
                    e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    ' This is the second line of the CheckBox245 finding, one row below the first
                    ' and at the same left x. Both rows advance min.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox242.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox204.Checked = True Then
                    e.Graphics.DrawString("Tontura crônica com inicio gradual", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox243.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox244.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox251.Checked = True Then
                    e.Graphics.DrawString("Tontura aguda e forte com inicio subito", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
            End If
        End If
        'Grávida
        If min <= 66 Then
            acabou(33) = "sim"
            ' The pregnancy block is tried at row 66 or earlier and prints only when ComboBox31
            ' has text. TextBox20 alone prints nothing, because its block is nested inside this
            ' one.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    linha = linha + 20
                    min = min + 1
                    ' The time is printed only when the pregnancy answer is present. It goes two
                    ' rows below that answer, indented to x = 300.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                        ' x = 300 is an absolute page position, like the x = 360 columns above,
                        ' not an offset from leftM. The time answer is therefore indented
                        ' independently of the margin.
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, cellFont, Brushes.Black, 300, celHeight, New StringFormat())
                        linha = linha + 20
                        min = min + 1
                    End If
                End If
            End If
        End If
        'Outros sintomas
        If min <= 64 Then
            ' On this section, pri(34) is checked before acabou(34) is set, so the section is
            ' marked as reached only while it is still unprinted.
            If pri(34) <> "foi" Then
                Dim rectFT2 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                ' The symptom block advances min by two before it looks at the list. Even with no
                ' symptoms it uses two rows and sets acabou(34). From row 30, an empty list leaves
                ' min at 32, and pri(34) stays unset, so a later call repeats this step.
                min = min + 1
                celHeight = min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                ' If earlier sections printed little or nothing, min is pushed down to row 9
                ' before the symptom list starts.
                If min < 9 Then
                    min = 9
                End If
                acabou(34) = "sim"
                ' Items(0) is read below only after Count has been checked as non-zero.
                If sintomaspaciente.Items.Count <> 0 Then
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""
                    ' An empty first item leaves unun empty, so the joined list starts with ", "
                    ' as in the pain block. The loop below appends every later item, empty or not.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If
                    For q = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun & ", " & sintomaspaciente.Items(q).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' Worked rows from min = 20: the two steps above give 22 and this step gives
                    ' 23. The symptom text starts on row 23, and the ten-row reserve below moves
                    ' min to 33 before the length estimate is added.
                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    ' After the heading row, ten rows are reserved. The length estimate then adds
                    ' Int(length / 90) − 1 more, or 2 for text under 90 characters. For example,
                    ' 270 characters gives 10 + 2 = 12 rows.
                    min = min + 10
                    Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim RectF4 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, cellFont, rectFT, stringFormat, 50, 15)
                    ' RectF4 starts exactly at the row, without the extra drop used by the pain
                    ' list. The text wraps across the margin width inside it.
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, cellFont, Brushes.Black, RectF4, stringFormat)
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    If Int(Len(unir.Text) / 90) > 0 Then
                        min = min + (Int(Len(unir.Text) / 90) - 1)
                    Else
                        min = min + 2
                    End If
                End If
                ' unir is emptied after each use, because the symptom, pain and auricular sections
                ' all fill it.
                unir.Text = ""
            End If
        End If
        'Fisiognomonia - Observar a face na página 15 colorido -
        paradiminuir = 25
        ' Base 25 plus 26 boxes gives 51 minus the number checked. The 24-row reserve for the face
        ' picture applies after this threshold.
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
        If min < paradiminuir Then
            ' min is floored at 9 here. The Língua and Iris blocks below are nested inside this
            ' If. They are attempted only on a call where the face threshold passes, even if the
            ' face section itself was printed earlier.
            If min < 9 Then
                min = 9
            End If
            ' acabou(35) is set after the threshold and the floor, whether or not any face box is
            ' checked. The face therefore counts as reached as soon as there is room for its
            ' possible findings.
            acabou(35) = "sim"
            ' With the pri(35) test inside this AndAlso condition, a face section printed earlier
            ' is skipped here. The tongue and iris code below still runs, because it sits after
            ' this If but inside the enclosing threshold block.
            If (CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True _
              Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or _
            CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or _
            CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True) AndAlso pri(35) <> "foi" Then

                ' The face picture is drawn at leftM + 300 beside the list, and iii reserves 24
                ' rows for it. After the findings, min is raised to iii so the next section starts
                ' below the picture even when only a few findings print.
                Dim iii As Integer = min + 24
                ' The heading row is taken before min advances. pri(35) is set before drawing, and
                ' no parouno value is written anywhere in this section.
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                pri(35) = "foi"
                ' The picture's top edge is aligned with the heading row.
                Using imgFace As Image = My.Resources.face
                    ' The Using block disposes the Image right after it is drawn. DrawImage with
                    ' only a point draws the picture at a size derived from its own resolution, so
                    ' the 24-row reserve is what keeps later text below it.
                    e.Graphics.DrawImage(imgFace, leftM + 300, celHeight)
                End Using
                ' The heading is drawn after the picture and on the same row, 300 units to its
                ' left, so the picture does not paint over it.
                e.Graphics.DrawString("Fisiognomonia:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                ' From here the face findings follow the checklist pattern. Worked rows from min =
                ' 30: the heading and picture top are on row 30 and the first finding on 31. With
                ' three findings min would end at 34, and the reserve check below raises it to 54.
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                If CheckBox67.Checked = True Then
                    e.Graphics.DrawString("Região 1 com edema", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
                ' Skips to the row below the face picture when the findings list is shorter than
                ' the 24 reserved rows.
                If min < iii Then
                    ' After this, a face block that started at row 30 leaves min at 54 or more.
                    ' That already exceeds the tongue threshold of 50 minus its checked boxes, so
                    ' on such a call the tongue waits for a later call.
                    min = iii
                End If
            End If
            'Língua
            paradiminuir = 3
            ' Base 3 plus 47 boxes gives 50 minus the number checked.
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
            ' acabou(36) is set whenever the tongue threshold passes, even when no tongue box is
            ' checked.
            If min < paradiminuir Then
                acabou(36) = "sim"
                ' The condition lists the 47 boxes in yet another order. Only whether any is
                ' checked matters, and pri(36) is tested once for the whole group.
                If (CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or _
                CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or _
                CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or _
                CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or _
                CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or _
                CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then
                    ' Unlike the other checklists, min jumps two rows here. The heading and
                    ' picture top sit on row m and the first finding on row m+2, which leaves row
                    ' m+1 blank below the cellFont8 heading.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 2
                    pri(36) = "foi"
                    ' jj reserves 20 rows for the tongue picture at leftM + 240. After the list,
                    ' min is raised to jj for the same reason as the face picture.
                    Dim jj As Integer = min + 20
                    Using imgLingua As Image = My.Resources.lingua2
                        ' Using disposes the picture after drawing. Its top is at the heading row,
                        ' 240 units right of leftM, which is 60 units nearer the text column than
                        ' the face picture.
                        e.Graphics.DrawImage(imgLingua, leftM + 240, celHeight)
                    End Using

                    e.Graphics.DrawString("Língua:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    ' Worked rows from min = 10: the heading and picture are on row 10, jj is 32
                    ' and the first finding is on row 12. With five findings min would reach 18,
                    ' and it is then raised to 32.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    ' This only raises min. A tongue list that already runs past the reserve keeps
                    ' its larger value.
                    If min < jj Then
                        min = jj
                    End If
                End If
            End If
            'IRIS
            paradiminuir = 33
            ' Base 33 plus 18 boxes gives 51 minus the number checked. With the 14-row skip for
            ' the picture, the last finding stays at or above row 64.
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
            ' The iris threshold is 51 minus its checked boxes. min is floored at 9 before
            ' acabou(37) is set, as in the face block.
            If min < paradiminuir Then
                If min < 9 Then
                    min = 9

                End If
                acabou(37) = "sim"

                If (CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = _
                    True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or _
                 CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then

                    ' No parouno is written for the iris block, and pri(37) is set before anything
                    ' is drawn.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    pri(37) = "foi"
                    Dim iii As Integer = min + 11
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        ' The picture's top is at the title row, 150 units right of leftM. Using
                        ' disposes it after drawing.
                        e.Graphics.DrawImage(imgIris, leftM + 150, celHeight)
                    End Using

                    ' The iris picture is drawn at leftM + 150, inside the text column, so the
                    ' list skips 14 rows and starts below it. The heading "Olho segundo a MTC:"
                    ' shares the picture's top row.
                    min = min + 14
                    e.Graphics.DrawString("Olho segundo a MTC:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    ' Worked rows from min = 20: the title and picture top are on row 20, "Sinais
                    ' dos olhos:" is on row 34 and the first finding is on row 35.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1


                    ' This cellFont subheading sits directly above the findings. Unlike the title,
                    ' it advances min like a finding row.
                    e.Graphics.DrawString("Sinais dos olhos:", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1

                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If

                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If

                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If

                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        min = min + 1
                    End If


                End If


            End If


        End If
        'Palpação Xi
        paradiminuir = 56
        ' Points come as radio pairs (superficial / profundo). A pair counts as empty, and raises
        ' the threshold by one, only when neither button is checked. 56 + 12 pairs gives 68 minus
        ' the points marked, so the last point row stays at or above row 67.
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
        ' Threshold for the Xi points: with three pairs answered it is 65, so the heading starts
        ' no lower than row 64 and the points fill rows 65 to 67.
        If min < paradiminuir Then
            acabou(38) = "sim"
            ' All 24 buttons are listed, so a single answered pair passes. There is no pri(38)
            ' term here, and the inner test stops reprinting.
            If RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True _
            Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True _
            Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True _
            Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or _
            RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                ' No parouno is written in the palpation sections. pri(38) is set before drawing.
                If pri(38) <> "foi" Then
                    pri(38) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The heading goes on row m in cellFont8, and points follow on rows m+1
                    ' onward, one row for each answered pair. The order is fixed: P6, PC4, C6,
                    ' BP8, F6, R5, IG7, TA7, ID6, E34, VB36, B63.
                    e.Graphics.DrawString("Palpação pontos Xi:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    'P6
                    If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                        ' If the first button of the pair is checked the point prints as
                        ' "superficial". Otherwise the outer test guarantees the second is
                        ' checked, and it prints as "profundo".
                        If RadioButton86.Checked = True Then

                            e.Graphics.DrawString("P6 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("P6 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'PC4
                    If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                        ' Same superficial/profundo choice as for P6: the first button of the pair
                        ' selects "superficial", and the Else branch prints "profundo" for the
                        ' second.
                        If RadioButton88.Checked = True Then

                            e.Graphics.DrawString("PC4 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If

                    'C6
                    If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                        If RadioButton90.Checked = True Then

                            e.Graphics.DrawString("C6 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("C6 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If

                    'BP8
                    If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                        If RadioButton92.Checked = True Then

                            e.Graphics.DrawString("BP8 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'F6
                    If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                        If RadioButton94.Checked = True Then

                            e.Graphics.DrawString("F6 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("F6 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'R5
                    If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                        If RadioButton96.Checked = True Then

                            e.Graphics.DrawString("R5 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("R5 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'IG7
                    If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                        If RadioButton98.Checked = True Then

                            e.Graphics.DrawString("IG7 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1

                        Else
                            e.Graphics.DrawString("IG7 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If

                    End If
                    'TA7
                    If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                        If RadioButton100.Checked = True Then

                            e.Graphics.DrawString("TA7 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'ID6
                    If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                        If RadioButton102.Checked = True Then

                            e.Graphics.DrawString("ID6 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'E34
                    If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                        If RadioButton104.Checked = True Then

                            e.Graphics.DrawString("E34 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("E34 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VB36
                    If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                        If RadioButton106.Checked = True Then

                            e.Graphics.DrawString("VB36 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B63
                    If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                        If RadioButton108.Checked = True Then

                            e.Graphics.DrawString("B63 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B63 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If


                End If

            End If
        End If
        'Palpação Shu
        paradiminuir = 56
        ' Same pair rule as the Xi points: 56 + 12 pairs gives a threshold of 68 minus the points
        ' marked.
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
        ' Shu threshold: 68 minus the answered pairs. The pairs are not numbered in sequence
        ' (61/63 and 62/64, with 76/77 checked before 74/75). The printed order B13, B14, B15,
        ' B20, B18, B23, B25, B22, B27, B21, B19, B28 follows the blocks below, not the button
        ' numbers.
        If min < paradiminuir Then
            acabou(39) = "sim"
            If RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or _
            RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or _
            RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True _
            Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or _
            RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                If pri(39) <> "foi" Then
                    pri(39) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Palpação pontos Shu:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    'B13
                    If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                        ' For B13 the pair is RadioButton61 and RadioButton63, not two consecutive
                        ' numbers: 61 prints "superficial" and 63 prints "profundo".
                        If RadioButton61.Checked = True Then

                            e.Graphics.DrawString("B13 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B13 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B14
                    If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                        If RadioButton62.Checked = True Then

                            e.Graphics.DrawString("B14 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B14 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B15
                    If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                        If RadioButton65.Checked = True Then

                            e.Graphics.DrawString("B15 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B15 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B20
                    If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                        If RadioButton68.Checked = True Then

                            e.Graphics.DrawString("B20 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B20 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If

                    'B18
                    If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                        If RadioButton76.Checked = True Then

                            e.Graphics.DrawString("B18 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B18 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B23
                    If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                        If RadioButton74.Checked = True Then

                            e.Graphics.DrawString("B23 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B23 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B25
                    If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                        If RadioButton72.Checked = True Then

                            e.Graphics.DrawString("B25 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B25 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B22
                    If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                        If RadioButton70.Checked = True Then

                            e.Graphics.DrawString("B22 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B22 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B27
                    If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                        If RadioButton84.Checked = True Then

                            e.Graphics.DrawString("B27 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B27 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B21
                    If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                        If RadioButton82.Checked = True Then

                            e.Graphics.DrawString("B21 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B21 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B19
                    If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                        If RadioButton80.Checked = True Then

                            e.Graphics.DrawString("B19 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B19 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'B28
                    If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                        If RadioButton78.Checked = True Then

                            e.Graphics.DrawString("B28 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("B28 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If

                End If
            End If
        End If
        'Palpação Mo
        paradiminuir = 56
        ' Same pair rule again: 56 + 12 pairs gives a threshold of 68 minus the points marked.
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
        ' This is the first place the Mo points can print, right after the Shu points. It runs
        ' when min is below 68 minus the number of answered Mo pairs.
        If min < paradiminuir Then
            acabou(40) = "sim"
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True _
            Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True _
            Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True _
            Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or _
            RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                ' pri(40) is shared with the second Mo block further down. Whichever of the two
                ' runs first prints the points, and the other then skips.
                If pri(40) <> "foi" Then
                    pri(40) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    'P1
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        ' Mo pairs print in the order P1, VC17, VC14, F13, F14, VB25, E25, VC5,
                        ' VC4, VC12, VB24, VC3. For P1, RadioButton128 prints "superficial" and
                        ' 129 prints "profundo".
                        If RadioButton128.Checked = True Then

                            e.Graphics.DrawString("P1 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC17
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then

                            e.Graphics.DrawString("VC17 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC14
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then

                            e.Graphics.DrawString("VC14 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'F13
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then

                            e.Graphics.DrawString("F13 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'F14
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then

                            e.Graphics.DrawString("F14 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VB25
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then

                            e.Graphics.DrawString("VB25 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'E25
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then

                            e.Graphics.DrawString("E25 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC5
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then

                            e.Graphics.DrawString("VC5 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC4
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then

                            e.Graphics.DrawString("VC4 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC12
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then

                            e.Graphics.DrawString("VC12 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VB24
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then

                            e.Graphics.DrawString("VB24 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC3
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then

                            e.Graphics.DrawString("VC3 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If


                End If
            End If
        End If
        'PULSOLOGIA ESQUERDA
        paradiminuir = 59
        ' Only the six strength pairs are counted here. 59 + 6 gives 65 minus the organs with a
        ' strength chosen. The heading takes row min + 1, so the last organ row stays at or above
        ' row 65.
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

        ' Left pulse threshold: with all six strengths chosen it is 59, so the block needs min 58
        ' or less. Its heading then lands on 59 and six organ rows fill 60 to 65.
        If min < paradiminuir Then
            acabou(41) = "sim"

            ' The condition also includes the 18 beat-count buttons. A count chosen without a
            ' strength passes it and prints the heading with no organ rows below.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = _
                True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or _
                RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True _
                Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or _
                RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or _
                RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True) AndAlso _
                pri(41) <> "foi" Then
                ' pri(41) is set before drawing, and no parouno is written in either pulse
                ' section.
                pri(41) = "foi"
                ' min steps once before the heading row is taken, which leaves a blank row between
                ' the previous section and the pulse heading.
                min = min + 1
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                ' The heading takes row min + 1, and each matching organ follows on its own row.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())

                linha = linha + 20

                ' Each organ has a strength pair (RadioButton1 full and strong, RadioButton2 thin
                ' and weak) and a beat-count triple (RadioButton4 more than five, 5 four to five,
                ' 6 fewer than four per breathing cycle). A row prints only when a strength and a
                ' count are both checked. Choosing only one of the two prints nothing for that
                ' organ.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    ' Organ rows compute celHeight from min right before drawing and advance min
                    ' afterwards, so no look-ahead value is needed. The first organ row is the one
                    ' directly under the heading.
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Gallbladder: RadioButton8/9 set the strength, and 14, 15 and 13 set the count,
                ' in the order more than five, four to five, fewer than four.
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Bladder: RadioButton10/11 set the strength, and 7, 12 and 3 set the count, again
                ' more than five, four to five, fewer than four.
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Heart: RadioButton23/24 set the strength, and 29, 30 and 28 set the count in the
                ' same order.
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If

                ' Liver: RadioButton21/22 set the strength, and 26, 27 and 25 set the count.
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Kidney: RadioButton19/20 set the strength, and 17, 18 and 16 set the count.
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If

            End If
        End If
        'PULSOLOGIA DIREITA
        paradiminuir = 59
        ' Right pulse uses the same threshold rule as the left: 59 plus one for each strength pair
        ' left empty.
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
        ' Right pulse threshold: 59 plus one for each empty strength pair among 38/39, 36/37,
        ' 34/35, 53/54, 51/52 and 49/50. With four strengths chosen it is 61, so the block starts
        ' at row 60 or earlier.
        If min < paradiminuir Then
            acabou(42) = "sim"

            ' As on the left, a count chosen alone passes this test and yields only the heading.
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = _
                True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or _
                RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True _
                Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or _
                RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or _
                RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True) _
                AndAlso pri(42) <> "foi" Then
                pri(42) = "foi"
                min = min + 1
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                min = min + 1
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())

                linha = linha + 20

                ' Same pairing as the left pulse: RadioButton38/39 set the strength and 44/45/43
                ' set the beat count for the large intestine, and likewise for the other organs
                ' below.
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Stomach: RadioButton36/37 set the strength, and 41, 42 and 40 set the count.
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Triple heater: RadioButton34/35 set the strength, and 32, 33 and 31 set the
                ' count.
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If

                ' Lung: RadioButton53/54 set the strength, and 59, 60 and 58 set the count.
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Spleen-pancreas: RadioButton51/52 set the strength, and 56, 57 and 55 set the
                ' count.
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                ' Pericardium: RadioButton49/50 set the strength, and 47, 48 and 46 set the count.
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If
                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                End If

            End If
        End If
        'IMPRIME OS PONTOS FALTANTES PALPACAO MO
        If min <= 55 Then
            ' Second place where the Mo palpation can print. If the block above did not print it,
            ' it is drawn here, after both pulse sections, when min ≤ 55. pri(40) keeps it from
            ' appearing twice.
            acabou(40) = "sim"
            ' These are the same 24 Mo buttons as in the first Mo block, so any answered pair
            ' passes.
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True _
           Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True _
           Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True _
           Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or _
           RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                ' When the first Mo block has already printed, this test is false, and the
                ' fallback does nothing beyond setting acabou(40) again.
                If pri(40) <> "foi" Then
                    pri(40) = "foi"
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    'P1
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then

                            e.Graphics.DrawString("P1 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC17
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then

                            e.Graphics.DrawString("VC17 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC14
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then

                            e.Graphics.DrawString("VC14 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'F13
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then

                            e.Graphics.DrawString("F13 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'F14
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then

                            e.Graphics.DrawString("F14 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VB25
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then

                            e.Graphics.DrawString("VB25 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'E25
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then

                            e.Graphics.DrawString("E25 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC5
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then

                            e.Graphics.DrawString("VC5 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC4
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then

                            e.Graphics.DrawString("VC4 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC12
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then

                            e.Graphics.DrawString("VC12 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VB24
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then

                            e.Graphics.DrawString("VB24 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                    'VC3
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then

                            e.Graphics.DrawString("VC3 superficial", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                            min = min + 1
                        End If
                    End If
                End If

            End If

        End If

        'IMPRIME OS PONTOS FALTANTES PALPACAO
        Dim teste As String = "sim"
        ' The diagnosis block waits until every section from 7 to 41 has been reached on this call
        ' or an earlier one. A single unreached section sets teste to "nao", which blocks
        ' everything from here to the consent text.
        For k = 7 To 41
            If acabou(k) <> "sim" Then
                teste = "nao"
                Exit For
            End If
        Next
        ' One row is reserved for each treatment point. With 5 items in pontostratado, the block
        ' starts only when min < 44.
        paradiminuir = 49 - pontostratado.Items.Count
        ' And evaluates both sides. The row check and teste must both hold.
        If min < paradiminuir And teste = "sim" Then
            ' One blank row precedes the diagnosis heading. Its row is taken after this step.
            min = min + 1
            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
            ' acabou(44) is written on any call that passes the guard, whether or not pri(44) is
            ' already set.
            acabou(44) = "sim"
            ' pri(44) becomes "foi" even when every diagnosis, objective and treatment field is
            ' empty. The auricular and chiropractic sections, which test pri(44), are therefore
            ' released on this call in that case too.
            If pri(44) <> "foi" Then
                pri(44) = "foi"
                ' The heading is drawn only when at least one of the three diagnosis fields has
                ' text. Otherwise the block moves straight on to the objectives.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    If DIAG.Text <> "" Then
                        ' Each entry is drawn in a rectangle starting at its row and spanning the
                        ' margin width, so long text wraps.
                        Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, cellFont, rectFT, stringFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                        linha = linha + 20
                        ' Each diagnosis entry gets a fixed 3 rows whatever its length (the
                        ' yin-yang entry gets 2). The wrapped height is not measured.
                        min = min + 3
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    End If
                    If DIAG2.Text <> "" Then
                        Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, cellFont, rectFT, stringFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                        linha = linha + 20
                        min = min + 3
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, cellFont, rectFT, stringFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                        linha = linha + 20
                        min = min + 2
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    End If

                End If
                ' One row is added after the diagnosis entries, or after the first step when there
                ' were none, before the objective heading.
                min = min + 1
                celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                ' teste is always "sim" inside this block, and And binds tighter than Or. The
                ' condition therefore reduces to "any of the three objectives is non-empty".
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And teste = "sim" Then
                    ' Worked rows from min = 30 with only DIAG and obje1 filled: the diagnosis
                    ' heading is on 31 and DIAG on 32, with rows to 34 reserved. Row 35 is blank,
                    ' the objective heading is on 36, obje1 is on 37, and min ends at 40.
                    e.Graphics.DrawString("Objetivo:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    If obje1.Text <> "" Then
                        Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, cellFont, rectFT, stringFormat, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                        linha = linha + 20
                        ' Each objective likewise gets a fixed 3 rows (the yin-yang one 2),
                        ' whatever its length.
                        min = min + 3
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    End If
                    If obje2.Text <> "" Then
                        Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, cellFont, rectFT, stringFormat, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                        linha = linha + 20
                        min = min + 3
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, cellFont, rectFT, stringFormat, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                        linha = linha + 20
                        min = min + 2
                        celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    End If
                End If

                ' Count − 1 >= 0 holds whenever the list has at least one item.
                If pontostratado.Items.Count - 1 >= 0 And teste = "sim" Then
                    ' Worked example: after the objectives end at min = 40, the conduct heading
                    ' goes on row 41 and the first treatment row on 42.
                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Conduta definida pelo profissional:", cellFont8, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    ' Items print in list order, one row each. An item whose first column is empty
                    ' is skipped and uses no row.
                    For q = 0 To pontostratado.Items.Count - 1
                        ' Rows whose first column is empty are skipped. Each printed row reads
                        ' SubItems 1 and 2, so every item needs at least three subitems or the
                        ' indexer throws ArgumentOutOfRangeException. Output looks like "first -
                        ' second - third".
                        If pontostratado.Items(q).SubItems(0).Text <> "" Then
                            e.Graphics.DrawString(pontostratado.Items(q).SubItems(0).Text & " - " & pontostratado.Items(q).SubItems(1).Text & " - " & pontostratado.Items(q).SubItems(2).Text, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                            min = min + 1
                            celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                        End If
                    Next
                End If
            End If
        End If


        'comecando especiais pelos pontos auriculares 
        If min < 65 And teste = "sim" And pri(44) = "foi" Then
            celHeight = min * cellFont.GetHeight(e.Graphics)
            ' The auricular points run only after the diagnosis block has printed (pri(44)), on
            ' this call or an earlier one, and only while min is below 65. acabou(43) is then set
            ' even if the query returns no rows.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim consulta As String = ""
                ' oDB is closed and AbrirBanco is called before CarregarDataSet runs the query.
                ' The rows are then read from oDataTable.
                oDB.Close()
                AbrirBanco()
                consulta = ""
                ' Single quotes in TextBox1 and tud are doubled so each value stays inside its SQL
                ' string literal. nome is matched as a prefix (LIKE 'value%'), busca is matched
                ' exactly, and rows come back ordered by ponto.
                consulta = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                CarregarDataSet(consulta)
                ' unun is rebuilt from the query rows. p counts the rows so that only the first is
                ' written without a separator. The rows keep the ORDER BY ponto order, so the
                ' printed list is sorted by that column.
                unun = ""
                Dim p As Integer = 1
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        ' p is 1 only for the first row, which starts the list. Every later row is
                        ' appended after ", ".
                        If p = 1 Then
                            unun = oDataRow.Item("ponto")
                        End If
                        If p <> 1 Then
                            unun = unun + ", " + oDataRow.Item("ponto")
                        End If
                        p = p + 1
                    End If
                Next
                unir.Text = unun
                ' With no rows the list is empty: nothing is drawn and min does not move. pri(43)
                ' stays "foi", so the query is not repeated on later calls.
                If unun <> "" Then
                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' Same rectangle layout as the pain list, 8 units below the row. With 200
                    ' characters, the estimate adds Int(2.22) = 2 rows after the two rows already
                    ' taken.
                    Dim RectF3 As New System.Drawing.RectangleF(e.MarginBounds.Left, celHeight + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, cellFont, rectFT, stringFormat, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, cellFont, Brushes.Black, RectF3, stringFormat)
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    ' Same 90-characters-per-row estimate as the pain text. A list under 90
                    ' characters reserves 5 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        min = min + Int(Len(unir.Text) / 90)
                    Else
                        min = min + 5
                    End If
                End If
                ' unir is cleared after the auricular list.
                unir.Text = ""
            End If
        End If
        'Quiropratica
        If min <= 66 And teste = "sim" And pri(44) = "foi" Then
            ' Chiropractic runs under the same pri(44) condition as the auricular points, with its
            ' own limit of min 66 or less.
            unun = ""
            ' acabou(45) is set even when Listquiro is empty, so the consent check sees this
            ' section as reached.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' Count − 1 >= 0 means the list has at least one item. The first item is read
                ' without a text check, unlike the later ones, so an empty first entry gives a
                ' list that starts with ", ".
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first item is taken as it is. Later items are added only if their text
                    ' is non-empty.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For d = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(d).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items(d).SubItems(0).Text
                        End If
                    Next
                    ' One blank row comes before the line, then the line itself, and min ends one
                    ' row below it. With min = 50, the line is drawn on row 51 and min ends at 52.
                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' Drawn at a point rather than in a rectangle, so a long vertebra list stays
                    ' on one line.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    linha = linha + 20
                End If
            End If
            ' unun is reset so the chiropractic list does not carry into a later section.
            unun = ""
        End If
        'comecad no compromisso
        If min <= 55 And teste = "sim" Then
            ' The consent text starts only at min 55 or less. acabou(46) marks the attempt even if
            ' testeFim fails below.
            acabou(46) = "sim"
            Dim testeFim As String = "sim"
            ' Unlike teste, this check covers sections 7 to 45, so the diagnosis, auricular and
            ' chiropractic sections must also have been reached before the consent text prints.
            For k = 7 To 45
                If acabou(k) <> "sim" Then
                    testeFim = "nao"
                    Exit For
                End If
            Next
            ' When any section from 7 to 45 is still unreached, nothing is drawn here and pri(46)
            ' stays unset, so a later call can retry.
            If testeFim = "sim" Then
                If pri(46) <> "foi" Then
                    ' pula is set to "nao" only here, on the call that prints the closing block.
                    pula = "nao"
                    pri(46) = "foi"
                    ' Two rows are skipped before the consent paragraph. Worked rows from min =
                    ' 55: the three lines fill 57 to 59, the place-and-date line is on 64, the
                    ' signature rule on 70 and the caption on 71, leaving min at 72.
                    min = min + 2
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)

                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    ' The consent paragraph is split into three fixed lines drawn at points, so
                    ' none of them wraps. The runs of spaces inside them pad the lines to a
                    ' similar width.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    min = min + 4
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", cellFont, Brushes.Black, leftM, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 6
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    ' MeasureString, given the page width as the layout width, returns the
                    ' rendered size of the rule. tamanhoString and x are not declared in this
                    ' method.
                    tamanhoString = e.Graphics.MeasureString("_______________________", cellFont, e.PageBounds.Width)
                    ' This centers the rule on the full page width, not on the margin box. For
                    ' example, a page 850 units wide and a rule measured at 180 units give x =
                    ' 335.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2

                    e.Graphics.DrawString("_______________________", cellFont, Brushes.Black, x, celHeight, New StringFormat())

                    min = min + 1
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    ' The caption is centered the same way, on the row directly below the rule.
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", cellFont, e.PageBounds.Width)
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", cellFont, Brushes.Black, x, celHeight, New StringFormat())
                    celHeight = topM + min * cellFont.GetHeight(e.Graphics)
                    min = min + 1
                End If
            End If
        End If
        ' PaginaAtual is set to this page's number before the footer is drawn.
        PaginaAtual = 5
        ' The footer rule sits 10 units above the bottom margin. The footer text starts at the
        ' margin line itself, so it prints in the bottom margin area.
        e.Graphics.DrawLine(cellPen, leftM, bottomM - 10, rightM, bottomM - 10)
        Dim data As Date
        ' FormatDateTime returns a short-date string, which is converted back to a Date at
        ' midnight. When a midnight Date is concatenated to a string, VB shows only the date part.
        data = FormatDateTime(DateTime.Now(), DateFormat.ShortDate)
        ' The footer text starts at leftM on the bottom margin line, with rodinha placed before
        ' the print date.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & data, footerFont, Brushes.Black, leftM, bottomM, New StringFormat())

        ' The page number is fixed text. PaginaAtual is set to 5 above and advanced to 6 after the
        ' footer.
        e.Graphics.DrawString("Página : 5", footerFont, Brushes.Black, rightM - 50, bottomM, New StringFormat())
        PaginaAtual = PaginaAtual + 1
        ' This releases the pen, the fonts and the three named StringFormat objects created at the
        ' top, each of which is used only within this call.
        cellPen.Dispose()
        cellFont.Dispose()
        cellFont8.Dispose()
        titleFont.Dispose()
        titleFontSub.Dispose()
        cellFont9.Dispose()
        footerFont.Dispose()
        cellFont2.Dispose()
        stringFormat.Dispose()
        format.Dispose()
        StrFm3.Dispose()
    End Sub

End Class
End Namespace
