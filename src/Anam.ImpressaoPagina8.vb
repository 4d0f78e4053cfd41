Imports CloudToolkitN6
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws page 8 of the intake form. The page is laid out in rows. The local x is the current
    ''' row, and each section draws only while x is below that section's limit. acabou(n) = "sim"
    ''' records that section n was reached with room to spare. pri(n) = "foi" records that it was
    ''' drawn, so a later call skips it. Most list sections also store their number in parouno when
    ''' they draw. This method never resets acabou, pri or parouno, and it never sets
    ''' e.HasMorePages.
    ''' </summary>
    Private Sub pdd8_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' One trimming format serves every rectangle draw in the method: the pain list, the
        ' follow-up answer, other symptoms, the three diagnosis lines, the three objective lines
        ' and the ear points. It is created on each call and disposed with the fonts and pen at
        ' the end, so its settings do not carry over between calls. The inline New StringFormat()
        ' objects passed to point draws further down are separate instances with default settings.
        Dim sfWordTrim As New System.Drawing.StringFormat
        ' Used only with rectangle draws. When text overruns the rectangle it is cut at the last
        ' whole word, not mid-word.
        sfWordTrim.Trimming = StringTrimming.Word
        Dim textoRich As String = RichTextBox1.Text
        Dim linesPerPage As Single = 0
        ' yPos is the pixel top of the row about to be drawn. In the sections below it is
        ' recomputed from x as topMargin plus x times the fntHeader height, so the two must move
        ' together. Raising x without recomputing yPos makes the next draw land on the old row.
        Dim yPos As Single = 0
        ' Row counter in units of one fntHeader line. Every section compares it with its limit
        ' before drawing and raises it for each row it uses. It starts at 0 on every call.
        Dim x As Integer = 0
        Dim intFreeWidth, intFreeHeight As Integer

        'definir o retangulo (tamanho da folha)
        Dim rectPrintingArea As RectangleF
        ' recupera o mnarginbounds da pagina
        Dim rectMarginBounds As Rectangle = e.MarginBounds
        'definir a margem esquerda
        Dim leftMargin As Single = rectMarginBounds.Left
        ' topMargin is 0, so every row position is measured from the top of the drawing surface,
        ' not from MarginBounds.Top. Row r sits at r * line height. If GetHeight returned 15, row
        ' 20 would land at y = 300.
        Dim topMargin As Single = 0
        'definir o lado direito
        Dim rightMargin As Single = rectMarginBounds.Right
        ' The footer hangs off the bottom margin: a rule 10 units above it, and the print-date and
        ' page-number text at it. With MarginBounds top 100 and height 900, bottomMargin is 1000,
        ' the rule sits at y 990 and the footer text starts at y 1000, below the margin box.
        Dim bottomMargin As Single = rectMarginBounds.Bottom
        Dim intPrintHeightMoving As Point = rectMarginBounds.Location
        Dim cursor As String = intPrintHeightMoving.X.ToString
        intFreeHeight = rectMarginBounds.X
        'definir alinhamento para o format flag (centro)
        Dim sfFormatFlags As New System.Drawing.StringFormat
        sfFormatFlags.Alignment = StringAlignment.Center
        'Definir uma pen (caneta)
        Dim rectPen As Pen = New Pen(Color.Black, 1)

        'definir o linestring no minimo para 1
        Dim intLineString As Single = 0

        ' definir o font usado para impressão
        Dim fntHeader As New System.Drawing.Font("Arial", 9, FontStyle.Bold)
        ' The section titles of the physical exam, palpation, pulse, diagnosis, objective and
        ' treatment blocks use this larger underlined font, but every row advance uses fntHeader's
        ' height. A title therefore sits in a row sized for the 9-point font, and the row below it
        ' starts one fntHeader height lower, not one fntBigHeader height.
        Dim fntBigHeader As New System.Drawing.Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fntTitulix As New System.Drawing.Font("Arial", 15, FontStyle.Bold)
        Dim fntTitul As New System.Drawing.Font("Arial", 15, FontStyle.Underline)


        Dim fntHeader2 As New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        ' Eight-point regular face used for the two footer strings: the rodinha text with the
        ' print date on the left, and the page label 50 units left of the right margin.
        Dim fntHeader3 As New System.Drawing.Font("Arial", 8)

        ' fntPage's height serves only the opening position and the lines-per-page figure. Every
        ' section below measures its rows with fntHeader instead. With x at 0 the opening yPos is
        ' 0 whatever this font's height is.
        Dim fntPage As New System.Drawing.Font("Arial", 9)

        linha = 700
        rectPrintingArea = New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        '------------------------------------------------------------------------------------------------------------
        'tam folha --> sizeF(largura,altura)
        Dim poly As New System.Drawing.SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim rect As New Rectangle
        rect = e.MarginBounds

        Dim rectHeight As Integer = rect.Height
        Dim rectY As Integer = rect.Top

        Dim rectHeightWithMargin As Integer = rectHeight - rectY

        Dim mHeigher As Integer = rectHeightWithMargin - e.MarginBounds.Bottom
        '------
        Dim rectX As Integer = rect.Left
        Dim rectWidth As Integer = rect.Width
        Dim rectWidthWithMargins As Integer = rectWidth - rectX

        Dim mWidth As Integer = rectWidthWithMargins - e.MarginBounds.Right


        '
        'novo rect (P,P,L,A) 
        Dim rectLMH As New System.Drawing.RectangleF(0, 0, mWidth, mHeigher)

        '
        'fmt (fitblackbox) - Noclip | lineLimit (Mostrar pontos no final)
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)

        ' define quantidade de linhas   / Quantidade de linhas 
        linesPerPage = e.MarginBounds.Height / fntPage.GetHeight(e.Graphics) - 9
        linha = linha + 2
        '
        yPos = x * fntPage.GetHeight(e.Graphics)
        'Start Page 1



        If x <= 60 Then
            ' x is still 0 here, so the x <= 60 guard always passes and acabou(7) is always set on
            ' entry.
            acabou(7) = "sim"
            ' The empty Then branch works as a negation, a pattern used throughout this method.
            ' The Else part runs only when the pain list has items or RichTextBox4 has text.
            If dorpaciente.Items.Count = 0 And RichTextBox4.Text = "" Then
            Else
                ' Together with the pri(7) assignment below, this keeps the pain list to one
                ' printing across calls.
                If pri(7) <> "foi" Then
                    ' parouno is overwritten by each section from 7 to 34 when it draws, so at the
                    ' end of a call it holds the last number written. Sections 35 onward, and the
                    ' diagnosis, ear, chiropractic and signature blocks, do not touch it.
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir.Text holds the joined string while it is drawn. It is emptied again
                    ' once this section ends, so later sections that reuse it start blank.
                    unir.Text = ""
                    ' unun is form-level scratch text shared by the pain list, the other-symptoms
                    ' list, the ear points and the chiropractic list. Each of those blocks empties
                    ' it before building its own string, so text from an earlier block or an
                    ' earlier call does not leak in.
                    unun = ""
                    ' Comma-joined list of the first column. Items A, B and C give "A, B, C".
                    If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then

                        ' SubItems(0) is the list item's own text, so only the first column of
                        ' each pain entry is printed. Any further columns in dorpaciente are not
                        ' read here.
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If

                    ' Starts at 1 because item 0 was taken above. With a single item the loop body
                    ' does not run.
                    For cu As Integer = 1 To dorpaciente.Items.Count - 1

                        ' Each pass rebuilds the whole string and adds one ", " separator per
                        ' extra item. With four items the result has three separators, as in "A,
                        ' B, C, D".
                        unun = unun & ", " & dorpaciente.Items(cu).SubItems(0).Text
                    Next
                    ' Because the string goes through unir.Text, Len(unir.Text) below measures the
                    ' list without the "Dores do cliente: " label. The label's 18 characters do
                    ' not count toward the wrap estimate.
                    unir.Text = unun

                    'define o lugar da qtd de linha
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    'define qtd de linhas por pagina
                    x = x + 1
                    ' The text is drawn 6 units below the row top. Drawing into a rectangle lets
                    ' it wrap at the margin width.
                    rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' The label text appears in both MeasureString and DrawString, so a change to
                    ' one should be made to the other. The layout size poly used here is the
                    ' margin width by the margin height less 500.
                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, fntHeader, poly, sfWordTrim, 50, 15)
                    ' sfWordTrim cuts at a whole word if the text runs past the rectangle's
                    ' height.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Rough wrap estimate at 90 characters per row, with Int flooring the
                    ' quotient, plus one row for the label and the 6-unit drop. 179 characters
                    ' give 2 extra rows and 270 give 4. Text under 90 characters takes the Else
                    ' branch and gets a fixed 6 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Worked case for a 100-character list: Int(100 / 90) is 1, so x grows by
                        ' 2 here. Together with the row taken before drawing, the list reserves 3
                        ' rows, and the next text starts 3 rows below the list's row top.
                        x = x + (Int(Len(unir.Text) / 90)) + 1
                    Else
                        ' Fixed block of 6 rows for a pain list shorter than 90 characters.
                        x = x + 6
                    End If
                    ' The follow-up answer is printed only inside the branch that printed the pain
                    ' list, so it never appears without the "Dores do cliente" line.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"
                        ' This answer's row is wherever the pain estimate left x. After a
                        ' 100-character pain list x is 3, so if GetHeight returned 15 the
                        ' rectangle top is 3 × 15 + 20 = 65. x is then 4 before the answer's own
                        ' estimate.
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        ' Placed 20 units below its row top, lower than the pain list's 6.
                        rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        ' The question label is 82 characters long and is not counted by the
                        ' estimate below, which reads only Len(RichTextBox4.Text). Keep the label
                        ' the same in MeasureString and DrawString when editing it.
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fntHeader, poly, sfWordTrim, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                        ' Same 90-characters-per-row estimate. Text under 90 characters takes 4
                        ' rows instead of 6.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the pain list, no extra row is added here. A 200-character
                            ' answer adds Int(2.22) = 2, so with the row taken before drawing it
                            ' reserves 3 rows in all.
                            x = x + (Int(Len(RichTextBox4.Text) / 90))
                        Else
                            ' Shorter answers reserve 5 rows in all: the row taken before drawing
                            ' plus these 4.
                            x = x + 4
                        End If

                    End If
                End If
            End If
            ' Clears the shared holder on every call, whether or not anything was drawn.
            unir.Text = ""
        End If

        '--------------------Cabeça-
        'Aqui vou colocar as opções do quadro "Cabeça"
        If x < 68 Then
            ' The head section has a fixed limit. With all 4 boxes ticked it uses 6 rows.
            acabou(8) = "sim"
            ' The section is drawn only if at least one head box is ticked. acabou(8) above is set
            ' either way.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True Then
                ' Once pri(8) is "foi", the head section is skipped on any later call, even though
                ' acabou(8) is set again above.
                If pri(8) = "foi" Then
                Else
                    ' Row bookkeeping shared by every list section. yPos takes the current row,
                    ' then x moves on, and the text is drawn at yPos. The header uses one row,
                    ' each ticked item one row, and the second advance after the header leaves one
                    ' blank row at the end. So a section with n items moves x by n + 2.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' Header at the current row. A new StringFormat() means default left alignment
                    ' with no wrapping.
                    e.Graphics.DrawString("Cabeça:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    ' This second advance leaves the blank row that ends the section.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' Items print in the fixed order 117, 116, 115, 114, whatever order they were
                    ' ticked in. Each is drawn at the yPos left by the step before it, and each
                    ' moves yPos and x on by one row.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    ' Worked trace with all four head boxes ticked and x at 20 on entry: the
                    ' header goes on row 20 and the items on rows 21 to 24. yPos ends on row 25
                    ' and x ends at 26, so row 25 stays blank.
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    ' parouno and pri(8) are set only after the items have been drawn.
                    parouno = "8"
                    pri(8) = "foi"
                End If

            End If
        End If
        'aqui as opções de cabelos
        If x <= 65 Then
            ' The hair section has a fixed limit of 65. With all 7 boxes it needs 9 rows.
            acabou(9) = "sim"
            ' A single ticked box is enough to print the "Cabelos" header.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                ' acabou(9) was set above, before this test. On a later call the hair section
                ' still counts as reached even though the list is skipped, and this method does
                ' not clear the flag.
                If pri(9) = "foi" Then
                Else
                    ' Trace with all seven hair boxes and x at 65 on entry, the highest row the
                    ' limit allows: header on row 65, items on rows 66 to 72, and x ends at 74.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Cabelos:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' The print order is 121, 120, 119, 118, 134, 138, 139. It follows these If
                    ' blocks, not the checkbox numbers, so moving a block moves its line in the
                    ' printed list.
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    ' Like the head section, hair sets parouno and pri only after its items are
                    ' drawn. From the eye section on they are set before the first draw, which has
                    ' the same effect within one call.
                    parouno = "9"
                    pri(9) = "foi"
                End If

            End If
        End If
        ' aqui os olhos
        ' tamanho do papel
        If x <= 63 Then
            ' The eye section has a fixed limit of 63. With all 9 boxes it needs 11 rows, more
            ' than any other fixed-limit section.
            acabou(10) = "sim"
            ' And binds more tightly than Or in Visual Basic, so the pri(10) term attaches only to
            ' the CheckBox155 test. The whole condition is true whenever any of the first eight
            ' boxes is ticked, whatever pri(10) holds.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And Not pri(10) = "foi" Then
                ' Written before the inner pri(10) test, so it is set on any call where the outer
                ' condition passes, including calls that then skip the list.
                parouno = "10"
                ' This inner test is what keeps the eye list from being drawn twice. It is checked
                ' before pri(10) is written just below.
                If pri(10) <> "foi" Then
                    pri(10) = "foi"

                    linha = linha + 1
                    ' Trace with all nine eye boxes and x at 63 on entry: header on row 63, items
                    ' on rows 64 to 72, and x ends at 74.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Olhos:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' Items follow the block order 153, 145, 144, 143, 142, 141, 140, 154, 155.
                    ' The last line is the longest in the section and is drawn at a point, so it
                    ' is not wrapped at the margin.
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If


                End If

            End If
        End If


        ' The ear section tests pri before setting acabou(11). After it has printed once, this
        ' block no longer touches acabou(11).
        If x <= 66 Then
            If pri(11) = "foi" Then
            Else
                ' Set only when pri(11) is not yet "foi".
                acabou(11) = "sim"
                ' At most three boxes. With all of them ticked and x at 66, the header goes on row
                ' 66, the items on rows 67 to 69, and x ends at 71.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True Then
                    parouno = "11"
                    pri(11) = "foi"
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Orelhas:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                End If
            End If
        End If


        'nariz
        If x <= 66 Then
            ' The nose section has a fixed limit of 66. With all 5 boxes it uses 7 rows.
            acabou(12) = "sim"
            ' The entry test lists 177, 248, 175, 250, 176, but the draw blocks below print in the
            ' order 177, 248, 176, 250, 175.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True Then

                If pri(12) = "foi" Then
                Else
                    parouno = "12"
                    pri(12) = "foi"
                    ' Trace with all five nose boxes and x at 66: header on row 66, items on rows
                    ' 67 to 71, and x ends at 73.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Nariz:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                End If
            End If
        End If


        ' A one-answer section: the question row plus one blank row.
        If x <= 66 Then
            ' Set even when trism is empty, so a blank answer here does not hold back the
            ' diagnosis check that reads acabou(13).
            acabou(13) = "sim"
            ' Printed only when trism has text. The text follows the question on the same line.
            If trism.Text <> "" Then
                If pri(13) = "foi" Then
                Else

                    parouno = "13"
                    pri(13) = "foi"
                    ' Trace: with x at 30 on entry, the question and answer go on row 30 and x
                    ' ends at 32. The next section starts after one blank row.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' The answer is joined to the question and drawn on one line without wrapping.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    linha = linha + 20
                    ' The second advance leaves the blank row under the answer.
                    x = x + 1
                End If
            End If
        End If


        'lábios
        If x <= 65 Then
            ' The lips section has a fixed limit of 65. With all 7 boxes it needs 9 rows.
            acabou(14) = "sim"
            ' The lips list prints in the block order 184, 183, 182, 181, 180, 179, 178, the same
            ' order as the entry test.
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True Then
                If pri(14) = "foi" Then
                Else
                    parouno = "14"
                    pri(14) = "foi"
                    ' Trace with all seven lips boxes and x at 65: header on row 65, items on rows
                    ' 66 to 72, and x ends at 74.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Lábios:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If

            End If
        End If


        'dentes e gengivas
        If x <= 62 Then
            ' Teeth and gums has the lowest fixed limit, 62, because up to 10 items plus 2 rows
            ' can follow.
            acabou(15) = "sim"
            ' Ten boxes, printed in the order 191, 190, 189, 188, 246, 187, 186, 185, 112, 247.
            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True Then
                If pri(15) = "foi" Then

                Else
                    parouno = "15"
                    pri(15) = "foi"
                    ' Trace with all ten boxes and x at 62: header on row 62, items on rows 63 to
                    ' 72, and x ends at 74.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Dentes e gengivas:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If

            End If
        End If


        'garganta
        If x <= 66 Then
            ' The throat answer uses 2 rows: the question and a blank row.
            acabou(16) = "sim"
            If ComboBox7.Text <> "" Then
                If pri(16) = "foi" Then
                Else
                    ' Trace: with x at 40 the "Garganta" line goes on row 40 and x ends at 42. The
                    ' label is followed directly by the combo text, with no colon.
                    parouno = "16"
                    pri(16) = "foi"
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' The ComboBox text is joined directly after the label.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    linha = linha + 20
                    x = x + 1
                End If
            End If
        End If

        'transpiração
        paradiminuir = 56
        ' Limit rule used by every checkbox section from here on. Start from a base row and add 1
        ' for every box left unticked, so each ticked box lowers the limit by one row. For
        ' Transpiração the base is 56 and there are 14 boxes: nothing ticked gives 70, 3 ticked
        ' gives 67, all 14 ticked gives 56. A section with more lines must therefore start higher
        ' on the page.
        If CheckBox198.Checked = False Then
            ' Each ticked box lowers the limit by one and adds one printed row, so the last
            ' possible row is the same for any number of ticked boxes. With n boxes the latest
            ' entry row is 69 - n, and the section adds n + 2 rows, ending at x = 71.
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
        ' The sweating section starts only if x is below the count-based limit computed above.
        If x < paradiminuir Then
            ' Reached means x was under the limit. acabou(17) is set even if no box is ticked.
            acabou(17) = "sim"
            ' All 14 boxes here match the 14 that shaped the limit above.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True Then
                ' acabou(17) was set just above. This pri test only decides whether the list is
                ' drawn again, not whether the section counts as reached.
                If pri(17) = "foi" Then
                Else
                    parouno = "17"
                    pri(17) = "foi"
                    ' Trace with three boxes ticked and x at 66, the last row under a limit of 67:
                    ' header on row 66, items on rows 67 to 69, and x ends at 71.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Transpiração:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' Lines print in the block order 198, 197, 196, 195, 194, 193, 104, 203, 202,
                    ' 201, 200, 199, 192, 103. Long lines such as CheckBox201's are drawn at a
                    ' point and are not wrapped.
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If


                End If
            End If
        End If
        ' Sleep answers each take their own row. Up to three answers fit under the 68 limit.
        If x <= 68 Then
            ' Set even when all three answers are empty, so a blank sleep panel does not hold back
            ' the diagnosis.
            acabou(18) = "sim"
            ' Any one of the three sleep answers is enough to enter. Each is then printed only if
            ' it has text.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                ' The three sleep answers share pri(18). Every answer with text prints in the one
                ' pass that first finds the section unprinted, and none prints on a later call.
                If pri(18) = "foi" Then
                Else
                    ' The bedtime answer uses a question row plus a blank row.
                    If TextBox6.Text <> "" Then
                        ' Trace with all three answers and x at 60: bedtime on row 60, "Dorme
                        ' rapidamente?" on row 62, "Como é teu sono?" on row 64, and x ends at 65.
                        parouno = "18"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If
                    ' When the bedtime answer is empty, this answer takes its row instead: with x
                    ' at 60 it goes on row 60 and x becomes 61.
                    If dormerapid.Text <> "" Then
                        parouno = "18"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        ' Only one row is added here, so the next answer starts on the row right
                        ' after this one.
                        x = x + 1

                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                    End If
                    ' If this is the only sleep answer and x is 60 on entry, it lands on row 61
                    ' and x ends at 62.
                    If comodorm.Text <> "" Then
                        parouno = "18"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1

                        pri(18) = "foi"
                        ' yPos is recomputed after the advance, so this answer lands one row lower
                        ' and leaves a blank row above it.
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If

                End If
            End If
        End If


        'sonhos

        If x <= 65 Then
            ' The dream section has a limit of 65. It can use up to 4 rows.
            acabou(19) = "sim"
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then

                If pri(19) = "foi" Then
                Else
                    ' Trace with both dream answers and x at 60: "Sonha?" on row 61, "Como são
                    ' seus sonhos?" on row 62, and x ends at 63. With only the second answer, it
                    ' goes on row 60 and x ends at 61.
                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"

                        ' Advancing before taking yPos leaves a blank row above the first dream
                        ' answer.
                        x = x + 1
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sonha? " & sonh.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1

                    End If
                    ' The second dream answer goes on the row the first one left free, then moves
                    ' x on by one.
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20

                        x = x + 1
                    End If

                End If
            End If
        End If


        'apetite
        If x <= 67 Then
            ' The appetite section uses a two-column row: the first question on the left, "Come
            ' muito?" beside it.
            acabou(20) = "sim"
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then

                ' The three appetite boxes share pri(20), so every box with text prints in the one
                ' pass that first finds this section unprinted.
                If pri(20) = "foi" Then
                Else
                    ' Trace with all three answers and x at 60: "Tem um bom apetite?" and "Come
                    ' muito?" share row 61, "Sobre apetite e digestão" goes on row 63, and x ends
                    ' at 64.
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"

                        ' A blank row above, the question row, then one more row after the draw.
                        x = x + 1
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If
                    ' If only ComboBox15 has text and x is 60 on entry, it is drawn on row 60 at X
                    ' 360 and x becomes 61. The line keeps its column even without the first
                    ' answer beside it.
                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Reuses yPos from the line above, so the answer sits in a second column
                        ' on the same row. X is the absolute 360, not offset by leftMargin. With no
                        ' appetite answer it takes a row of its own.
                        If ComboBox14.Text = "" Then
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, fntHeader, System.Drawing.Brushes.Black, 360, yPos, New StringFormat())
                        linha = linha + 20
                    End If

                    ' The free-text line goes on the next row and uses one row.
                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())

                        linha = linha + 20
                        x = x + 1
                    End If

                End If
            End If
        End If

        'sede
        If x <= 66 Then
            ' The thirst section has the same layout as appetite: two columns on one row, then a
            ' free-text line.
            acabou(21) = "sim"
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then

                If pri(21) = "foi" Then
                Else
                    ' Trace with all three thirst answers and x at 60: "Sente muita sede?" and
                    ' "Bebe muito líquido?" share row 61, "Sobre a sede" goes on row 63, and x
                    ' ends at 64.
                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        x = x + 1
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If
                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' Second column on the row of "Sente muita sede?", again at the absolute X
                        ' 360.
                        If ComboBox17.Text = "" Then
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, fntHeader, System.Drawing.Brushes.Black, 360, yPos, New StringFormat())
                        linha = linha + 20
                    End If

                    ' The free-text line takes the row x has reached. After the first question
                    ' this leaves row 62 blank between them.
                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())

                        linha = linha + 20
                        x = x + 1

                    End If

                End If
            End If
        End If
        'ouvidos
        If x <= 66 Then
            ' In the hearing section the second answer goes in a column 360 right of the left
            ' margin.
            acabou(22) = "sim"
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then

                If pri(22) = "foi" Then
                Else
                    ' Same three-row pattern as thirst: with x at 60, "Ouve bem?" goes on row 61,
                    ' the side answer shares that row, and "O que sente nos ouvidos?" goes on row
                    ' 63.
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        x = x + 1
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If
                    ' With leftMargin at 100 the side answer starts at X 460, while the appetite,
                    ' thirst and vision side answers start at the absolute X 360.
                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' This X is offset by leftMargin, unlike the 360 used by the appetite,
                        ' thirst and eye sections.
                        If ComboBox22.Text = "" Then
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin + 360, yPos, New StringFormat())
                        linha = linha + 20
                    End If

                    ' Uses the row after the "Ouve bem?" block and takes one row.
                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())

                        linha = linha + 20
                        x = x + 1

                    End If


                End If
            End If
        End If
        'olhos
        If x <= 66 Then
            ' The vision section is reached under the same 66 limit as hearing.
            acabou(23) = "sim"
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then

                If pri(23) = "foi" Then
                Else
                    ' Trace with all three vision answers and x at 60: "Enxerga bem?" on row 61
                    ' with "Sente algo nos olhos?" beside it, "O que sente nos olhos?" on row 63,
                    ' and x ends at 64.
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        x = x + 1
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If
                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Second column on the "Enxerga bem?" row, at the absolute X 360.
                        If ComboBox25.Text = "" Then
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, fntHeader, System.Drawing.Brushes.Black, 360, yPos, New StringFormat())
                        linha = linha + 20
                    End If
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If

                End If
            End If
        End If


        'Fala---------
        paradiminuir = 42
        ' Speech has 10 boxes on a base of 42: nothing ticked gives 52, all ticked gives 42.
        If CheckBox87.Checked = False Then
            ' Each ticked box lowers the limit by one and adds one printed row, so the speech list
            ' can end at row 53 at most. With n boxes the latest entry row is 51 - n, and the
            ' section adds n + 2 rows.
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
        ' Reached only while x is below the speech limit. A page that is already long skips speech
        ' on this call.
        If x < paradiminuir Then

            acabou(24) = "sim"
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True Then
                ' Lines print in the block order 87, 88, 90, 89, 91, 99, 100, 105, 102, 101, so
                ' CheckBox90 prints before CheckBox89.
                If pri(24) = "foi" Then
                Else
                    parouno = "24"
                    pri(24) = "foi"
                    ' Trace with four speech boxes and x at 47, the last row under a limit of 48:
                    ' header on row 47, items on rows 48 to 51, and x ends at 53.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Fala:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                End If
            End If
        End If
        'Respiração
        paradiminuir = 55
        ' Breathing has 17 boxes on a base of 55: nothing ticked gives 72, all ticked gives 55.
        If CheckBox96.Checked = False Then
            ' Breathing can end at row 73 at most, or 74 when CheckBox206 is ticked. Each ticked
            ' box lowers the limit by one and adds one row, and 206 adds a second row without
            ' lowering the limit again.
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
        ' The breathing guard uses the limit built from these 17 boxes.
        If x < paradiminuir Then

            acabou(25) = "sim"
            ' The entry test lists CheckBox206 last, while the limit count and the draw blocks
            ' place it between 205 and 95. The order of terms in an Or chain does not change the
            ' result.
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then
                If pri(25) = "foi" Then
                Else
                    parouno = "25"
                    pri(25) = "foi"
                    ' Trace with CheckBox96 and CheckBox206 ticked and x at 69, the last row under
                    ' a limit of 70: header on row 69, Respiração fraca on row 70, the two lines
                    ' of 206 on rows 71 and 72, and x ends at 74.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Respiração:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox206.Checked = True Then
                        ' This item takes two rows, so its text continues on the next line.
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If
            End If
        End If
        'Fezes
        paradiminuir = 42
        ' Stool has 11 boxes on a base of 42: nothing ticked gives 53, all ticked gives 42.
        If CheckBox209.Checked = False Then
            ' Stool can end at row 54 at most. With n boxes ticked the limit is 53 - n, the latest
            ' entry row is 52 - n, and the list adds n + 2 rows.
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
        ' The stool section starts only below its count-based limit.
        If x < paradiminuir Then

            acabou(26) = "sim"
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True Then
                If pri(26) = "foi" Then
                Else
                    parouno = "26"
                    pri(26) = "foi"
                    ' Trace with all eleven boxes and x at 41: header on row 41, items on rows 42
                    ' to 52, and x ends at 54.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Fezes:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If
            End If
        End If

        'urina
        paradiminuir = 42
        ' Urine has 10 boxes on a base of 42: nothing ticked gives 52, all ticked gives 42.
        If CheckBox129.Checked = False Then
            ' Urine can end at row 53 at most. The limit is 52 - n for n ticked boxes, and the
            ' list adds n + 2 rows.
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

        ' The urine section starts only below its count-based limit.
        If x < paradiminuir Then

            acabou(27) = "sim"
            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True Then
                If pri(27) = "foi" Then
                Else
                    parouno = "27"
                    pri(27) = "foi"
                    ' Trace with two urine boxes and x at 49, the last row under a limit of 50:
                    ' header on row 49, items on rows 50 and 51, and x ends at 53. Items print in
                    ' block order, so Escura comes before Hematúria.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Urina:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If
            End If
        End If
        ' Menstruação
        paradiminuir = 56
        ' Menstruation has 15 boxes on a base of 56: nothing ticked gives 71, all ticked gives 56.
        If CheckBox137.Checked = False Then
            ' Menstruation can end at row 72 at most. The limit is 71 - n, and the list adds n + 2
            ' rows.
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

        ' The menstruation section starts only below its count-based limit.
        If x < paradiminuir Then
            acabou(28) = "sim"

            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then
                If pri(28) = "foi" Then
                Else
                    parouno = "28"
                    pri(28) = "foi"
                    ' Trace with all fifteen boxes and x at 55: header on row 55, items on rows 56
                    ' to 70, and x ends at 72.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Menstruação:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If
            End If
        End If

        'Leucorréia
        paradiminuir = 67
        ' Leucorréia has 5 boxes on a base of 67: nothing ticked gives 72, all ticked gives 67,
        ' which leaves room for 7 rows.
        If CheckBox227.Checked = False Then
            ' Leucorrhoea can end at row 73 at most. The limit is 72 - n, and the list adds n + 2
            ' rows.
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
        ' The leucorrhoea section starts only below its count-based limit.
        If x < paradiminuir Then

            acabou(29) = "sim"
            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True Then
                If pri(29) = "foi" Then
                Else
                    parouno = "29"
                    pri(29) = "foi"
                    ' Trace with one box and x at 70, the last row under a limit of 71: header on
                    ' row 70, the item on row 71, and x ends at 73.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Leucorréia:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If
            End If
        End If
        'Soluço,arroto e vômito
        paradiminuir = 63
        ' Hiccups, belching and vomiting have 9 boxes on a base of 63: nothing ticked gives 72,
        ' all ticked gives 63.
        If CheckBox232.Checked = False Then
            ' This section can end at row 73 at most. The limit is 72 - n, and the list adds n + 2
            ' rows.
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

        ' This section starts only below its count-based limit.
        If x < paradiminuir Then

            acabou(30) = "sim"
            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True Then
                If pri(30) = "foi" Then
                Else
                    parouno = "30"
                    pri(30) = "foi"
                    ' Trace with all nine boxes and x at 62: header on row 62, items on rows 63 to
                    ' 71, and x ends at 73. In block order the hiccup lines print first, then the
                    ' belching lines, then the vomiting lines.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Soluço, arroto e vômito:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If
            End If
        End If

        'olfação
        paradiminuir = 66
        ' Smell has 6 boxes on a base of 66: nothing ticked gives 72, all ticked gives 66.
        If CheckBox241.Checked = False Then
            ' Smell can end at row 73 at most. The limit is 72 - n, and the list adds n + 2 rows.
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

        ' The smell section starts only below its count-based limit.
        If x < paradiminuir Then

            acabou(31) = "sim"
            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True Then
                If pri(31) = "foi" Then
                Else
                    parouno = "31"
                    pri(31) = "foi"
                    ' Trace with two boxes and x at 69, the last row under a limit of 70: header
                    ' on row 69, items on rows 70 and 71, and x ends at 73.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Olfação:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If

                End If
            End If
        End If
        'Vertigens
        paradiminuir = 42
        ' Vertigo has 6 boxes on a base of 42: nothing ticked gives 48, all ticked gives 42. This
        ' is the tightest of the count-based limits.
        If CheckBox245.Checked = False Then
            ' Vertigo can end at row 49 at most, or 50 when CheckBox245's two-line item is ticked.
            ' The limit is 48 - n, and the list adds n + 2 rows plus that extra line.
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
        ' The vertigo section starts only below its count-based limit.
        If x < paradiminuir Then
            acabou(32) = "sim"

            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True Then
                If pri(32) = "foi" Then
                Else
                    parouno = "32"
                    pri(32) = "foi"
                    ' Trace with CheckBox245 alone and x at 46, the last row under a limit of 47:
                    ' header on row 46, the item's two lines on rows 47 and 48, and x ends at 50.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Vertigens:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    If CheckBox245.Checked = True Then
                        ' This item takes two rows.
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))

                        x = x + 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                End If
            End If
        End If

        ' The pregnancy question uses 2 rows, plus 2 more when a duration is given.
        If x <= 66 Then
            ' Set before the ComboBox31 test, so an empty pregnancy answer does not hold back the
            ' diagnosis.
            acabou(33) = "sim"
            If ComboBox31.Text <> "" Then
                If pri(33) = "foi" Then
                Else
                    ' Trace with both answers and x at 50: "Está grávida?" on row 50, "Quanto
                    ' tempo?" on row 52 at X 300, and x ends at 54.
                    parouno = "33"
                    pri(33) = "foi"
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    linha = linha + 20
                    x = x + 1
                    ' The duration is looked at only when the pregnancy box has text.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        ' Drawn at the absolute X 300, two rows below the question, with a blank
                        ' row between them.
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, fntHeader, System.Drawing.Brushes.Black, 300, yPos, New StringFormat())
                        linha = linha + 20
                        x = x + 1
                    End If
                End If
            End If
        End If
        ' Row floors for the image sections. Each is set just before its image is drawn, then used
        ' to push x below that image.
        Dim lll As Integer
        Dim scc As Integer
        Dim scs As Integer

        ' SINTOMAS EXTRAS ---
        If x <= 64 Then
            ' The pri test comes before acabou(34) is set, so once pri(34) is "foi" this block
            ' leaves acabou(34) as it was.
            If pri(34) <> "foi" Then
                Dim polySintomas As New System.Drawing.SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                ' Trace with x at 20 on entry: the two advances take x to 22, the floor leaves it
                ' there, and a non-empty list then moves to row 23 for its text. With x at 0 on
                ' entry, the advances give 2 and the floor raises x to 9.
                x = x + 1
                yPos = x * fntHeader.GetHeight(e.Graphics)
                x = x + 1
                ' Sections from here on never start above row 9, even when little was printed
                ' before them.
                If x < 9 Then
                    x = 9
                End If
                ' Set even when the symptom list is empty, so an empty list does not hold back the
                ' blocks that wait on acabou.
                acabou(34) = "sim"
                ' Nothing is drawn for an empty list, but the two row advances and the floor of 9
                ' above have already been applied.
                If sintomaspaciente.Items.Count = 0 Then
                Else
                    ' An empty list leaves pri(34) unset. Each later call that reaches this block
                    ' therefore repeats the two advances and the row-9 floor; only a non-empty
                    ' list is marked as printed.
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""

                    unun = ""

                    ' Only the first column of each symptom is read, as with the pain list.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If

                    ' Same join rule as the pain list: ", " goes before every item after the
                    ' first.
                    For ss As Integer = 1 To sintomaspaciente.Items.Count - 1

                        unun = unun & ", " & sintomaspaciente.Items(ss).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' Trace for a 50-character list with x at 22 here: the text row is 23, x jumps
                    ' to 33, and the short-text branch adds 2, ending at 35.
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' The other-symptoms block jumps 10 rows at once, then adds the wrap estimate
                    ' below on top.
                    x = x + 10
                    rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' The text is drawn into this rectangle at the row top. The rectangle built
                    ' just above, 8 units lower, is not the one passed to DrawString here.
                    Dim newrect As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, fntHeader, poly, sfWordTrim, 50, 15)
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, fntHeader, System.Drawing.Brushes.Black, newrect, sfWordTrim)

                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Extra rows beyond the first 10. 300 characters give Int(3.33) - 1 = 2, so 12
                    ' rows in all. 100 characters give 0, so 10 rows. Under 90 characters the Else
                    ' branch adds 2, so 12 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        x = x + (Int(Len(unir.Text) / 90)) - 1
                    Else
                        x = x + 2
                    End If

                End If
                ' Emptied on every pass through this block, whether or not anything was printed,
                ' so the next user of unir starts blank.
                unir.Text = ""
            End If
        End If

        '-----------
        'EEEEEEEE EXAME FISICO
        'Se tiver cabeça na anamnese, mania, faccies na palpaçao coloque fisionomica
        paradiminuir = 25
        ' Physiognomy has 26 boxes on a base of 25: nothing ticked gives 51, all ticked gives 25.
        ' The tongue and eye-palpation sections below are nested inside this guard.
        If CheckBox67.Checked = False Then
            ' Here the face image also shapes the rows used. With one box ticked the limit is 50,
            ' so the header can go on row 49. The image floor then takes x to 73, well beyond the
            ' three rows the list itself uses.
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
        ' When this fails, physiognomy, tongue and eye palpation are all skipped for this call,
        ' and acabou(35), acabou(36) and acabou(37) stay as they were.
        If x < paradiminuir Then
            ' The same row-9 floor as the extra-symptoms block.
            If x < 9 Then
                x = 9
            End If
            ' Set even when no physiognomy box is ticked, so it does not block the diagnosis.
            acabou(35) = "sim"
            If CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True Then
                If pri(35) = "foi" Then
                Else
                    ' Row floor for the face image: 24 rows below the Fisiognomonia header. It is
                    ' checked once the list is done.
                    lll = x + 24
                    ' Trace with x at 20 on entry and three items: the heading and face image go
                    ' on row 20, lll is 44, the items sit on rows 21 to 23, and x is 25 before the
                    ' image floor lifts it to 44.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    pri(35) = "foi"
                    ' The image is drawn at its own size, 300 units right of the margin, level
                    ' with the header.
                    Using imgFace As Image = My.Resources.face
                        ' The image's top edge is level with the heading row, and its left edge is
                        ' 300 units right of the margin. With leftMargin at 100 it starts at X
                        ' 400. List lines drawn after it paint over the image wherever they reach
                        ' that far.
                        e.Graphics.DrawImage(imgFace, leftMargin + 300, yPos)
                    End Using
                    ' The fntBigHeader heading shares its row with the image. The items start one
                    ' row lower, in fntHeader.
                    e.Graphics.DrawString("Fisiognomonia:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' Items print in block order. CheckBox253 to 256 sit among the region lines,
                    ' so the region numbers read 1 to 10 in order, followed by the nose line (80)
                    ' and the two ear lines (86, 85).
                    If CheckBox67.Checked = True Then
                        e.Graphics.DrawString("Região 1 com edema", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox66.Checked = True Then
                        e.Graphics.DrawString("Região 1 escura", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox65.Checked = True Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox70.Checked = True Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox253.Checked = True Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox254.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox255.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox256.Checked = True Then
                        e.Graphics.DrawString("Região 5 com rugas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox69.Checked = True Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox68.Checked = True Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox73.Checked = True Then
                        e.Graphics.DrawString("Região 6 pálida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox72.Checked = True Then
                        e.Graphics.DrawString("Região 6 com rachaduras", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox71.Checked = True Then
                        e.Graphics.DrawString("Região 6 ressecada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox76.Checked = True Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox75.Checked = True Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox74.Checked = True Then
                        e.Graphics.DrawString("Região 7 pálida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox79.Checked = True Then
                        e.Graphics.DrawString("Região 7 com rachaduras", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox78.Checked = True Then
                        e.Graphics.DrawString("Região 7 ressecada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox77.Checked = True Then
                        e.Graphics.DrawString("Região 8 vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox84.Checked = True Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox83.Checked = True Then
                        e.Graphics.DrawString("Região 9 vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox82.Checked = True Then
                        e.Graphics.DrawString("Região 9 pálida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox81.Checked = True Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox80.Checked = True Then
                        e.Graphics.DrawString("Batimento das asas do nariz", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    If CheckBox85.Checked = True Then
                        e.Graphics.DrawString("Orelhas pálidas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                    End If
                    ' The face image sits to the right of the list. If the list ends within 24
                    ' rows of the header, x is pushed to header row + 24, so the next section
                    ' starts below the image whatever the number of ticked items. Example: header
                    ' at row 20 with 5 items ends at row 27, and x is raised to 44.
                    If x < lll Then
                        x = lll
                    End If
                End If
            End If
            ' lingua
            paradiminuir = 3
            ' Tongue limit: 47 boxes on a base of 3, so nothing ticked gives 50 and every box
            ' ticked gives 3.
            If CheckBox4.Checked = False Then
                ' Tongue limit example: with 10 of the 47 boxes ticked the limit is 40. Starting
                ' at row 39, the ten items end at row 52 and the image floor lifts x to 61. Only a
                ' list of more than 19 items ends below that floor.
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
            ' Reached only when the physiognomy guard has passed.
            If x < paradiminuir Then
                acabou(36) = "sim"
                ' The draw test and the limit above cover the same 47 boxes in different orders.
                ' The order of terms in an Or chain does not affect the result.
                If CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True Then
                    If pri(36) = "foi" Then
                    Else
                        ' Trace with x at 30 on entry and three items: the heading and image go on
                        ' row 30, scc is 52, the items sit on rows 32 to 34, and x is 36 before
                        ' the floor lifts it to 52.
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        ' Two rows after the tongue header, one more than the other list sections.
                        x = x + 2
                        pri(36) = "foi"
                        ' Row floor for the tongue image. x has already moved 2 rows past the
                        ' header, so this is header row + 22.
                        scc = x + 20
                        ' The tongue image goes 240 units right of the margin, beside the list.
                        Using imgLingua As Image = My.Resources.lingua2
                            ' Drawn before the heading and the list, so the heading and any list
                            ' line reaching 240 units right of the margin paint over the image.
                            e.Graphics.DrawImage(imgLingua, leftMargin + 240, yPos)
                        End Using

                        ' The row between the heading and the first item stays empty because x
                        ' moved two rows before yPos was taken for the items.
                        e.Graphics.DrawString("Língua:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        If CheckBox4.Checked = True Then
                            e.Graphics.DrawString("Pálida e úmida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox3.Checked = True Then
                            e.Graphics.DrawString("Pálida e seca", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox21.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox23.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox20.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox24.Checked = True Then
                            e.Graphics.DrawString("Centro da língua arroxeado", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox32.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox35.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox22.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox25.Checked = True Then
                            e.Graphics.DrawString("Centro da língua vermelho", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox62.Checked = True Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox31.Checked = True Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox34.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox33.Checked = True Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox29.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox28.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox27.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox26.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox30.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox49.Checked = True Then
                            e.Graphics.DrawString("Saburra cinza", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox50.Checked = True Then
                            e.Graphics.DrawString("Saburra seca e amarela", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox51.Checked = True Then
                            e.Graphics.DrawString("Saburra espessa no centro", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox36.Checked = True Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox52.Checked = True Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox41.Checked = True Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox37.Checked = True Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox53.Checked = True Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox40.Checked = True Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox48.Checked = True Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox39.Checked = True Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox47.Checked = True Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox46.Checked = True Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox61.Checked = True Then
                            e.Graphics.DrawString("Fissuras horizontais", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox60.Checked = True Then
                            e.Graphics.DrawString("Fissuras irregulares", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox55.Checked = True Then
                            e.Graphics.DrawString("Língua enrolada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox58.Checked = True Then
                            e.Graphics.DrawString("Língua desviada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox44.Checked = True Then
                            e.Graphics.DrawString("Língua trêmula", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox38.Checked = True Then
                            e.Graphics.DrawString("Língua rígida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox42.Checked = True Then
                            e.Graphics.DrawString("Lateral aumentada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox59.Checked = True Then
                            e.Graphics.DrawString("na área do estômago", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox57.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e pálida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox56.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox43.Checked = True Then
                            e.Graphics.DrawString("Língua longa e vermelha", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox45.Checked = True Then
                            e.Graphics.DrawString("Língua com marcas de dentes", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox54.Checked = True Then
                            e.Graphics.DrawString("Língua ulcerada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox64.Checked = True Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox63.Checked = True Then
                            e.Graphics.DrawString("Coberta por feridas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        ' Same rule as the face image. A short tongue list still leaves x below
                        ' the image, at least 22 rows under the header.
                        If x < scc Then
                            x = scc
                        End If
                    End If
                End If
            End If

            'Olho segundo PALPAçAO
            paradiminuir = 33
            ' Eye palpation has 18 boxes on a base of 33: nothing ticked gives 51, all ticked
            ' gives 33.
            If CheckBox1.Checked = False Then
                ' Eye palpation can end at row 66 at most. With 3 boxes ticked the limit is 48,
                ' and the section uses 14 + 2 + 3 = 19 rows from its heading, so starting at row
                ' 47 it ends at 66.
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
            ' Also nested under the physiognomy guard, so it is never reached when that guard
            ' fails.
            If x < paradiminuir Then

                ' Row-9 floor before the iris image.
                If x < 9 Then
                    x = 9
                End If
                ' acabou(37) is set even when no eye sign is ticked, so an untouched panel does
                ' not block the diagnosis.
                acabou(37) = "sim"

                If CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True Then
                    If pri(37) = "foi" Then
                    Else
                        ' Trace with x at 20 on entry and two items: the heading and iris image go
                        ' on row 20, x jumps to 34, "Sinais dos olhos:" goes on row 34, the items
                        ' on rows 35 and 36, and x ends at 38.
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        pri(37) = "foi"
                        ' Holds header row + 11. The layout below goes by the 14-row jump, not by
                        ' this value.
                        scs = x + 11
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            e.Graphics.DrawImage(imgIris, leftMargin + 150, yPos)
                        End Using
                        ' The iris image is drawn at the header row and the list starts 14 rows
                        ' lower. Unlike the face and tongue sections, the list runs below the
                        ' image, not beside it.
                        x = x + 14

                        e.Graphics.DrawString("Olho segundo a MTC:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1

                        ' A sub-heading under the bold title takes one more row.
                        e.Graphics.DrawString("Sinais dos olhos:", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        x = x + 1
                        ' Items print in the block order 1, 2, 6, 5, 10, 9, 8, 7, 14, 13, 12, 11,
                        ' 18, 17, 16, 15, 19, 252. The sclera lines come first, then the eyeball,
                        ' eyelid and secretion lines.
                        If CheckBox1.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox2.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox6.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox5.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox10.Checked = True Then
                            e.Graphics.DrawString("Esclera escura", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox9.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox7.Checked = True Then
                            e.Graphics.DrawString("Globo ocular protaído", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox14.Checked = True Then
                            e.Graphics.DrawString("Globo ocular afundado", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox13.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox12.Checked = True Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox11.Checked = True Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox18.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox17.Checked = True Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox16.Checked = True Then
                            e.Graphics.DrawString("Pálpebras escuras", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox15.Checked = True Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox19.Checked = True Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                        If CheckBox252.Checked = True Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                End If

            End If
            '----
        End If

        'pulsologia DA ESQUERDA
        'Palpação 1 de quatro
        paradiminuir = 59
        ' A pair counts as empty, and raises the limit by 1, only when neither of its buttons is
        ' checked. There are 12 pairs on a base of 59: all empty gives 71, and 4 points marked
        ' give 67.
        If RadioButton86.Checked = False And RadioButton87.Checked = False Then
            ' Xi palpation can end at row 72 at most: with p points marked the limit is 71 - p,
            ' and the section adds p + 2 rows. With 4 points marked and x at 66, the heading goes
            ' on row 66 and x ends at 72.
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
        ' The Xi palpation is drawn only below its limit, and it raises acabou(38) even with no
        ' point marked.
        If x < paradiminuir Then

            ' This flag is among those the diagnosis and signature blocks wait on.
            acabou(38) = "sim"
            If RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True Then


                If pri(38) = "foi" Then
                Else
                    pri(38) = "foi"
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Palpação pontos Xi:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1

                    ' Each palpation point is a pair of buttons. The first prints "superficial"
                    ' and the second "profundo". If neither is checked, no row is used.
                    If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                        ' The first button of a pair decides the wording. "superficial" prints
                        ' only when it is checked. Otherwise the outer test guarantees the second
                        ' button is checked, and "profundo" prints.
                        If RadioButton86.Checked = True Then
                            e.Graphics.DrawString("P6 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("P6 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                        If RadioButton88.Checked = True Then
                            e.Graphics.DrawString("PC4 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                        If RadioButton90.Checked = True Then
                            e.Graphics.DrawString("C6 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("C6 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                        If RadioButton92.Checked = True Then
                            e.Graphics.DrawString("BP8 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If

                    If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                        If RadioButton94.Checked = True Then
                            e.Graphics.DrawString("F6 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("F6 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    '------------
                    If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                        If RadioButton96.Checked = True Then
                            e.Graphics.DrawString("R5 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("R5 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                        If RadioButton98.Checked = True Then
                            e.Graphics.DrawString("IG7 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                        If RadioButton100.Checked = True Then
                            e.Graphics.DrawString("TA7 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                        If RadioButton102.Checked = True Then
                            e.Graphics.DrawString("ID6 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    '-----

                    If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                        If RadioButton104.Checked = True Then
                            e.Graphics.DrawString("E34 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("E34 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    '------
                    If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                        If RadioButton106.Checked = True Then
                            e.Graphics.DrawString("VB36 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    ' The twelve point pairs print in block order: P6, PC4, C6, BP8, F6, R5, IG7,
                    ' TA7, ID6, E34, VB36, B63. Each marked pair takes its own row.
                    If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                        If RadioButton108.Checked = True Then
                            e.Graphics.DrawString("B63 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B63 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If


                End If
            End If
        End If
        'Palpação 2 de quatro
        paradiminuir = 59
        ' Shu palpation: 12 pairs on a base of 59, the same scale as Xi.
        If RadioButton61.Checked = False And RadioButton63.Checked = False Then
            ' Shu pairs are not numbered in order: 61/63, 62/64, 65/66, 68/69, 76/77, 74/75,
            ' 72/73, 70/71, 84/85, 82/83, 80/81, 78/79. Each fully clear pair raises the limit by
            ' one, so the section can end at row 72 at most.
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
        ' The Shu section starts only below its limit.
        If x < paradiminuir Then

            acabou(39) = "sim"
            '------------
            If RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True Then

                If pri(39) = "foi" Then
                Else
                    ' Trace with two points marked and x at 68, the last row under a limit of 69:
                    ' heading on row 68, the two points on rows 69 and 70, and x ends at 72.
                    pri(39) = "foi"
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))

                    x = x + 1
                    e.Graphics.DrawString("Palpação pontos Shu:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1

                    If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                        ' The first-listed button of each pair prints "superficial": 61 for B13,
                        ' 62 for B14, 65 for B15, 68 for B20, 76 for B18, 74 for B23, 72 for B25,
                        ' 70 for B22, 84 for B27, 82 for B21, 80 for B19 and 78 for B28.
                        If RadioButton61.Checked = True Then
                            e.Graphics.DrawString("B13 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B13 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                        If RadioButton62.Checked = True Then
                            e.Graphics.DrawString("B14 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B14 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                        If RadioButton65.Checked = True Then
                            e.Graphics.DrawString("B15 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B15 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                        If RadioButton68.Checked = True Then
                            e.Graphics.DrawString("B20 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B20 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                        If RadioButton76.Checked = True Then
                            e.Graphics.DrawString("B18 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B18 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                        If RadioButton74.Checked = True Then
                            e.Graphics.DrawString("B23 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B23 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                        If RadioButton72.Checked = True Then
                            e.Graphics.DrawString("B25 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B25 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                        If RadioButton70.Checked = True Then
                            e.Graphics.DrawString("B22 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B22 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                        If RadioButton84.Checked = True Then
                            e.Graphics.DrawString("B27 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B27 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                        If RadioButton82.Checked = True Then
                            e.Graphics.DrawString("B21 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B21 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                        If RadioButton80.Checked = True Then
                            e.Graphics.DrawString("B19 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B19 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                        If RadioButton78.Checked = True Then
                            e.Graphics.DrawString("B28 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("B28 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                End If
            End If
        End If
        'Palpação 3 de quatro
        paradiminuir = 59

        ' Mo palpation: 12 pairs on a base of 59.
        If RadioButton128.Checked = False And RadioButton129.Checked = False Then
            ' Mo pairs run 128/129, 130/131, 132/133, then 152/153 through 168/169. Each fully
            ' clear pair raises the limit by one, so the section can end at row 72 at most.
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
        ' The Mo section starts only below its limit.
        If x < paradiminuir Then
            acabou(40) = "sim"
            '------------
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then

                If pri(40) = "foi" Then
                Else
                    ' Trace with all twelve points marked and x at 58, the last row under a limit
                    ' of 59: heading on row 58, points on rows 59 to 70, and x ends at 72.
                    pri(40) = "foi"
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1

                    ' The even-numbered first button of each pair prints "superficial" and the
                    ' other prints "profundo". Block order is P1, VC17, VC14, F13, F14, VB25, E25,
                    ' VC5, VC4, VC12, VB24, VC3.
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If

                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If


                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If

                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If

                End If
            End If
        End If
        '------------
        'Palpação 4 meridiano REFLEXOS MUSCÍLO TENDINOSOS DE QUALIFICAÇAO
        paradiminuir = 59
        ' Only the six strength pairs count toward the pulse limit; the count buttons do not. The
        ' base is 59 and the limit can reach 65. With three organs given a strength the limit is
        ' 62.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            ' With all six organs given a strength, the limit is 59 and the section needs 2 + 6 =
            ' 8 rows. Entering at row 58 it ends at 66. Fewer strengths raise the limit by as much
            ' as they shorten the list, so 66 is the last possible row.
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
        ' The whole left pulse section is dropped for this call when x has reached the limit.
        ' acabou(41) then stays unset, and so does alo, so the diagnosis and signature blocks wait
        ' as well.
        If x < paradiminuir Then
            ' acabou(41) is the last index the first check loop reads, so the diagnosis can only
            ' follow a call on which this section was reached.
            acabou(41) = "sim"
            ' The section header prints if any strength or count button is checked. A lone count
            ' button gives a header with no lines under it.
            If RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True Then
                If pri(41) = "foi" Then

                Else
                    ' Trace with x at 40 on entry: row 40 stays blank, the heading goes on row 41,
                    ' and result lines start on row 42. Each result line takes yPos before drawing
                    ' and advances after it, so no blank row is left under the last line.
                    pri(41) = "foi"
                    ' A blank row above the pulse header, then the header row.
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    linha = linha + 20

                    ' Pulse rule for both wrists. Each organ has a strength pair (pleno/forte or
                    ' fino/fraco) and a count triple (more than five, four to five, fewer than
                    ' four). A line prints only when one button from each is checked; a strength
                    ' alone prints nothing. Left wrist pairs and triples: Intestino delgado 1/2
                    ' with 4/5/6, Vesícula 8/9 with 14/15/13, Bexiga 10/11 with 7/12/3, Coração
                    ' 23/24 with 29/30/28, Fígado 21/22 with 26/27/25, Rim 19/20 with 17/18/16.
                    If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                        ' Each strength-and-count combination has its own test. An organ prints
                        ' one line for each checked strength paired with each checked count. With
                        ' one strength and one count it prints exactly one of these six lines.
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    ' The "fino e fraco" tests follow the "pleno e forte" ones for each organ, so
                    ' an organ's lines print next to each other.
                    If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    'vb 
                    If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If


                    If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    'bexiga
                    If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If


                    If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    'fegado
                    If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If


                    If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                End If
            End If
        End If

        'pulsologia A DIREITA
        ' Palpação 1 de quatro
        paradiminuir = 59
        ' Right pulse: six strength pairs on a base of 59, limit at most 65.
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then
            ' Right pulse follows the same rule as the left. The six strength pairs 38/39, 36/37,
            ' 34/35, 53/54, 51/52 and 49/50 each raise the limit when fully clear, and the section
            ' ends at row 66 at most.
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

        ' acabou(42) is not among the flags the diagnosis loop checks. That loop runs from 7 to
        ' 41.
        If x < paradiminuir Then
            acabou(42) = "sim"


            ' As on the left wrist, any strength or count button is enough to print the header.
            If RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True Then


                If pri(42) = "foi" Then
                Else
                    ' Trace with two organs marked and x at 62, the last row under a limit of 63:
                    ' row 62 blank, heading on row 63, results on rows 64 and 65, and x ends at
                    ' 66.
                    pri(42) = "foi"
                    ' A blank row above the right pulse header.
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    linha = linha + 20

                    ' Right wrist pairs and triples: Intestino grosso 38/39 with 44/45/43,
                    ' Estômago 36/37 with 41/42/40, Triplo aquecedor 34/35 with 32/33/31, Pulmão
                    ' 53/54 with 59/60/58, Baço pâncreas 51/52 with 56/57/55, Pericárdio 49/50
                    ' with 47/48/46.
                    If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                        ' Results print organ by organ in the order Intestino grosso, Estômago,
                        ' Triplo aquecedor, Pulmão, Baço pâncreas, Pericárdio, with the strong
                        ' lines before the weak ones for each organ.
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If


                    If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    'Baço pâncreas
                    If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    'Pericárdio
                    If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If

                    If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                        x = x + 1
                    End If
                End If
            End If

        End If

        ' fim do pulso-------------------------------------
        'MO---------------------------------------------------------------------------
        'MERIDIANO MO----------------------------------------MERIDIANO MO------------------------------
        If x <= 55 Then
            acabou(40) = "sim"

            'Palpação pontos Mo:******************************************
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then

                If pri(40) = "foi" Then
                Else
                    pri(40) = "foi"
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1

                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If

                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If


                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If

                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                            x = x + 1
                        End If
                    End If

                End If
            End If
        End If
        '*********************************************************************************

        Dim alo As String = "sim"
        ' ol starts at 7 because the pain list is section 7. No lower index is checked here.
        Dim ol As Integer = 7
        ' alo stays "sim" only if acabou(7) through acabou(41) are all "sim". The loop stops at
        ' the first index that is not "sim". So the diagnosis block below runs only after every
        ' section from the pain list to the right pulse has been reached, on this call or an
        ' earlier one.
        Do Until alo = "nao" Or ol > 41
            ' A single unset index from 7 to 41 is enough. If, say, the speech section (24) was
            ' skipped for lack of room, alo becomes "nao" and none of the diagnosis, ear,
            ' chiropractic or signature blocks draws on this call.
            If acabou(ol) <> "sim" Then
                alo = "nao"
            End If
            ol = ol + 1
        Loop

        ' The more treatment points there are, the earlier the diagnosis block must start. For
        ' example, 5 items in pontostratado give a limit of 44, and an empty list gives 49.
        paradiminuir = 49 - pontostratado.Items.Count
        ' Both conditions are needed. x must be below the point-count limit, and every earlier
        ' section must be marked reached.
        If x < paradiminuir And alo = "sim" Then
            ' Trace with x at 30 on entry and all three diagnosis boxes filled: the heading goes
            ' on row 31, DIAG on row 32, DIAG2 on row 35, DIAGYINYANG on row 38, and x is 40
            ' before the blank row that follows.
            x = x + 1
            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
            ' acabou(44) is set before the pri test, so reaching this block counts even on a call
            ' that finds it already drawn.
            acabou(44) = "sim"
            If pri(44) = "foi" Then
            Else
                ' pri(44) is set before anything is drawn. The ear and chiropractic blocks below
                ' test it, so from this call on they can run whenever alo is "sim" and x is under
                ' their limits.
                pri(44) = "foi"


                ' The "Diagnóstico" header appears only if at least one of the three diagnosis
                ' boxes has text. The objective and treatment parts below are independent of it.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Each diagnosis line is wrapped into the margin width.
                    If DIAG.Text <> "" Then
                        ' The rectangle starts at the current row and runs the full margin height,
                        ' so long text wraps at the margin width instead of being cut at the row.
                        rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, fntHeader, poly, sfWordTrim, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                        linha = linha + 20
                        ' DIAG and DIAG2 reserve three rows each, whatever the text length.
                        x = x + 3
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    End If

                    If DIAG2.Text <> "" Then
                        rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, fntHeader, poly, sfWordTrim, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                        linha = linha + 20
                        x = x + 3
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    End If

                    If DIAGYINYANG.Text <> "" Then
                        rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, fntHeader, poly, sfWordTrim, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                        linha = linha + 20
                        ' The yin-yang line reserves two rows instead of three.
                        x = x + 2
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    End If

                End If

                ' One blank row between the diagnosis and the objectives, added even when no
                ' diagnosis was drawn.
                x = x + 1
                ' With no diagnosis text the heading is skipped, but this row is still added. The
                ' objectives or treatment then start two rows below the row x had on entry.
                yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))

                'Objetivo
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And alo = "sim" Then

                    ' alo is already "sim" inside this block, and And binds tighter than Or, so
                    ' the test above comes down to whether any of the three objective boxes has
                    ' text.
                    e.Graphics.DrawString("Objetivo:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Objectives follow the same row counts as the diagnosis: 3, 3 and 2.
                    If obje1.Text <> "" Then
                        rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, fntHeader, poly, sfWordTrim, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                        linha = linha + 20
                        x = x + 3
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    End If

                    If obje2.Text <> "" Then
                        rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, fntHeader, poly, sfWordTrim, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                        linha = linha + 20
                        x = x + 3
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    End If

                    If objeyinyang.Text <> "" Then
                        rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, fntHeader, poly, sfWordTrim, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                        linha = linha + 20
                        x = x + 2
                        yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    End If

                End If

                'Conduta
                If pontostratado.Items.Count - 1 >= 0 And alo = "sim" Then
                    ' Trace with two filled treatment items and x at 45: row 45 blank, heading on
                    ' row 46, items on rows 47 and 48, and x ends at 49.
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Each treatment item takes one row here, matching the limit above, which
                    ' drops by one for each item.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", fntBigHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' One row per item, built from the first three columns.
                    For con As Integer = 0 To pontostratado.Items.Count - 1
                        ' Items with an empty first column are skipped and take no row.
                        If pontostratado.Items(con).SubItems(0).Text <> "" Then
                            ' Every item is read up to SubItems(2), so each row must carry at
                            ' least three columns.
                            e.Graphics.DrawString(pontostratado.Items(con).SubItems(0).Text & " - " & pontostratado.Items(con).SubItems(1).Text & " - " & pontostratado.Items(con).SubItems(2).Text, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                            x = x + 1
                            yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                        End If
                    Next
                End If
            End If
        End If

        'pontos auriculares
        If x < 65 And alo = "sim" And pri(44) = "foi" Then
            ' Same row position the usual formula gives, because topMargin is 0.
            yPos = x * fntHeader.GetHeight(e.Graphics)
            ' Marks the ear block as reached. The signature check needs this flag.
            acabou(43) = "sim"
            ' acabou(43) is set before this test, so a call that finds the ear points already
            ' printed still marks the block reached for the signature check.
            If pri(43) = "foi" Then
            Else
                pri(43) = "foi"
                Dim uns As String = ""
                ' The connection is closed and reopened before every ear-point query.
                oDB.Close()
                AbrirBanco()
                uns = ""


                ' Prefix match on nome. TextBox1 "abc" also matches "abcd". Single quotes are
                ' doubled so they stay inside the literal, turning a'b into 'a''b%'. Rows come
                ' back ordered by ponto, which sets the order of the printed list.
                uns = " SELECT * FROM auricula " & _
                " WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%' " & _
                " AND busca = '" & Replace(tud.Text, "'", "''") & "'" & _
                " ORDER BY ponto "

                ' The loop below reads oDataTable right after this call, so it expects the rows of
                ' this query to be there.
                Call CarregarDataSet(uns)
                unun = ""
                ' wawa only marks the first row. Any value other than 1 means a comma goes before
                ' the next point.
                Dim wawa As Integer = 1
                ' Each row's ponto value is added in query order. With rows "A", "B" and "C" the
                ' loop leaves unun as "A, B, C" and wawa at 4.
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If wawa = 1 Then
                            unun = oDataRow("ponto")
                        End If
                        If wawa <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        ' Counts 2, 3, 4, and so on. The value only needs to leave 1 after the
                        ' first row.
                        wawa = wawa + 1
                    End If
                Next

                ' Joined points, such as "a, b, c", go into the shared holder for drawing.
                unir.Text = unun

                ' With no matching rows nothing is drawn, but pri(43) is already "foi", so the ear
                ' block is not retried on a later call.
                If unun <> "" Then
                    ' Trace with x at 40 and a 50-character list: the text rectangle starts 8
                    ' units below row 41, x is 42 after the two advances, and the short-text
                    ' branch adds 5, ending at 47.
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' Drawn 8 units below the row top and wrapped at the margin width.
                    rectPrintingArea = New RectangleF(e.MarginBounds.Left, yPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, fntHeader, poly, sfWordTrim, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, fntHeader, System.Drawing.Brushes.Black, rectPrintingArea, sfWordTrim)
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Ear points use the same 90-character estimate. Under 90 characters they take
                    ' 5 rows, so 200 characters give 2 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        x = x + (Int(Len(unir.Text) / 90))
                    Else
                        x = x + 5
                    End If

                End If
                ' Cleared on every pass through this block, whether or not points were found.
                unir.Text = ""
            End If
        End If
        ' Chiropractic needs the same conditions as the ear points, with a looser row limit of 66.
        If x <= 66 And alo = "sim" And pri(44) = "foi" Then
            ' unun is emptied before the pri test so nothing from the ear block reaches the
            ' chiropractic line, and it is emptied again at the end of this block.
            unun = ""
            ' Set before the pri test, so a repeat call still counts this block as reached.
            acabou(45) = "sim"
            If pri(45) = "foi" Then
            Else
                pri(45) = "foi"
                ' Count - 1 >= 0 means at least one item. Item 0 is taken as it is. Later items
                ' with an empty first column are skipped, so "C1", "", "C3" join as "C1, C3".
                If Listquiro.Items.Count - 1 >= 0 Then
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For qw As Integer = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(qw).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items(qw).SubItems(0).Text
                        End If
                    Next
                    ' Trace with x at 50: row 50 is left blank, the line goes on row 51, and x
                    ' ends at 52. The row count does not grow with the length of the list.
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    ' Drawn at a point, not into a rectangle, so the vertebra list stays on one
                    ' line.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    linha = linha + 20
                End If
            End If
            unun = ""
        End If

        ' The signature block needs x <= 55, leaving room for its fixed block of about 14 rows:
        ' three consent lines, the place and date line, the rule and the caption.
        If x <= 55 And alo = "sim" Then
            ' acabou(46) lies outside both check loops, which stop at 41 and 45.
            acabou(46) = "sim"
            ' alu and bim repeat the alo loop over the wider range 7 to 45, at the moment the
            ' signature is considered.
            Dim alu As String = "sim"
            Dim bim As Integer = 7
            ' Same check as alo, but it runs up to acabou(45). The signature block therefore also
            ' needs the diagnosis (44), ear points (43) and chiropractic (45) blocks to have been
            ' reached. Those blocks only set their flag when pri(44) is "foi", so the signature
            ' can only follow a printed diagnosis block.
            Do Until alu = "nao" Or bim > 45
                If acabou(bim) <> "sim" Then
                    alu = "nao"
                End If
                bim = bim + 1
            Loop
            ' Drawn only once every section from 7 through 45 has been reached.
            If alu = "sim" Then
                If pri(46) = "foi" Then
                Else
                    ' pula is set to "nao" when the signature is drawn. This method does not read
                    ' it.
                    pula = "nao"

                    pri(46) = "foi"
                    ' Two blank rows between the last section and the consent text.
                    x = x + 2
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))

                    ' Trace with x at 50 on entry: the three consent lines go on rows 52, 53 and
                    ' 54, the place and date line on row 59, the signature rule on row 65 and the
                    ' caption on row 66, and x ends at 67.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
                    ' Four rows between the consent paragraph and the place and date line.
                    x = x + 4
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Drawn at the left margin, not centred. Only the rule and the caption below
                    ' are centred on the page.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", fntHeader, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())

                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Six rows of space above the signature rule.
                    x = x + 6

                    ' Worked centring for the rule: a page width of 850 and a measured width of
                    ' 150 give (850 - 150) / 2 = 350. CType to Integer rounds a half to the
                    ' nearest even number, so 350.5 would become 350.
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' Measured against the full page width, so the rule is centred on the page,
                    ' not between the margins.
                    tamanhoString = e.Graphics.MeasureString("_______________________", fntHeader, e.PageBounds.Width)
                    ' Me.x is the form's own field, not the local row counter x declared at the
                    ' top. Writing the centring offset here leaves the local x, and so the row
                    ' position, untouched. Writing to plain x instead would turn a pixel offset
                    ' into a row number and throw the rest of the block far down the page.
                    Me.x = CType(((e.PageBounds.Width - tamanhoString.Width) / 2), Integer)

                    ' Drawn at the centred X computed just above.
                    e.Graphics.DrawString("_______________________", fntHeader, System.Drawing.Brushes.Black, Me.x, yPos, New StringFormat())
                    x = x + 1
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    ' The caption gets its own width. If "Assinatura do cliente" measured 130 on
                    ' an 850-wide page, Me.x would become 360, while a 150-wide rule above started
                    ' at 350.
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", fntHeader, e.PageBounds.Width)
                    ' Recomputed for the caption's own width, so the caption is centred on its own
                    ' text, not aligned with the rule.
                    Me.x = CType(((e.PageBounds.Width - tamanhoString.Width) / 2), Integer)
                    e.Graphics.DrawString("Assinatura do cliente", fntHeader, System.Drawing.Brushes.Black, Me.x, yPos, New StringFormat())
                    yPos = topMargin + (x * fntHeader.GetHeight(e.Graphics))
                    x = x + 1
                End If
            End If

        End If
        'Restart Page 1
        PaginaAtual = 8

        'Pagina
        ' aqui ficam as retas horizontais
        '-------------------------------
        e.Graphics.DrawLine(rectPen, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)

        '------------------------------'
        ' Parte que pega o valor da hora e imprime na parte inferior da pagina
        Dim SstrDate As Date = FormatDateTime(DateTime.Now, DateFormat.ShortDate)
        ' Drawn at the bottom margin, under the rule drawn 10 units above it. Going through
        ' ShortDate drops the time, so only the date prints.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & SstrDate, fntHeader3, System.Drawing.Brushes.Black, leftMargin, bottomMargin, New StringFormat())
        ' The page label is the literal 8. PaginaAtual is set to 8 just above and raised after,
        ' but this method does not read it for the label.
        e.Graphics.DrawString("Página : 8", fntHeader3, System.Drawing.Brushes.Black, rightMargin - 50, bottomMargin, New StringFormat())
        ' Leaves PaginaAtual at 9 when the handler returns.
        PaginaAtual = PaginaAtual + 1
        '----------------'
        rectPen.Dispose()
        ' Every font created at the top is disposed here, along with the pen and the three
        ' StringFormat objects. A font or format added above needs its own Dispose in this block.
        fntHeader.Dispose()
        fntBigHeader.Dispose()
        fntTitulix.Dispose()
        fntTitul.Dispose()
        fntHeader2.Dispose()
        fntHeader3.Dispose()
        fntPage.Dispose()
        sfWordTrim.Dispose()
        sfFormatFlags.Dispose()
        fmt.Dispose()
    End Sub
End Class
