Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Security
Imports System.Security.Permissions
Imports CloudToolkitN6
Imports CloudToolkitN6.BasicVideoConversion
Imports CloudToolkitN6.WMConversion
Imports CloudToolkitN6.VideoResizeRotate
Imports System.Media.SoundPlayer
Imports System.Media
Imports System.Data.SqlTypes
Imports System.Data.Common


Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws page 8 of the intake record. Each section is drawn at most once: pri(n) = "foi" marks
    ''' section n as drawn, and every section checks it first, so a later run of this handler skips
    ''' what is already on paper. acabou(n) = "sim" marks that the flow reached section n's check.
    ''' The diagnosis, ear points and consent block wait until those marks cover the earlier
    ''' sections. paginat counts f9 line heights from the top, and each section compares it with a
    ''' limit before starting so that its lines end above the footer.
    ''' </summary>
    Private Sub pdd8_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '######################################
        'pdd8.PrintPage -- Impressão exclusiva para esse form
        '######################################

        Dim strFormat As New StringFormat()
        strFormat.Trimming = StringTrimming.Word 'Making Word Wrapped
        Dim Text As [String] = RichTextBox1.Text 'Data to be printed
        Dim i, y, w, z, tamanho, linesPerPage, ii As Single
        Dim paginat, todos, pp1, pp2, pp3, pp4, pp5, pp6, pp7, pp8, pp9, pp10, acima, fonteb As Integer
        Dim inicio, fim, fim2, tot2, tot22, parouno1, parouno2, parouno3 As Single
        Dim ini2, tot4 As Single
        Dim fontetotal, tamanhofonte, totallinha, umapraix, limite, totlin, totlin2, totlin3 As Integer
        Dim integer5, integer6, linesFilled As Integer
        Dim font6, f1, fn, f9t, f8t, f6t, ft, f9, ft2, ft3, ft4, f7, f8, f9i, f10, f5, f10t, f11, f11t, f12, f12t, f13t, f13, f14t, f14, f15t, tamanhofonte2, tamanhofonte3 As Font
        Dim MMM, z1, z2, zz1, zz2, cinco, paginat10, ppj As Integer
        Dim jj, acabouTudo, fim3 As String
        Dim pen1 As Pen
        Dim strFormat2 As StringFormat
        Dim Data1 As Date

        linesPerPage = 0
        z = 0
        paginat = 0

        Dim idea, idea2, rect As RectangleF

        ' inicio, fim and fim2 hold the left, right and bottom edges of the margin box for this
        ' page. inicio is the x position of almost every line drawn below. fim and fim2 are used
        ' only at the end, to place the footer rule, the print date and the page label against the
        ' right and bottom margins.
        inicio = e.MarginBounds.Left
        ' y stays 0 for the whole handler. Every row is therefore placed at paginat times the f9
        ' line height, measured from the Graphics origin and not from the top margin. If the f9
        ' line height is 14.5 units, paginat 40 puts a row at 580.
        y = 0
        fim = e.MarginBounds.Right
        fim2 = e.MarginBounds.Bottom

        jj = e.MarginBounds.Location.X.ToString
        ii = e.MarginBounds.X

        strFormat2 = New StringFormat()
        strFormat2.Alignment = StringAlignment.Center

        ' pen1 is the one-unit black pen that draws the footer rule. It is disposed together with
        ' the fonts once the footer has been drawn.
        pen1 = New Pen(Color.Black, 1)


        w = 0
        ' f9 is the body font of nearly every line, and f9.GetHeight is the row unit that paginat
        ' counts in. Each increment of paginat moves the next row down by exactly one f9 line
        ' height, even when a row is drawn in the larger f1 heading font.
        f9 = New Font("Arial", 9, FontStyle.Bold)
        ' f1 is bold and underlined. It marks the larger headings: face, tongue, MTC eye, the
        ' three palpation lists, both pulses, diagnosis, objective and treatment. Those heading
        ' rows still advance paginat by f9 heights, so the taller font does not change the row
        ' arithmetic.
        f1 = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        ft = New Font("Arial", 15, FontStyle.Bold)
        ft2 = New Font("Arial", 15, FontStyle.Underline)
        f9t = New Font("Arial", 12, FontStyle.Bold)
        ' fn, at 8 points, is used only for the footer date and the page label, so the footer is
        ' smaller than the body text.
        fn = New Font("Arial", 8)
        font6 = New Font("Arial", 9)

        linha = 700
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim topMargin As Single = 310

        Dim rectPrintingArea As New RectangleF(leftMargin, topMargin, e.MarginBounds.Width, e.MarginBounds.Height)
        ' sizef is the layout box handed to the MeasureString calls on the wrapped paragraphs. Its
        ' width is the margin width and its height is the margin height less 500. The drawn
        ' paragraphs themselves use margin-wide rectangles built from MarginBounds.
        Dim sizef As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim mh As Integer = e.MarginBounds.Height - e.MarginBounds.Top - _
            e.MarginBounds.Bottom
        Dim mw As Integer = e.MarginBounds.Width - e.MarginBounds.Left - _
            e.MarginBounds.Right
        Dim rectPrint As New RectangleF(z1, z2, mw, mh)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)

        linesPerPage = e.MarginBounds.Height / font6.GetHeight(e.Graphics) - 9


        linha = linha + 2
        ' With paginat still 0, z is 0 here. Every section below computes its own z from paginat
        ' immediately before it draws, so the row a section lands on depends only on paginat at
        ' that moment.
        z = paginat * f9.GetHeight(e.Graphics)
        ' The pain section starts only while paginat is at most 60, leaving room for its heading
        ' and the estimated wrapped lines.
        If paginat <= 60 Then
            '###### 7 Dores
            acabou(7) = "sim"
            ' Or evaluates both operands. The pain section runs when the pain list has at least
            ' one row or the pain-location box has text. pri(7) on the next line then decides
            ' whether this call is the first one to print it.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' pri(7) guards both parts of the pain section, the joined list and the location
                ' answer. Once it holds "foi", neither part prints again on any later call of this
                ' handler.
                If "foi" <> pri(7) Then
                    ' parouno records the number of the last section drawn.
                    parouno = "7"
                    ' pri(7) is marked before anything is drawn. When only RichTextBox4 has text,
                    ' the label "Dores do cliente: " is still drawn with nothing after it, and the
                    ' section counts as printed.
                    pri(7) = "foi"

                    ' unir is a form control used as a scratch buffer for the joined list. It is
                    ' emptied after the section so the next joined list starts clean.
                    unir.Text = ""
                    ' unun collects the joined item texts. unir receives the finished string, so
                    ' the draw call and the length estimate below both read the same value.
                    unun = ""
                    ' AndAlso keeps Item(0) from being read when the pain list is empty. Three
                    ' items "a", "b", "c" are joined as "a, b, c".
                    If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items.Item(0).SubItems(0).Text <> "" Then
                        unun = dorpaciente.Items.Item(0).SubItems(0).Text
                    End If
                    ' The loop starts at index 1 because Item(0) was taken above. With zero or one
                    ' row it does not run, so a single pain appears with no separator.
                    For b = 1 To dorpaciente.Items.Count - 1
                        unun = unun + ", " + dorpaciente.Items.Item(b).SubItems(0).Text
                    Next
                    unir.Text = unun

                    ' z marks the top of the pain paragraph. paginat then moves one row for the
                    ' label line before the wrapped-length estimate is added.
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' The rectangle spans the full margin width, so DrawString wraps the text at
                    ' word boundaries under strFormat.
                    idea = New RectangleF(e.MarginBounds.Left, z + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " + unir.Text, f9, sizef, strFormat, 50, 15)
                    ' The paragraph is drawn 6 units below z into a rectangle as tall as the
                    ' margin box, so the wrapped text can run down as far as it needs. The rows it
                    ' fills are not read back from the graphics; the lines below estimate them
                    ' from the text length.
                    e.Graphics.DrawString("Dores do cliente: " + unir.Text, f9, Brushes.Black, idea, strFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' Wrapped height is estimated at about 90 characters per printed line, plus one
                    ' line for the label and the 6-unit drop. 200 characters add Int(2.2) + 1 = 3
                    ' lines; text under 90 characters reserves a fixed 6 lines instead.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' A 180-character list gives Int(2) = 2, so paginat gains 3 rows here, on
                        ' top of the label row added before drawing.
                        paginat = paginat + Int(Len(unir.Text) / 90) + 1
                    Else
                        ' Text under 90 characters reserves 6 rows, more than the 2 or 3 rows a
                        ' list of 90 to 269 characters would get from the estimate.
                        paginat = paginat + 6
                    End If

                    ' The location answer prints only inside the pain section's pri(7) block. It
                    ' is therefore never printed on its own on a later call once the list part has
                    ' run.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' z is recomputed from the paginat left by the list estimate, so the
                        ' location paragraph starts below all the rows reserved for the list.
                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                        ' This rectangle starts 20 units below z, a larger drop than the 6 units
                        ' used for the list, which adds space between the two paragraphs.
                        idea = New RectangleF(e.MarginBounds.Left, z + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, f9, sizef, strFormat, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, f9, Brushes.Black, idea, strFormat)

                        ' Same estimate for the pain-location answer; text under 90 characters
                        ' reserves 4 lines.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the list, no row is added here for the label: 200 characters
                            ' add Int(2.2) = 2 rows, on top of the single row added before
                            ' drawing.
                            paginat = paginat + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            ' Location text under 90 characters reserves 4 rows instead.
                            paginat = paginat + 4
                        End If
                    End If

                End If
            End If
            ' Clears the scratch buffer whether or not the pain section drew anything.
            unir.Text = ""

        End If
        ' The head findings start only while paginat is below 68.
        If paginat < 68 Then
            '###### 8 cabeça
            acabou(8) = "sim"
            ' The head section needs at least one of the four head boxes checked. The pri(8) test
            ' on the next line is what keeps the findings from printing a second time on a later
            ' call.
            If CheckBox117.Checked = True Or _
            CheckBox116.Checked = True Or _
            CheckBox115.Checked = True Or _
            CheckBox114.Checked = True And "foi" <> pri(8) Then
                If "foi" <> pri(8) Then

                    ' Draws a heading line, then one line per checked finding. paginat moves once
                    ' per drawn line so the next section starts below.
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' Worked layout: starting at paginat 20 with two boxes checked, the heading
                    ' goes on row 20 and the findings on rows 21 and 22. paginat ends at 24, so
                    ' row 23 stays blank before the next section. Most checkbox sections below use
                    ' this same pattern: one heading row, one row per checked box, one blank row.
                    paginat = paginat + 1
                    ' Heading rows are drawn at a point with a new default StringFormat. They
                    ' never wrap and each takes exactly one row.
                    e.Graphics.DrawString("Cabeça:", f9, Brushes.Black, inicio, z, New StringFormat)

                    ' After this step z already points at the first finding row, and each finding
                    ' moves z down one more line.
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' Each finding prints only when its box is checked. Unchecked boxes leave no
                    ' empty row, so paginat counts only what is actually drawn.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    ' In this section parouno and pri(8) are set after the findings are drawn
                    ' rather than before. Either way, the section is marked only on a call where
                    ' it actually printed.
                    parouno = "8"
                    pri(8) = "foi"

                End If
            End If

        End If
        ' The hair findings start only while paginat is at most 65.
        If paginat <= 65 Then
            '###### 9 Cabelos
            acabou(9) = "sim"
            ' Seven hair boxes are tested. Any one checked lets the section draw, and the pri(9)
            ' test inside decides whether this call is the first one to print it.
            If CheckBox121.Checked = True Or _
            CheckBox120.Checked = True Or _
            CheckBox119.Checked = True Or _
            CheckBox118.Checked = True Or _
            CheckBox134.Checked = True Or _
            CheckBox138.Checked = True Or _
            CheckBox139.Checked = True Then
                If "foi" <> pri(9) Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' This is the hair heading row. From a start at paginat p, all seven findings
                    ' checked end at paginat p + 9: one heading, seven findings and one blank row.
                    e.Graphics.DrawString("Cabelos:", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    ' The hair section is marked only after its lines are drawn, in the same way
                    ' as the head section.
                    parouno = "9"
                    pri(9) = "foi"

                End If
            End If

        End If
        ' The eye findings start only while paginat is at most 63.
        If paginat <= 63 Then
            '###### 10  Olhos
            acabou(10) = "sim"
            ' Nine eye boxes are tested. The section needs at least one checked, and the pri(10)
            ' test inside is what decides whether the lines are drawn on this call.
            If CheckBox153.Checked = True Or
            CheckBox145.Checked = True Or
            CheckBox144.Checked = True Or
            CheckBox143.Checked = True Or
            CheckBox142.Checked = True Or
            CheckBox141.Checked = True Or
            CheckBox140.Checked = True Or
            CheckBox154.Checked = True Or
            CheckBox155.Checked = True And "foi" <> pri(10) Then
                ' parouno becomes "10" whenever a box is checked and the limit passes, even on a
                ' call where pri(10) already shows the eyes as printed.
                parouno = "10"
                If "foi" <> pri(10) Then
                    ' pri(10) is marked before any eye line is drawn, so the section counts as
                    ' printed from this call on.
                    pri(10) = "foi"

                    linha = linha + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("Olhos:", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                End If
            End If
        End If
        If paginat <= 66 Then

            ' acabou(11) is set only while pri(11) is not "foi". On a run after the ears were
            ' drawn it keeps the value from the earlier run.
            If "foi" <> pri(11) Then
                '###### 11 Orelhas

                acabou(11) = "sim"
                ' Any of the three ear boxes lets the section draw. pri(11) has already been
                ' tested by the enclosing If, so a repeat is stopped there.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And "foi" <> pri(11) Then
                    parouno = "11"
                    ' acabou(11) and pri(11) are now both set, so the ears count as reached and as
                    ' printed on every later call.
                    pri(11) = "foi"

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("Orelhas:", f9, Brushes.Black, inicio, z, New StringFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If
        ' The nose findings start only while paginat is at most 66.
        If paginat <= 66 Then
            '###### 12 Nariz
            acabou(12) = "sim"
            ' Five nose boxes are tested on one line. The print order below puts CheckBox176
            ' before CheckBox250 and CheckBox175, so the order on paper is not the order of this
            ' test.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And "foi" <> pri(12) Then
                If "foi" <> pri(12) Then
                    parouno = "12"
                    pri(12) = "foi"

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("Nariz:", f9, Brushes.Black, inicio, z, New StringFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                End If
            End If
        End If
        ' The trismus answer starts only while paginat is at most 66.
        If paginat <= 66 Then
            '###### 13 trismo
            acabou(13) = "sim"
            ' The trismus answer prints when its box has text. The inner pri(13) test stops it
            ' from printing again on later calls.
            If trism.Text <> "" And "foi" <> pri(13) Then
                If "foi" <> pri(13) Then
                    parouno = "13"
                    pri(13) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' The answer follows the question on the same row. Because it is drawn at a
                    ' point rather than into a rectangle, it occupies one row whatever its length.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " + trism.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    ' The trismus answer uses one line and reserves one blank line under it.
                    paginat = paginat + 1
                End If
            End If
        End If
        ' The lip findings start only while paginat is at most 65.
        If paginat <= 65 Then
            '###### 14  Lábios
            acabou(14) = "sim"
            ' Seven lip boxes are tested. Any one checked lets the section draw, with pri(14)
            ' tested inside.
            If CheckBox184.Checked = True Or
            CheckBox183.Checked = True Or
            CheckBox182.Checked = True Or
            CheckBox181.Checked = True Or
            CheckBox180.Checked = True Or
            CheckBox179.Checked = True Or
            CheckBox178.Checked = True And "foi" <> pri(14) Then
                If "foi" <> pri(14) Then
                    parouno = "14"
                    ' pri(14) is marked before the lip lines are drawn.
                    pri(14) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("Lábios:", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If
        ' The teeth and gum findings start only while paginat is at most 62.
        If paginat <= 62 Then
            '###### 15  Dentes
            acabou(15) = "sim"
            ' Ten teeth and gum boxes are tested. This condition does not include pri(15), so the
            ' inner If alone stops a repeat on later calls.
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
                If "foi" <> pri(15) Then
                    parouno = "15"
                    ' pri(15) is marked before the first teeth line is drawn.
                    pri(15) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("Dentes e gengivas:", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If
        ' The throat answer starts only while paginat is at most 66.
        If paginat <= 66 Then
            '###### 16  Garganta
            acabou(16) = "sim"
            ' The throat answer is the combo's text. Empty text skips the drawing, but acabou(16)
            ' has already been set above, so the section still counts as reached.
            If ComboBox7.Text <> "" And "foi" <> pri(16) Then
                If "foi" <> pri(16) Then
                    parouno = "16"
                    pri(16) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' "Garganta" is followed directly by the chosen text on one row, and a blank
                    ' row is reserved below it, the same as for the trismus answer.
                    e.Graphics.DrawString("Garganta " + ComboBox7.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1

                End If
            End If
        End If
        ' The limit is a base plus one for every unchecked box, because each checked box prints
        ' one line. Here it is 56 + 14 = 70 minus the number checked. With 3 boxes checked the
        ' block starts only while paginat is below 67, so all its lines still fit.
        paradiminuir = 56
        If CheckBox198.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox197.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox196.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox195.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox194.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox193.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox104.Checked = False Then paradiminuir = paradiminuir + 1

        ' The second group of seven boxes adds to the same count, so the limit reflects all
        ' fourteen transpiration findings.
        If CheckBox203.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox202.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox201.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox200.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox199.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox192.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox103.Checked = False Then paradiminuir = paradiminuir + 1
        '##############################################
        If paginat < paradiminuir Then
            '###### 17 transpiração
            acabou(17) = "sim"
            ' Any of the fourteen transpiration boxes lets the section draw, and pri(17) inside
            ' decides whether it is new. With the counted limit, a block that starts is done by
            ' paginat 71 at the latest: 56 + 14 + 1.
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
            CheckBox103.Checked = True And "foi" <> pri(17) Then
                If "foi" <> pri(17) Then
                    parouno = "17"
                    ' pri(17) is marked before the heading is drawn.
                    pri(17) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("Transpiração:", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                End If
            End If
        End If
        ' The sleep answers start only while paginat is at most 68.
        If paginat <= 68 Then
            '###### 18  Dormir cedo
            acabou(18) = "sim"
            ' AndAlso makes the pri(18) test apply to the whole Or group in parentheses. The
            ' section needs at least one sleep answer and no earlier printing.
            If (TextBox6.Text <> "" Or _
            dormerapid.Text <> "" Or _
            comodorm.Text <> "") AndAlso "foi" <> pri(18) Then
                ' The bedtime answer takes its own row plus a blank row under it.
                If TextBox6.Text <> "" Then

                    parouno = "18"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' Whichever of the three answers prints first sets pri(18). Each branch sets
                    ' it, so any subset of filled answers marks the section as printed.
                    pri(18) = "foi"
                    e.Graphics.DrawString("A que horas costuma se deitar? " + TextBox6.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1

                End If
                ' The quick-sleep answer moves paginat once, before drawing. The next answer
                ' therefore follows on the very next row, with no blank row between them.
                If dormerapid.Text <> "" Then
                    parouno = "18"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    pri(18) = "foi"
                    e.Graphics.DrawString("Dorme rapidamente? " + dormerapid.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20

                End If
                If comodorm.Text <> "" Then
                    parouno = "18"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    pri(18) = "foi"
                    ' z is recomputed after the increment, so the sleep-quality answer has one
                    ' blank row above it. paginat moves once more after it is drawn.
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Como é teu sono? " + comodorm.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
            End If
        End If
        ' The dream answers start only while paginat is at most 65.
        If paginat <= 65 Then
            '###### 19 sonhos
            acabou(19) = "sim"
            ' Either dream answer lets the section draw. pri(19) is joined with AndAlso to the
            ' whole group.
            If (sonh.Text <> "" Or _
            comosaosonhos.Text <> "") AndAlso "foi" <> pri(19) Then
                If sonh.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"
                    ' paginat rises before z is computed, which leaves a blank row above the
                    ' "Sonha?" answer.
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Sonha? " + sonh.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
                ' The dream description goes on the current row with no blank above it, and
                ' paginat moves one row.
                If comosaosonhos.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Como são seus sonhos? " + comosaosonhos.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
            End If
        End If
        ' The appetite answers start only while paginat is at most 67.
        If paginat <= 67 Then
            '###### 20 tem bom apetite
            acabou(20) = "sim"
            ' Any of the three appetite combos lets the section draw, and pri(20) applies to the
            ' group as a whole.
            If (ComboBox14.Text <> "" Or _
            ComboBox15.Text <> "" Or _
            ComboBox16.Text <> "") AndAlso "foi" <> pri(20) Then
                If ComboBox14.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    ' Leaves a blank line before the appetite answer and another after it.
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' Trace from paginat 30: row 30 stays blank, the appetite answer is drawn on
                    ' row 31, and paginat ends at 33, leaving row 32 free below it.
                    e.Graphics.DrawString("Tem um bom apetite? " + ComboBox14.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
                If ComboBox15.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    ' Shares the row of the appetite answer in a second column at x 360. When the
                    ' appetite answer is empty it takes a row of its own.
                    If ComboBox14.Text = "" Then z = y + paginat * f9.GetHeight(e.Graphics) : paginat = paginat + 1
                    e.Graphics.DrawString("Come muito? " + ComboBox15.Text, f9, Brushes.Black, 360, z, New StringFormat)
                    linha = linha + 20
                End If
                ' The digestion note takes the row at the current paginat, at the left margin, and
                ' moves paginat one row.
                If ComboBox16.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Sobre apetite e digestão: " + ComboBox16.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
            End If
        End If
        ' The thirst answers start only while paginat is at most 66.
        If paginat <= 66 Then
            '###### 21 sede
            acabou(21) = "sim"
            ' Any of the three thirst combos lets the section draw, and pri(21) applies to the
            ' group.
            If (ComboBox17.Text <> "" Or _
            ComboBox18.Text <> "" Or _
            ComboBox20.Text <> "") AndAlso "foi" <> pri(21) Then
                If ComboBox17.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' This uses the same three-row layout as appetite: a blank row, the question
                    ' on the next row, then a free row below it.
                    e.Graphics.DrawString("Sente muita sede? " + ComboBox17.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
                If ComboBox18.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    ' Shares the row of the thirst answer in a second column at x 360. When the
                    ' thirst answer is empty it takes a row of its own.
                    If ComboBox17.Text = "" Then z = y + paginat * f9.GetHeight(e.Graphics) : paginat = paginat + 1
                    e.Graphics.DrawString("Bebe muito líquido? " + ComboBox18.Text, f9, Brushes.Black, 360, z, New StringFormat)
                    linha = linha + 20
                End If
                ' The thirst note goes on the current row at the left margin and takes one row.
                If ComboBox20.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Sobre a sede: " + ComboBox20.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
            End If
        End If
        ' The ear answers start only while paginat is at most 66.
        If paginat <= 66 Then
            '###### 22 ouvidos
            acabou(22) = "sim"
            ' Any of the three hearing fields lets the section draw, and pri(22) applies to the
            ' group.
            If (ComboBox22.Text <> "" Or _
            senteouvidu.Text <> "" Or _
            quesenteouvidos.Text <> "") AndAlso "foi" <> pri(22) Then
                If ComboBox22.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' This uses the same three-row layout as appetite and thirst: a blank row, the
                    ' question, then a free row.
                    e.Graphics.DrawString("Ouve bem? " + ComboBox22.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
                If senteouvidu.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    ' Shares the row of the hearing answer in a second column at inicio + 360.
                    ' When the hearing answer is empty it takes a row of its own.
                    If ComboBox22.Text = "" Then z = y + paginat * f9.GetHeight(e.Graphics) : paginat = paginat + 1
                    e.Graphics.DrawString("Sente algo nos ouvidos? " + senteouvidu.Text, f9, Brushes.Black, inicio + 360, z, New StringFormat)
                    linha = linha + 20
                End If
                If quesenteouvidos.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' The question about what is felt in the ears takes the current row at the
                    ' left margin and moves paginat one row.
                    e.Graphics.DrawString("O que sente nos ouvidos? " + quesenteouvidos.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
            End If
        End If
        ' The eyesight answers start only while paginat is at most 66.
        If paginat <= 66 Then
            '###### 23 olhos
            acabou(23) = "sim"
            ' Any of the three eyesight fields lets the section draw, and pri(23) applies to the
            ' group.
            If (ComboBox25.Text <> "" Or _
            algoolhos.Text <> "" Or _
            sentenosolhos.Text <> "") AndAlso "foi" <> pri(23) Then
                If ComboBox25.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' This uses the same three-row layout again: a blank row, the eyesight answer,
                    ' then a free row.
                    e.Graphics.DrawString("Enxerga bem? " + ComboBox25.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If

                If algoolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    ' Shares the row of the eyesight answer in a second column at x 360. When the
                    ' eyesight answer is empty it takes a row of its own.
                    If ComboBox25.Text = "" Then z = y + paginat * f9.GetHeight(e.Graphics) : paginat = paginat + 1
                    e.Graphics.DrawString("Sente algo nos olhos? " + algoolhos.Text, f9, Brushes.Black, 360, z, New StringFormat)
                    linha = linha + 20
                End If
                If sentenosolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' The eye-complaint description takes the current row at the left margin and
                    ' moves paginat one row.
                    e.Graphics.DrawString("O que sente nos olhos? " + sentenosolhos.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                End If
            End If
        End If
        ' Speech limit is 42 + 10 = 52 minus the number of checked boxes, one line per checked
        ' finding.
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

        ' With four speech boxes checked the limit is 48, so the block starts while paginat is at
        ' most 47. Any block that starts here is done by paginat 53: 42 + 10 + 1.
        If paginat < paradiminuir Then
            '###### 24 Fala

            acabou(24) = "sim"
            ' Any of the ten speech boxes lets the section draw. pri(24) is joined with AndAlso to
            ' the whole group, so there is no inner pri test in this section.
            If (CheckBox87.Checked = True Or
            CheckBox88.Checked = True Or
            CheckBox90.Checked = True Or
            CheckBox89.Checked = True Or
            CheckBox91.Checked = True Or
            CheckBox99.Checked = True Or
            CheckBox100.Checked = True Or
            CheckBox105.Checked = True Or
            CheckBox102.Checked = True Or
            CheckBox101.Checked = True) AndAlso "foi" <> pri(24) Then

                parouno = "24"
                ' pri(24) is marked before the heading is drawn.
                pri(24) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Fala:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox87.Checked = True Then
                    e.Graphics.DrawString("Fala incoerente", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox88.Checked = True Then
                    e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox90.Checked = True Then
                    e.Graphics.DrawString("Afonia súbita", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox89.Checked = True Then
                    e.Graphics.DrawString("Rouquidão", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox91.Checked = True Then
                    e.Graphics.DrawString("Chorosa, gemência", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox99.Checked = True Then
                    e.Graphics.DrawString("Fala muito e em voz alta ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox100.Checked = True Then
                    e.Graphics.DrawString("Fala pouco e em voz baixa", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox105.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz alta e forte ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox102.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz baixa e fraca ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox101.Checked = True Then
                    e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If
            End If
        End If
        ' Breathing limit is 55 + 17 = 72 minus the number of checked boxes, one line per checked
        ' finding.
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

        ' With two breathing boxes checked the limit is 70, so paginat 69 still starts the block.
        If paginat < paradiminuir Then
            '###### 25 respiração
            acabou(25) = "sim"
            ' Any of the seventeen breathing boxes lets the section draw, and pri(25) applies to
            ' the group as a whole.
            If (CheckBox96.Checked = True Or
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
            CheckBox206.Checked = True) AndAlso "foi" <> pri(25) Then
                parouno = "25"
                ' pri(25) is marked before drawing. From a start at p, k checked boxes end at
                ' paginat p + k + 2, plus one more row when CheckBox206 is among them.
                pri(25) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Respiração:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox96.Checked = True Then
                    e.Graphics.DrawString("Respiração fraca", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox148.Checked = True Then
                    e.Graphics.DrawString("Respiração ruidosa ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox147.Checked = True Then
                    e.Graphics.DrawString("Respiração forte e ruidosa ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox93.Checked = True Then
                    e.Graphics.DrawString("Respiração forçada ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox94.Checked = True Then
                    e.Graphics.DrawString("Tosse seca ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox98.Checked = True Then
                    e.Graphics.DrawString("Tosse rouca ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox97.Checked = True Then
                    e.Graphics.DrawString("Tosse clara ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox146.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox92.Checked = True Then
                    e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox205.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                ' This finding is drawn on two rows and advances paginat twice.
                If CheckBox206.Checked = True Then
                    e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox95.Checked = True Then
                    e.Graphics.DrawString("Falta de ar ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox151.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção fluida ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox150.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção branca ou amarela ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox149.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção esverdeada ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox208.Checked = True Then
                    e.Graphics.DrawString("Bronquite 'em crise'", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox207.Checked = True Then
                    e.Graphics.DrawString("Bronquite crônica", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

            End If
        End If
        ' Stool limit is 42 + 11 = 53 minus the number of checked boxes.
        paradiminuir = 42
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

        ' With three stool boxes checked the limit is 50. A block that starts is done by paginat
        ' 54: 42 + 11 + 1.
        If paginat < paradiminuir Then
            '###### 26 fezes
            acabou(26) = "sim"
            ' Any of the eleven stool boxes lets the section draw, and pri(26) applies to the
            ' group.
            If (CheckBox209.Checked = True Or
            CheckBox111.Checked = True Or
            CheckBox110.Checked = True Or
            CheckBox109.Checked = True Or
            CheckBox108.Checked = True Or
            CheckBox107.Checked = True Or
            CheckBox214.Checked = True Or
            CheckBox213.Checked = True Or
            CheckBox212.Checked = True Or
            CheckBox106.Checked = True Or
            CheckBox210.Checked = True) AndAlso "foi" <> pri(26) Then
                parouno = "26"
                pri(26) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Fezes:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox209.Checked = True Then
                    e.Graphics.DrawString("Fezes finas e consistentes ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox111.Checked = True Then
                    e.Graphics.DrawString("Diarréia com alimentos não digeridos ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox110.Checked = True Then
                    e.Graphics.DrawString("Fezes retidas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox109.Checked = True Then
                    e.Graphics.DrawString("Fezes finas com água ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox108.Checked = True Then
                    e.Graphics.DrawString("Fezes com muco ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox107.Checked = True Then
                    e.Graphics.DrawString("Fezes secas e duras", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox214.Checked = True Then
                    e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox213.Checked = True Then
                    e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox212.Checked = True Then
                    e.Graphics.DrawString("Fezes pegajosas como gelatina ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox106.Checked = True Then
                    e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox210.Checked = True Then
                    e.Graphics.DrawString("Fezes vermelhas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If
            End If
        End If
        ' Urine limit is 42 + 10 = 52 minus the number of checked boxes.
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

        ' With five urine boxes checked the limit is 47. A block that starts is done by paginat
        ' 53: 42 + 10 + 1.
        If paginat < paradiminuir Then
            '###### 27 Urina
            acabou(27) = "sim"
            ' Any of the ten urine boxes lets the section draw, and pri(27) applies to the group.
            If (CheckBox129.Checked = True Or
           CheckBox128.Checked = True Or
           CheckBox127.Checked = True Or
           CheckBox126.Checked = True Or
           CheckBox113.Checked = True Or
           CheckBox125.Checked = True Or
           CheckBox124.Checked = True Or
           CheckBox123.Checked = True Or
           CheckBox122.Checked = True Or
           CheckBox215.Checked = True) AndAlso "foi" <> pri(27) Then
                parouno = "27"
                pri(27) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Urina:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox129.Checked = True Then
                    e.Graphics.DrawString("Escura", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox128.Checked = True Then
                    e.Graphics.DrawString("Clara e abundante", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox127.Checked = True Then
                    e.Graphics.DrawString("Muita urina", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox126.Checked = True Then
                    e.Graphics.DrawString("Pouca urina", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox113.Checked = True Then
                    e.Graphics.DrawString("Urina escassa e amarela ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox125.Checked = True Then
                    e.Graphics.DrawString("Incontinência/solta ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox124.Checked = True Then
                    e.Graphics.DrawString("Com  sangue /retenção ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox123.Checked = True Then
                    e.Graphics.DrawString("Enurese noturna ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox122.Checked = True Then
                    e.Graphics.DrawString("Noctúria", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox215.Checked = True Then
                    e.Graphics.DrawString("Hematúria", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If
            End If
        End If
        ' Menstruation limit is 56 + 15 = 71 minus the number of checked boxes.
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

        ' With six menstruation boxes checked the limit is 65. A block that starts is done by
        ' paginat 72: 56 + 15 + 1.
        If paginat < paradiminuir Then
            '###### 28 Menstruação
            acabou(28) = "sim"
            ' Any of the fifteen menstruation boxes lets the section draw, and pri(28) applies to
            ' the group.
            If (CheckBox137.Checked = True Or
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
          CheckBox211.Checked = True) AndAlso "foi" <> pri(28) Then
                parouno = "28"
                pri(28) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Menstruação:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox137.Checked = True Then
                    e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox136.Checked = True Then
                    e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox249.Checked = True Then
                    e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox130.Checked = True Then
                    e.Graphics.DrawString("Hipomenorréia", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox132.Checked = True Then
                    e.Graphics.DrawString("Amenorréia ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox133.Checked = True Then
                    e.Graphics.DrawString("Dismenorréia 'cólicas'", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox218.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox135.Checked = True Then
                    e.Graphics.DrawString("Metrorragia, irregular ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox221.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox220.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox219.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox223.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox224.Checked = True Then
                    e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox225.Checked = True Then
                    e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox211.Checked = True Then
                    e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If
            End If
        End If
        ' Leucorrhoea limit is 67 + 5 = 72 minus the number of checked boxes.
        paradiminuir = 67
        If CheckBox227.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox226.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox228.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox222.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox131.Checked = False Then paradiminuir = paradiminuir + 1


        ' With one leucorrhoea box checked the limit is 71, and with all five it is 67. A block
        ' that starts is done by paginat 73.
        If paginat < paradiminuir Then
            '###### 29 Leucorréia
            acabou(29) = "sim"
            ' Any of the five leucorrhoea boxes lets the section draw, and pri(29) applies to the
            ' group.
            If (CheckBox227.Checked = True Or
          CheckBox226.Checked = True Or
          CheckBox228.Checked = True Or
          CheckBox222.Checked = True Or
          CheckBox131.Checked = True) AndAlso "foi" <> pri(29) Then
                parouno = "29"
                pri(29) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Leucorréia:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox227.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox226.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox228.Checked = True Then
                    e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox222.Checked = True Then
                    e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox131.Checked = True Then
                    e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If
            End If
        End If
        ' Hiccup, belching and vomiting limit is 63 + 9 = 72 minus the number of checked boxes.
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

        ' With all nine boxes checked the limit falls to 63. A block that starts is done by
        ' paginat 73.
        If paginat < paradiminuir Then
            '###### 30 soluço, arroto e vômito
            acabou(30) = "sim"
            ' Any of the nine hiccup, belching or vomiting boxes lets the section draw, and
            ' pri(30) applies to the group.
            If (CheckBox232.Checked = True Or
          CheckBox231.Checked = True Or
          CheckBox230.Checked = True Or
          CheckBox229.Checked = True Or
          CheckBox216.Checked = True Or
          CheckBox235.Checked = True Or
          CheckBox234.Checked = True Or
          CheckBox233.Checked = True Or
          CheckBox217.Checked = True) AndAlso "foi" <> pri(30) Then
                parouno = "30"
                pri(30) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Soluço, arroto e vômito:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox232.Checked = True Then
                    e.Graphics.DrawString("Soluço ruidoso e forte ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox231.Checked = True Then
                    e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox230.Checked = True Then
                    e.Graphics.DrawString("Arroto com cheiro ácido ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox229.Checked = True Then
                    e.Graphics.DrawString("Arroto com som alto ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox216.Checked = True Then
                    e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox235.Checked = True Then
                    e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox234.Checked = True Then
                    e.Graphics.DrawString("Vômito amarelo de sabor amargo ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox233.Checked = True Then
                    e.Graphics.DrawString("Vômito ácido e fétido ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox217.Checked = True Then
                    e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

            End If
        End If
        ' Smell limit is 66 + 6 = 72 minus the number of checked boxes.
        paradiminuir = 66
        If CheckBox241.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox240.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox239.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox238.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox237.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox236.Checked = False Then paradiminuir = paradiminuir + 1

        ' With all six smell boxes checked the limit is 66. A block that starts is done by paginat
        ' 73.
        If paginat < paradiminuir Then
            '###### 31 olfação
            acabou(31) = "sim"
            ' Any of the six smell boxes lets the section draw, and pri(31) applies to the group.
            If (CheckBox241.Checked = True Or
          CheckBox240.Checked = True Or
          CheckBox239.Checked = True Or
          CheckBox238.Checked = True Or
          CheckBox237.Checked = True Or
          CheckBox236.Checked = True) AndAlso "foi" <> pri(31) Then
                parouno = "31"
                pri(31) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Olfação:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If CheckBox241.Checked = True Then
                    e.Graphics.DrawString("Hálito fétido na boca", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox240.Checked = True Then
                    e.Graphics.DrawString("Hálito ácido ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox239.Checked = True Then
                    e.Graphics.DrawString("Cheiro de peixe ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox238.Checked = True Then
                    e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox237.Checked = True Then
                    e.Graphics.DrawString("Flatulência fétida ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox236.Checked = True Then
                    e.Graphics.DrawString("Catarro com sangue com cheiro fétido", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

            End If
        End If
        ' Vertigo limit is 42 + 6 = 48 minus the number of checked boxes.
        paradiminuir = 42
        If CheckBox245.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox242.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox204.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox243.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox244.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox251.Checked = False Then paradiminuir = paradiminuir + 1

        ' With two vertigo boxes checked the limit is 46. A block that starts is done by paginat
        ' 49, plus one row when the two-row finding is checked.
        If paginat < paradiminuir Then
            '###### 32 vertigens
            acabou(32) = "sim"
            ' Any of the six vertigo boxes lets the section draw, and pri(32) applies to the
            ' group.
            If (CheckBox245.Checked = True Or
        CheckBox242.Checked = True Or
        CheckBox204.Checked = True Or
         CheckBox243.Checked = True Or
        CheckBox244.Checked = True Or
        CheckBox251.Checked = True) AndAlso "foi" <> pri(32) Then
                parouno = "32"
                pri(32) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Vertigens:", f9, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                ' This finding is drawn on two rows and advances paginat twice.
                If CheckBox245.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox242.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox204.Checked = True Then
                    e.Graphics.DrawString("Tontura crônica com inicio gradual", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox243.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox244.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox251.Checked = True Then
                    e.Graphics.DrawString("Tontura aguda e forte com inicio subito", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If
            End If
        End If
        ' The pregnancy answer starts only while paginat is at most 66.
        If paginat <= 66 Then
            '###### 33 Está grávida?
            acabou(33) = "sim"
            ' The pregnancy answer is the combo's text. The inner pri(33) test stops it from
            ' printing again.
            If ComboBox31.Text <> "" And "foi" <> pri(33) Then
                If "foi" <> pri(33) Then

                    parouno = "33"
                    pri(33) = "foi"
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' Trace from paginat 40: the answer is drawn on row 40 and paginat ends at 42,
                    ' leaving row 41 blank.
                    e.Graphics.DrawString("Está grávida? " + ComboBox31.Text, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                    paginat = paginat + 1
                    ' The duration is printed only together with a pregnancy answer, on its own
                    ' row indented to x 300.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                        ' Continuing the trace, the duration is drawn on row 42 at x 300 and
                        ' paginat ends at 44.
                        e.Graphics.DrawString("Quanto tempo? " + TextBox20.Text, f9, Brushes.Black, 300, z, New StringFormat)
                        linha = linha + 20
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If
        ' The other-symptoms section starts only while paginat is at most 64.
        If paginat <= 64 Then
            '###### 34 Sintomas entre outros sintomas do paciente
            If "foi" <> pri(34) Then
                Dim sizef2 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)

                ' These two increments run whenever pri(34) is not yet set, even if the symptom
                ' list then turns out to be empty. The sections that follow therefore start two
                ' rows lower.
                paginat = paginat + 1
                z = paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                ' Keeps the other-symptoms section at least 9 line heights from the top of the
                ' drawing surface.
                If paginat < 9 Then paginat = 9
                ' acabou(34) is set inside the pri(34) test. On a call after the symptoms have
                ' printed, it keeps its earlier value.
                acabou(34) = "sim"
                ' pri(34) is set only when the list has rows. With an empty list it stays unset,
                ' and the section is entered again on later calls.
                If sintomaspaciente.Items.Count <> 0 Then
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""
                    ' The list is known to be non-empty here, so Item(0) exists.
                    If sintomaspaciente.Items.Item(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items.Item(0).SubItems(0).Text
                    End If
                    ' Rows after the first are added after ", ". With a single row the loop does
                    ' not run.
                    For b = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun + ", " + sintomaspaciente.Items.Item(b).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' One more row is added between the earlier spacing and the symptom paragraph.
                    paginat = paginat + 1

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' Reserves 10 lines for the joined symptom list, then adjusts by length. 300
                    ' characters give 10 + (3 - 1) = 12 lines; text under 90 characters gives 10 +
                    ' 2.
                    paginat = paginat + 10
                    idea = New RectangleF(e.MarginBounds.Left, z + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    idea2 = New RectangleF(e.MarginBounds.Left, z, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Outros sintomas: " + unir.Text, f9, sizef, strFormat, 50, 15)
                    ' The paragraph is drawn at z itself through idea2, with no extra drop below
                    ' the row top.
                    e.Graphics.DrawString("Outros sintomas: " + unir.Text, f9, Brushes.Black, idea2, strFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    If Int(Len(unir.Text) / 90) > 0 Then
                        paginat = paginat + (Int(Len(unir.Text) / 90) - 1)
                    Else
                        paginat = paginat + 2
                    End If

                End If
                ' Clears the scratch buffer whether or not any symptoms were listed.
                unir.Text = ""
            End If
        End If
        ' Face limit is 25 plus 26 counted boxes, 51 minus the number checked. The tongue and eye
        ' sections further down sit inside this If, so they are reached only when this limit
        ' passes.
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

        ' With five face boxes checked the limit is 46, so paginat 45 still starts the block. When
        ' this test fails, everything up to the matching End If is skipped, the tongue and MTC eye
        ' sections included.
        If paginat < paradiminuir Then
            '###### 35 fisiognomonia
            If paginat < 9 Then paginat = 9
            ' acabou(35) is set whenever the limit passes, whether or not any face box is checked.
            acabou(35) = "sim"
            ' Twenty-six face boxes are tested, in a different order from the one they print in.
            ' Any one checked lets the section draw, with pri(35) applied to the whole group.
            If (CheckBox67.Checked = True Or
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
          CheckBox80.Checked = True) AndAlso "foi" <> pri(35) Then
                ' zz2 is the row 24 lines below the heading row, taken as the row where the face
                ' picture ends. With paginat 10 here, zz2 is 34.
                zz2 = paginat + 24
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                ' pri(35) is marked before the picture and the heading are drawn.
                pri(35) = "foi"
                ' Using disposes the resource image as soon as it has been drawn. The picture sits
                ' at inicio + 300 on the heading row, so the findings run down its left side.
                Using imgFace As Image = My.Resources.face
                    e.Graphics.DrawImage(imgFace, inicio + 300, z)
                End Using
                ' The heading is drawn in f1 on the same row as the top of the picture.
                e.Graphics.DrawString("Fisiognomonia:", f1, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1

                If CheckBox67.Checked = True Then
                    e.Graphics.DrawString("Região 1 com edema", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If



                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If


                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If


                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If


                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                ' CheckBox80 prints between region 10 and the ears, although it is the last box in
                ' the condition above.
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If

                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                End If
                ' Pushes paginat past the face image when the list of findings was shorter than
                ' the picture.
                If paginat < zz2 Then paginat = zz2
            End If

            ' Tongue limit is 3 plus 47 counted boxes, 50 minus the number checked. This code runs
            ' only inside the face block's If.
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



            ' With ten tongue boxes checked the limit is 40.
            If paginat < paradiminuir Then
                '###### 36 língua
                acabou(36) = "sim"
                ' Forty-seven tongue boxes are tested. Any one checked lets the section draw, with
                ' pri(36) applied to the whole group.
                If (CheckBox4.Checked = True Or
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
              CheckBox63.Checked = True) AndAlso "foi" <> pri(36) Then


                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' paginat jumps by 2 here, so the first finding starts two rows below the
                    ' heading row rather than one.
                    paginat = paginat + 2
                    ' pri(36) is marked before the picture and the heading are drawn.
                    pri(36) = "foi"
                    ' zz1 is 20 rows below the first finding row, taken as the bottom of the
                    ' tongue picture. With paginat 30 before the jump, paginat is 32 here and zz1
                    ' is 52.
                    zz1 = paginat + 20

                    ' The tongue picture is drawn at inicio + 240 on the heading row, and Using
                    ' disposes it after drawing.
                    Using imgLingua As Image = My.Resources.lingua2
                        e.Graphics.DrawImage(imgLingua, inicio + 240, z)
                    End Using
                    ' The heading is drawn in f1 on the picture's top row.
                    e.Graphics.DrawString("Língua:", f1, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If



                    ' The coating findings follow the colour and region findings. They print in
                    ' the order of this list, not in the order of the box numbers.
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    ' Moves past the bottom of the tongue image when the findings list ended
                    ' higher than it.
                    If paginat < zz1 Then paginat = zz1

                End If
            End If
            ' Eye (MTC) limit is 33 plus 18 counted boxes, 51 minus the number checked. Like the
            ' tongue, it is nested inside the face block.
            paradiminuir = 33
            '###### 37 Olho segundo a mtc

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

            ' With four eye boxes checked the limit is 47. From a start at p, k findings end at
            ' paginat p + 16 + k, so a block that starts is done by paginat 66.
            If paginat < paradiminuir Then
                ' Keeps the eye section at least 9 line heights from the top of the drawing
                ' surface.
                If paginat < 9 Then paginat = 9
                acabou(37) = "sim"
                ' Eighteen eye boxes are tested. Any one checked lets the section draw, with
                ' pri(37) applied to the group.
                If (CheckBox1.Checked = True Or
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
              CheckBox252.Checked = True) AndAlso "foi" <> pri(37) Then

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' pri(37) is marked before the picture is drawn.
                    pri(37) = "foi"
                    paginat10 = paginat + 11



                    ' The iris image is drawn on the heading row. The jump of 14 lines after it
                    ' puts the list of findings below the picture rather than beside it.
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        e.Graphics.DrawImage(imgIris, inicio + 150, z)
                    End Using
                    paginat = paginat + 14
                    ' The heading is drawn after paginat jumped 14, but at the z computed before
                    ' the jump, so it sits on the picture's top row.
                    e.Graphics.DrawString("Olho segundo a MTC:", f1, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' The "Sinais dos olhos" subheading takes the first row below the picture.
                    ' Trace from paginat 20: the heading is on row 20, the subheading on row 34,
                    ' and the first finding on row 35.
                    e.Graphics.DrawString("Sinais dos olhos:", f9, Brushes.Black, inicio, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If


                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If


                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If

                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If

        ' Xi palpation limit is 59 plus 12 point pairs, 71 minus the number of points answered.
        ' Each answered pair prints exactly one line.
        paradiminuir = 59
        '###### 38 palpação pontos xi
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

        ' With four points answered the limit is 67. A block that starts is done by paginat 72: 59
        ' + 12 + 1.
        If paginat < paradiminuir Then
            '###### 38 palpação pontos xi
            acabou(38) = "sim"
            ' Any of the twenty-four buttons lets the section draw, and pri(38) applies to the
            ' group.
            If (RadioButton86.Checked = True Or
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
        RadioButton109.Checked = True) AndAlso "foi" <> pri(38) Then
                ' pri(38) is marked before the heading is drawn.
                pri(38) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Palpação pontos Xi:", f1, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                ' Each point has a superficial and a deep radio button. The pair prints one line
                ' naming whichever one is checked, and nothing if neither is.
                If RadioButton86.Checked = True Or _
                    RadioButton87.Checked = True Then
                    ' Within a pair only one branch runs. If RadioButton86 reads Checked the
                    ' superficial text prints, otherwise the deep one does, so each answered point
                    ' takes exactly one row.
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("P6 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the PC4 pair, RadioButton88 gives the superficial reading and RadioButton89
                ' the deep one. The pair prints one row when either is checked.
                If RadioButton88.Checked = True Or _
                RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the C6 pair, RadioButton90 is superficial and RadioButton91 is deep.
                If RadioButton90.Checked = True Or _
                RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("C6 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the BP8 pair, RadioButton92 is superficial and RadioButton93 is deep.
                If RadioButton92.Checked = True Or _
                RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the F6 pair, RadioButton94 is superficial and RadioButton95 is deep.
                If RadioButton94.Checked = True Or _
                RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("F6 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the R5 pair, RadioButton96 is superficial and RadioButton97 is deep.
                If RadioButton96.Checked = True Or _
                RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("R5 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the IG7 pair, RadioButton98 is superficial and RadioButton99 is deep.
                If RadioButton98.Checked = True Or _
                RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the TA7 pair, RadioButton100 is superficial and RadioButton101 is deep.
                If RadioButton100.Checked = True Or _
                RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the ID6 pair, RadioButton102 is superficial and RadioButton103 is deep.
                If RadioButton102.Checked = True Or _
                RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the E34 pair, RadioButton104 is superficial and RadioButton105 is deep.
                If RadioButton104.Checked = True Or _
                RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("E34 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' In the VB36 pair, RadioButton106 is superficial and RadioButton107 is deep.
                If RadioButton106.Checked = True Or _
                RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' The B63 pair is the last Xi point. RadioButton108 is superficial and
                ' RadioButton109 is deep.
                If RadioButton108.Checked = True Or _
                RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B63 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If
        ' Shu palpation limit is 59 + 12 = 71 minus the number of points answered, one line per
        ' answered pair.
        paradiminuir = 59
        If RadioButton61.Checked = False And _
        RadioButton63.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton62.Checked = False And _
        RadioButton64.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton65.Checked = False And _
        RadioButton66.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton68.Checked = False And _
        RadioButton69.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton76.Checked = False And _
        RadioButton77.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton74.Checked = False And _
        RadioButton75.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton72.Checked = False And _
        RadioButton73.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton70.Checked = False And _
        RadioButton71.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton84.Checked = False And _
        RadioButton85.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton82.Checked = False And _
        RadioButton83.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton80.Checked = False And _
       RadioButton81.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton78.Checked = False And _
         RadioButton79.Checked = False Then paradiminuir = paradiminuir + 1
        ' With six Shu points answered the limit is 65. A block that starts is done by paginat 72.
        If paginat < paradiminuir Then
            '###### 39 palpação pontos shu
            acabou(39) = "sim"
            ' Any of the twenty-four Shu buttons lets the section draw, and pri(39) applies to the
            ' group.
            If (RadioButton61.Checked = True Or _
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
           RadioButton79.Checked = True) AndAlso "foi" <> pri(39) Then
                ' pri(39) is marked before the heading is drawn.
                pri(39) = "foi"

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Palpação pontos Shu:", f1, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                ' Each Shu point is a superficial/deep pair and prints one line only when one of
                ' the two is checked.
                If RadioButton61.Checked = True Or _
                    RadioButton63.Checked = True Then
                    ' Points print in the order B13, B14, B15, B20, B18, B23, B25, B22, B27, B21,
                    ' B19, B28. This follows the button pairs listed above, not the point numbers.
                    ' The first button of each pair is the superficial reading.
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B13 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' The B14 pair is RadioButton62 and RadioButton64, interleaved with the numbers of
                ' the B13 pair.
                If RadioButton62.Checked = True Or _
                RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B14 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton65.Checked = True Or _
                RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B15 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton68.Checked = True Or _
                RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B20 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                ' The B18 pair, RadioButton76 and RadioButton77, prints before the lower-numbered
                ' pairs 74, 72 and 70.
                If RadioButton76.Checked = True Or _
                RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B18 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton74.Checked = True Or _
                RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B23 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton72.Checked = True Or _
                RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B25 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton70.Checked = True Or _
                RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B22 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton84.Checked = True Or _
               RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B27 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton82.Checked = True Or _
               RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B21 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
                If RadioButton80.Checked = True Or _
              RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B19 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton78.Checked = True Or _
                RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("B28 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If
        ' Mo palpation limit is 59 + 12 = 71 minus the number of points answered, one line per
        ' answered pair.
        paradiminuir = 59
        If RadioButton128.Checked = False And _
        RadioButton129.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton130.Checked = False And _
        RadioButton131.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton132.Checked = False And _
        RadioButton133.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton152.Checked = False And _
        RadioButton153.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton154.Checked = False And _
        RadioButton155.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton156.Checked = False And _
        RadioButton157.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton158.Checked = False And _
        RadioButton159.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton160.Checked = False And _
        RadioButton161.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton162.Checked = False And _
        RadioButton163.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton164.Checked = False And _
        RadioButton165.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton166.Checked = False And _
        RadioButton167.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton168.Checked = False And _
        RadioButton169.Checked = False Then paradiminuir = paradiminuir + 1
        ' With all twelve Mo points answered the limit is 59. A block that starts is done by
        ' paginat 72.
        If paginat < paradiminuir Then
            '###### 40 palpação de Mo
            acabou(40) = "sim"
            ' Any of the twenty-four Mo buttons lets the section draw, and pri(40) applies to the
            ' group.
            If (RadioButton128.Checked = True Or _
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
           RadioButton169.Checked = True) AndAlso "foi" <> pri(40) Then
                ' pri(40) is marked before drawing. This also stops the later Mo block, which
                ' tests the same mark, from printing the list again.
                pri(40) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Palpação pontos Mo:", f1, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                ' Each Mo point is a superficial/deep pair and prints one line only when one of
                ' the two is checked.
                If RadioButton128.Checked = True Or _
                RadioButton129.Checked = True Then
                    ' Mo points print as P1, VC17, VC14, F13, F14, VB25, E25, VC5, VC4, VC12,
                    ' VB24, VC3. In each pair the lower-numbered button is the superficial
                    ' reading.
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If


                If RadioButton130.Checked = True Or _
                RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton132.Checked = True Or _
                RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If


                ' The F13 pair jumps from RadioButton133 to RadioButton152 and RadioButton153.
                If RadioButton152.Checked = True Or _
                RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If


                If RadioButton154.Checked = True Or _
                RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton156.Checked = True Or _
                RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton158.Checked = True Or _
                RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton160.Checked = True Or _
                RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton162.Checked = True Or _
                RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton164.Checked = True Or _
                RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton166.Checked = True Or _
                RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton168.Checked = True Or _
                RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If


        ' Left pulse limit is 59 + 6 = 65 minus the number of organs whose strength was chosen.
        ' Only the strength pairs lower it, because each organ prints at most one line.
        paradiminuir = 59
        '###### 41 Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório:
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton8.Checked = False And RadioButton9.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton10.Checked = False And RadioButton11.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton23.Checked = False And RadioButton24.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton21.Checked = False And RadioButton22.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton19.Checked = False And RadioButton20.Checked = False Then paradiminuir = paradiminuir + 1

        ' With strength chosen for three organs the limit is 62. Each organ prints at most one
        ' line, so a block that starts is done by paginat 66.
        If paginat < paradiminuir Then
            '###### 41 Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório:
            acabou(41) = "sim"
            ' Any strength or rate button lets the section draw, and pri(41) applies to the group
            ' as a whole.
            If (RadioButton1.Checked = True Or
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
          RadioButton16.Checked = True) AndAlso "foi" <> pri(41) Then
                ' pri(41) is marked before the heading is drawn.
                pri(41) = "foi"
                ' Leaves a blank line above the pulse heading.
                paginat = paginat + 1
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                ' Trace from paginat 50: row 50 stays blank, the heading is on row 51 and the
                ' first organ line on row 52. With three organ lines, paginat ends at 55 and the
                ' next section starts on row 55 with no blank row.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", f1, Brushes.Black, inicio, z, New StringFormat)
                linha = linha + 20

                'Intestino delgado
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    ' Here z is computed right before drawing and paginat moves after it. Each
                    ' organ line takes the next free row, with no blank row between organs.
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If


                'Vesícula biliar
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If
                'Bexiga
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                'Coração
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If


                'Fígado
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If


                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If


                'Rim
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1

                End If

                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

            End If
        End If

        ' Right pulse limit is 59 + 6 = 65 minus the number of organs whose strength was chosen,
        ' one line per organ.
        paradiminuir = 59
        '###### 42 Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório:
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton36.Checked = False And RadioButton37.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton34.Checked = False And RadioButton35.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton53.Checked = False And RadioButton54.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton51.Checked = False And RadioButton52.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton49.Checked = False And RadioButton50.Checked = False Then paradiminuir = paradiminuir + 1


        ' With strength chosen for all six right-side organs the limit is 59. A block that starts
        ' is done by paginat 66.
        If paginat < paradiminuir Then
            acabou(42) = "sim"
            ' Any strength or rate button on the right side lets the section draw, and pri(42)
            ' applies to the group.
            If (RadioButton38.Checked = True Or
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
              RadioButton46.Checked = True) AndAlso "foi" <> pri(42) Then

                ' pri(42) is marked before drawing. The layout follows the left pulse: a blank
                ' row, the heading, then one row per organ line with no blank rows between them.
                pri(42) = "foi"
                ' Leaves a blank line above the pulse heading.
                paginat = paginat + 1
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", f1, Brushes.Black, inicio, z, New StringFormat)
                linha = linha + 20
                'Intestino grosso
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If
                'Estômago
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                'Triplo aquecedor
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                'Pulmão
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                'Baço
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If


                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                'Pericárdio
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If


                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                End If

            End If
        End If
        '#############################################################
        '###### 40
        If paginat <= 55 Then

            ' This second Mo block uses a fixed limit of 55 and shares pri(40) with the counted
            ' block above, so the Mo points print at most once per record. It also sets acabou(40)
            ' under its own limit.
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or _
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
           RadioButton169.Checked = True) AndAlso "foi" <> pri(40) Then
                ' pri(40) is marked before drawing, as in the first Mo block.
                pri(40) = "foi"
                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                e.Graphics.DrawString("Palpação pontos Mo:", f1, Brushes.Black, inicio, z, New StringFormat)

                z = y + paginat * f9.GetHeight(e.Graphics)
                paginat = paginat + 1
                If RadioButton128.Checked = True Or _
                RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If


                If RadioButton130.Checked = True Or _
                RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton132.Checked = True Or _
                RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If


                If RadioButton152.Checked = True Or _
                RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If


                If RadioButton154.Checked = True Or _
                RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton156.Checked = True Or _
                RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton158.Checked = True Or _
                RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton160.Checked = True Or _
                RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton162.Checked = True Or _
                RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton164.Checked = True Or _
                RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton166.Checked = True Or _
                RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If

                If RadioButton168.Checked = True Or _
                RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", f9, Brushes.Black, inicio, z, New StringFormat)

                        z = y + paginat * f9.GetHeight(e.Graphics)
                        paginat = paginat + 1
                    End If
                End If
            End If
        End If

        '###### 44 Diagnóstico, objetivo e conduta
        acabouTudo = "sim"
        ' acabouTudo stays "sim" only if every section from 7 through 41 set acabou on this or an
        ' earlier run. The first section not yet reached ends the scan.
        For ppf = 7 To 41
            If acabou(ppf) <> "sim" Then
                acabouTudo = "nao"
                Exit For
            End If
        Next
        ' Each treatment point takes one line, so the limit shrinks by the number of points. With
        ' 10 points the block starts only while paginat is below 39.
        paradiminuir = 49 - pontostratado.Items.Count
        ' The diagnosis block also needs every earlier section reached, so it never lands above a
        ' section that is still waiting for room.
        If paginat < paradiminuir And acabouTudo = "sim" Then
            ' Leaves one blank line above the diagnosis heading.
            paginat = paginat + 1
            ' The diagnosis heading goes on the row after the blank.
            z = y + paginat * f9.GetHeight(e.Graphics)
            ' acabou(44) is set every time this block is entered, including on calls after pri(44)
            ' was set.
            acabou(44) = "sim"
            ' pri(44) is set before anything is drawn, so the block counts as drawn even when
            ' every field is empty. The ear points and the chiropractic line need pri(44) = "foi"
            ' before they can run.
            If pri(44) <> "foi" Then

                pri(44) = "foi"
                ' The diagnosis heading prints only when at least one of the three diagnosis boxes
                ' has text. With all three empty, the block moves straight on to the objectives.
                If DIAG.Text <> "" Or _
                DIAG2.Text <> "" Or _
                    DIAGYINYANG.Text <> "" Then

                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", f1, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' Each diagnosis text is drawn into a margin-wide rectangle starting at z, so
                    ' it wraps as needed. The rows it takes come from the fixed reservation below,
                    ' not from a measured height.
                    If DIAG.Text <> "" Then
                        rect = New RectangleF(e.MarginBounds.Left, z, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG.Text, f9, sizef, strFormat, 50, 15)
                        e.Graphics.DrawString("- " + DIAG.Text, f9, Brushes.Black, rect, strFormat)
                        linha = linha + 20
                        ' Each diagnosis text reserves 3 lines whatever its length; the yin-yang
                        ' text reserves 2.
                        paginat = paginat + 3


                        z = y + paginat * f9.GetHeight(e.Graphics)
                    End If
                    ' The second diagnosis starts three rows below the first, or directly under
                    ' the heading when DIAG is empty.
                    If DIAG2.Text <> "" Then

                        rect = New RectangleF(e.MarginBounds.Left, z, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG2.Text, f9, sizef, strFormat, 50, 15)
                        e.Graphics.DrawString("- " + DIAG2.Text, f9, Brushes.Black, rect, strFormat)
                        linha = linha + 20
                        paginat = paginat + 3
                        z = y + paginat * f9.GetHeight(e.Graphics)
                    End If

                    ' The yin-yang diagnosis comes last and reserves two rows.
                    If DIAGYINYANG.Text <> "" Then
                        rect = New RectangleF(e.MarginBounds.Left, z, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAGYINYANG.Text, f9, sizef, strFormat, 50, 15)
                        e.Graphics.DrawString("- " + DIAGYINYANG.Text, f9, Brushes.Black, rect, strFormat)
                        linha = linha + 20
                        paginat = paginat + 2
                        z = y + paginat * f9.GetHeight(e.Graphics)
                    End If


                End If
                ' Leaves one blank line between the diagnosis and the objective.
                paginat = paginat + 1
                z = y + paginat * f9.GetHeight(e.Graphics)
                ' acabouTudo is already "sim" inside this block, so the test reduces to whether at
                ' least one of the three objective boxes has text.
                If obje1.Text <> "" Or obje2.Text <> "" Or _
                    objeyinyang.Text <> "" And acabouTudo = "sim" Then
                    ' Trace with all three objectives filled: the heading is on row p, obje1
                    ' starts on row p + 1, obje2 on row p + 4, and the yin-yang objective on row p
                    ' + 7. paginat ends at p + 9.
                    e.Graphics.DrawString("Objetivo:", f1, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    If obje1.Text <> "" Then
                        rect = New RectangleF(e.MarginBounds.Left, z, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje1.Text, f9, sizef, strFormat, 50, 15)
                        e.Graphics.DrawString("- " + obje1.Text, f9, Brushes.Black, rect, strFormat)
                        linha = linha + 20
                        ' Each objective text reserves 3 lines whatever its length; the yin-yang
                        ' objective reserves 2.
                        paginat = paginat + 3


                        z = y + paginat * f9.GetHeight(e.Graphics)
                    End If
                    If obje2.Text <> "" Then
                        rect = New RectangleF(e.MarginBounds.Left, z, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje2.Text, f9, sizef, strFormat, 50, 15)
                        e.Graphics.DrawString("- " + obje2.Text, f9, Brushes.Black, rect, strFormat)
                        linha = linha + 20
                        paginat = paginat + 3
                        z = y + paginat * f9.GetHeight(e.Graphics)

                    End If

                    If objeyinyang.Text <> "" Then
                        rect = New RectangleF(e.MarginBounds.Left, z, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + objeyinyang.Text, f9, sizef, strFormat, 50, 15)
                        e.Graphics.DrawString("- " + objeyinyang.Text, f9, Brushes.Black, rect, strFormat)
                        linha = linha + 20
                        paginat = paginat + 2
                        z = y + paginat * f9.GetHeight(e.Graphics)
                    End If

                End If
                ' Count - 1 >= 0 means the list has at least one row.
                If pontostratado.Items.Count - 1 >= 0 And acabouTudo = "sim" Then

                    ' Leaves one blank line above the treatment heading.
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' The treatment heading is drawn in f1 after a blank row, and paginat moves
                    ' one row so the first point starts under it.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", f1, Brushes.Black, inicio, z, New StringFormat)
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)

                    ' Each row prints columns 0, 1 and 2 joined by " - ", so every row needs three
                    ' subitems. Rows whose first column is empty are skipped and take no line.
                    For ppf11 = 0 To pontostratado.Items.Count - 1
                        ' Rows with an empty first column are skipped without using a row, so
                        ' paginat grows only by the rows actually drawn.
                        If pontostratado.Items.Item(ppf11).SubItems(0).Text <> "" Then
                            ' Example: a row holding "VB20", "agulha" and "20 min" prints as "VB20
                            ' - agulha - 20 min" on one row at inicio.
                            e.Graphics.DrawString(pontostratado.Items.Item(ppf11).SubItems(0).Text + " - " + pontostratado.Items.Item(ppf11).SubItems(1).Text + " - " + pontostratado.Items.Item(ppf11).SubItems(2).Text, f9, Brushes.Black, inicio, z, New StringFormat)
                            paginat = paginat + 1
                            z = y + paginat * f9.GetHeight(e.Graphics)
                        End If
                    Next
                End If

            End If

        End If

        ' Ear points follow only after the diagnosis block has been drawn and sections 7 to 41
        ' were all reached.
        If paginat < 65 And acabouTudo = "sim" And pri(44) = "foi" Then
            ' z is taken at the current paginat without y, which is 0 here, so it matches the
            ' other rows. It is recomputed before anything is drawn.
            z = paginat * f9.GetHeight(e.Graphics)
            ' acabou(43) is set whenever this block is entered. The consent scan over sections 7
            ' to 45 needs it.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then
                ' pri(43) is marked before the query runs. A query that returns no rows still
                ' counts as printed and is not run again on later calls.
                pri(43) = "foi"

                '#########################
                ' Imprimir Pontos Auriculares
                Dim pontors As String = ""
                ' The connection oDB is closed and AbrirBanco is called again before
                ' CarregarDataSet runs the query into oDataTable.
                oDB.Close()

                ' AbrirBanco is called after oDB.Close, so the query below runs on a connection
                ' opened afresh.
                AbrirBanco()

                Dim pontorsc As String = ""
                ' Selects the points whose nome starts with TextBox1's text and whose busca equals
                ' tud.Text, sorted by ponto. Single quotes are doubled so that an apostrophe in
                ' either box stays inside the SQL string literal.
                pontorsc = " SELECT * FROM auricula  WHERE nome LIKE '" + Replace(TextBox1.Text, "'", "''") + "%'  AND busca = '" + Replace(tud.Text, "'", "''") + "' ORDER BY ponto "
                ' The loop below reads oDataTable right after this call.
                CarregarDataSet(pontorsc)
                unun = ""
                ' ppj counts the rows taken so far. Only row 1 starts the list without a
                ' separator.
                ppj = 1
                ' Builds "p1, p2, p3" from the ponto column. The first row starts the list and
                ' every later row is added after ", ".
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If ppj = 1 Then
                            ' The first ponto value starts the list. Three rows with ponto values
                            ' A, B and C give "A, B, C".
                            unun = oDataRow("ponto")
                        End If

                        If ppj <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        ppj = ppj + 1
                    End If
                Next

                ' unir receives the joined points, so the draw call and the length estimate read
                ' the same text.
                unir.Text = unun
                ' No matching rows leaves unun empty, and then nothing is drawn and no lines are
                ' used.
                If unun <> "" Then
                    ' A blank row is left, the paragraph starts 8 units below the next row's top,
                    ' and paginat moves one more row before the length estimate is added.
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    idea = New RectangleF(e.MarginBounds.Left, z + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " + unir.Text, f9, sizef, strFormat, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " + unir.Text, f9, Brushes.Black, idea, strFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' Same wrap estimate as the other joined lists; text under 90 characters
                    ' reserves 5 lines.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' 200 characters add Int(2.2) = 2 rows, while shorter text reserves 5.
                        paginat = paginat + Int(Len(unir.Text) / 90)
                    Else
                        paginat = paginat + 5
                    End If

                End If
                ' Clears the scratch buffer whether or not any ear points were found.
                unir.Text = ""
                '#########################

            End If
        End If
        '###### 45 quiropraxia - executar a técnica nas vértebras
        If paginat <= 66 And acabouTudo = "sim" And pri(44) = "foi" Then
            ' unun is emptied before and after this section, so the vertebra list never carries
            ' over text from the ear points.
            unun = ""
            ' acabou(45) marks that the flow reached this section. The consent scan over sections
            ' 7 to 45 requires it.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then

                ' pri(45) is marked before the list is checked, so an empty vertebra list also
                ' counts as done.
                pri(45) = "foi"
                ' Count - 1 >= 0 means at least one vertebra is listed.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first vertebra is always taken; later rows with an empty first column
                    ' are skipped.
                    unun = Listquiro.Items.Item(0).SubItems(0).Text
                    ' Later rows with an empty first column are skipped, and each kept row is
                    ' added after ", ".
                    For ppf51 = 1 To Listquiro.Items.Count - 1

                        If Listquiro.Items.Item(ppf51).SubItems(0).Text <> "" Then
                            unun = unun + ", " + Listquiro.Items.Item(ppf51).SubItems(0).Text
                        End If
                    Next
                    ' A blank row is left, the line goes on the next row, and paginat ends one row
                    ' below it.
                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' The line is drawn at a point, so the whole vertebra list stays on a single
                    ' row.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " + unun, f9, Brushes.Black, inicio, z, New StringFormat)
                    linha = linha + 20
                End If
            End If
            ' unun is cleared again whether or not the list printed.
            unun = ""
        End If
        '#########################
        '###### 46 Eu, __________
        If paginat <= 55 And acabouTudo = "sim" Then
            ' acabou(46) marks that the consent block was reached. It lies outside the 7 to 45
            ' scan below.
            acabou(46) = "sim"
            fim3 = "sim"
            ' The consent block needs every section from 7 through 45 marked as reached, not only
            ' the ones up to 41.
            For ppfi = 7 To 45
                ' The first unreached section ends the scan with fim3 set to "nao", and the
                ' consent text then waits for a later call.
                If acabou(ppfi) <> "sim" Then
                    fim3 = "nao"
                    Exit For
                End If
            Next
            If fim3 = "sim" Then
                If pri(46) <> "foi" Then
                    ' pula is set to "nao" when the consent text starts printing.
                    pula = "nao"
                    ' pri(46) is marked before drawing, so the consent text prints once per
                    ' record.
                    pri(46) = "foi"
                    ' Leaves two blank lines above the consent text.
                    paginat = paginat + 2
                    z = y + paginat * f9.GetHeight(e.Graphics)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    ' The consent wording is three fixed rows. The extra spaces in the second row
                    ' pad it toward the width of the other two.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", f9, Brushes.Black, inicio, z, New StringFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", f9, Brushes.Black, inicio, z, New StringFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    paginat = paginat + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", f9, Brushes.Black, inicio, z, New StringFormat)

                    ' Leaves room under the consent text before the place and date line.
                    paginat = paginat + 4
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' The place and date blanks sit four empty rows below the last consent row.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", f9, Brushes.Black, inicio, z, New StringFormat)
                    z = y + paginat * f9.GetHeight(e.Graphics)

                    ' Leaves six lines of space for the handwritten signature above the signature
                    ' rule.
                    paginat = paginat + 6

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' The width is measured with f9 and a layout width equal to the page width,
                    ' the same width the centering formula uses.
                    tamanhoString = e.Graphics.MeasureString("_______________________", f9, e.PageBounds.Width)
                    ' Centers the text across the full page: x = (page width - text width) / 2. A
                    ' page 850 wide and text 170 wide give x = 340.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("_______________________", f9, Brushes.Black, x, z, New StringFormat)

                    paginat = paginat + 1
                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' The caption is measured in the same way and placed on the row directly under
                    ' the signature rule.
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", f9, e.PageBounds.Width)
                    ' Centers the caption under the signature line with the same page-width
                    ' formula.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", f9, Brushes.Black, x, z, New StringFormat)

                    z = y + paginat * f9.GetHeight(e.Graphics)
                    ' paginat ends one row below the caption.
                    paginat = paginat + 1
                End If

            End If
        End If
        '#########################
        PaginaAtual = 8
        ' Footer rule 10 units above MarginBounds.Bottom. The date and the page label sit on the
        ' bottom margin line, and the label starts 50 units left of the right margin.
        e.Graphics.DrawLine(pen1, inicio, fim2 - 10, fim, fim2 - 10)
        ' The date is taken when the page is drawn, so a reprint shows the day of printing.
        Data1 = FormatDateTime(Date.Now, DateFormat.ShortDate)
        ' rodinha supplies the text in front of the print date. It is set outside this handler.
        e.Graphics.DrawString(rodinha + " -- Data da impressão " + Data1, fn, Brushes.Black, inicio, fim2, New StringFormat)
        ' The page number is fixed text and does not read PaginaAtual.
        e.Graphics.DrawString("Página : 8", fn, Brushes.Black, fim - 50, fim2, New StringFormat)
        ' PaginaAtual is left one past this page's number.
        PaginaAtual = PaginaAtual + 1
        ' The pen, fonts and string formats created at the top are disposed here, after the last
        ' draw call that uses them.
        pen1.Dispose()
        f9.Dispose()
        f1.Dispose()
        ft.Dispose()
        ft2.Dispose()
        f9t.Dispose()
        fn.Dispose()
        font6.Dispose()
        strFormat.Dispose()
        strFormat2.Dispose()
        fmt.Dispose()




    End Sub

End Class
