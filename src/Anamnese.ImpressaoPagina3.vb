Imports System.Drawing.Printing
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints page 3 of the intake form. Every section follows the same pattern. contLinhas counts
    ''' rows of f9 height from the physical top of the page, and a row's y position is linhaAtual =
    ''' topo + contLinhas × f9 height. For example, with a 15-unit line height, row 20 is drawn at y
    ''' = 300. Sections are numbered 7 to 46 through the flag arrays. acabou(n) = "sim" means
    ''' section n passed its space test on some call, and pri(n) = "foi" means it has been drawn.
    ''' parouno holds the number of the section being printed. These are not locals, so their values
    ''' carry over between calls. A section that fails its space test gets neither flag. The closing
    ''' blocks (diagnosis, auricular points, chiropractic, consent) wait until the earlier acabou
    ''' flags are all "sim".
    ''' </summary>
    Private Sub pdd3_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' strFormat is the one StringFormat used by every wrapped block on this page: the pain
        ' list, the pain question, the other symptoms, the three diagnosis texts, the three
        ' objectives and the auricular points. All of them are drawn into rectangles, so the
        ' trimming set just below is what governs them. It is disposed with the other drawing
        ' objects at the very end of the handler, after the last wrapped block has been drawn.
        Dim strFormat As New StringFormat

        ' Word trimming only applies when text overruns its layout rectangle. The wrapped blocks
        ' below use rectangles as tall as the margin area, so text wraps at the margin width
        ' instead of being cut.
        strFormat.Trimming = StringTrimming.Word
        Dim total As String = Me.RichTextBox1.Text
        Dim linhasPorPagina As Single = 0.0
        Dim linhaAtual As Single = 0.0
        ' contLinhas restarts at 0 on every call, while the acabou and pri flags keep their values
        ' from earlier calls.
        Dim contLinhas As Integer = 0
        Dim numeroLinhas As Single

        Dim esquerda As Single
        Dim direita As Single
        Dim fundo As Single
        Dim topo As Single

        Dim topMargin As String = e.MarginBounds.Location.X.ToString
        Dim margemX As Single = e.MarginBounds.X

        Dim formatoCent As New StringFormat
        formatoCent.Alignment = StringAlignment.Center
        Dim mypen As Pen = New Pen(Color.Black, 1)
        ' esquerda is the x used by almost every point-anchored line on the page, so titles and
        ' findings share one left edge. The exceptions are the few answers placed on the same row
        ' as another answer (x = 360, esquerda + 360 or 300), the face, tongue and iris images
        ' placed to the right of their lists, and the centered signature lines.
        esquerda = e.MarginBounds.Left
        ' topo stays 0, so rows are counted from the page edge, not from MarginBounds.Top. The row
        ' limits in each section (roughly 48 to 72) are the only thing keeping the text above the
        ' footer.
        topo = 0.0F
        ' direita and fundo are read only by the footer at the end of the handler. The rule runs
        ' from esquerda to direita at fundo - 10, the footer text sits at fundo, and the page
        ' number is drawn at direita - 50, so changing these values moves only the footer.
        direita = e.MarginBounds.Right
        fundo = e.MarginBounds.Bottom()
        numeroLinhas = 0.0F
        ' Every row step on this page uses f9's height, including titles drawn in the larger f
        ' font.
        Dim f9 As New Font("Arial", 9, FontStyle.Bold)
        ' f is the 10-point bold underlined font used for section titles from the physiognomy
        ' block onwards, for the palpation and pulse headings, and for the diagnosis, objective
        ' and treatment headings. Titles of the earlier sections (head, hair, eyes and so on) use
        ' f9 instead. Whichever font draws a title, the row below it is always stepped by one f9
        ' height.
        Dim f As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fc As New Font("Arial", 15, FontStyle.Bold)
        Dim fcU As New Font("Arial", 15, FontStyle.Underline)
        Dim f12 As New Font("Arial", 12, FontStyle.Bold)
        ' f8 is the smaller regular font used only for the footer line and the page number at the
        ' bottom of the page.
        Dim f8 As New Font("Arial", 8)
        Dim Fonte As New Font("Arial", 9)
        ' linha is not declared in this handler, so it is a member of the form. Each call sets it
        ' to 700, and the sections below add 1, 2 or 20 to it as they draw; the y positions on
        ' this page are computed from contLinhas, not from linha.
        linha = 700

        ' Retângulo com os 3 primeiros campos

        Dim RctPessoal As New RectangleF(CType(e.MarginBounds.Left, Single), CType(310, Single), e.MarginBounds.Width, e.MarginBounds.Height)
        ' sizeRect is the layout size passed to each MeasureString call on this page: the full
        ' margin width, and the margin height minus 500. The wrapped text itself is drawn into
        ' separate rectangles that are a full margin height tall.
        Dim sizeRect As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim aheight As Integer
        aheight = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim awidth As Integer
        awidth = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right

        Dim posX As Integer
        Dim posY As Integer
        Dim r1 As New RectangleF(CType(posX, Single), CType(posY, Single), CType(awidth, Single), CType(aheight, Single))

        Dim strFormatLinha As StringFormat
        strFormatLinha = New StringFormat(StringFormatFlags.LineLimit)

        linhasPorPagina = (e.MarginBounds.Height / Fonte.GetHeight(e.Graphics)) - 9

        linha = linha + 2
        linhaAtual = (contLinhas * Fonte.GetHeight(e.Graphics))
        ' contLinhas is still 0 here, so this test always passes and section 7 is always marked
        ' reached.
        If contLinhas <= 60 Then
            ' acabou(7) is set before any content check, so a form with no pain items and an empty
            ' RichTextBox4 still marks section 7 as reached. The closing blocks need every acabou
            ' flag from 7 upwards to be "sim", so an empty section must not hold them back.
            acabou(7) = "sim"
            ' Section 7 prints when the pain list has at least one item or RichTextBox4 has text.
            ' Either one alone is enough.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' Once pri(7) is "foi", later calls skip this block.
                If pri(7) <> "foi" Then
                    ' parouno is set to 7 before anything is drawn. Each later section up to 34
                    ' that starts printing overwrites it, so after a call it names the last of
                    ' those sections that began to print on that call or an earlier one.
                    parouno = "7"
                    ' pri(7) is marked before drawing. This handler never sets a pri entry back,
                    ' so on later calls the outer pri test skips the whole pain block.
                    pri(7) = "foi"
                    ' unir is a form control whose Text is used as a scratch buffer for building
                    ' lists. Clearing it and unun first keeps text left over from an earlier list
                    ' out of the pain list.
                    unir.Text = ""
                    unun = ""
                    ' SubItems(0) is the item's own text. The Count check protects Items(0) when
                    ' only RichTextBox4 has text.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        ' The first item's text starts the list with no separator in front. For
                        ' items "a", "b" and "c", unun becomes "a" here and "a, b, c" after the
                        ' loop below. When the first item's text is empty, unun stays empty and
                        ' the loop appends from the second item.
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' With a single pain item this loop runs from 1 to 0 and adds nothing. Each
                    ' further item is joined with ", ".
                    For cn = 1 To dorpaciente.Items.Count - 1
                        ' Items.Item(cn) is the same item as Items(cn). Each later item is
                        ' appended with ", " without an emptiness check, so its text is added
                        ' exactly as it appears in the first column.
                        unun = unun & ", " & dorpaciente.Items.Item(cn).SubItems(0).Text
                    Next

                    ' The joined text is copied into unir so that both the DrawString and the
                    ' length estimate below read it from unir.Text.
                    unir.Text = unun
                    ' On the first pass through this block contLinhas is 0 and topo is 0, so the
                    ' row's y is 0. The box below adds its 6-unit drop, so the pain list starts 6
                    ' units below the top edge of the page.
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' contLinhas now points at row 1, the row after the label line; the length
                    ' estimate below adds the rows the wrapped text takes beyond that.
                    contLinhas = contLinhas + 1
                    ' Drawn 6 units below the row, inside a rectangle as wide as the margins, so
                    ' long pain lists wrap within the margins.
                    Dim box As New RectangleF(e.MarginBounds.Left, linhaAtual + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim boxSize As System.Drawing.SizeF = e.Graphics.MeasureString("Dores do cliente: " & unir.Text, f9, sizeRect, strFormat, 50, 15)
                    ' The box is a full margin height tall starting at linhaAtual + 6, so even a
                    ' long list wraps inside it rather than being trimmed. The rows it occupies
                    ' are not measured from this call; the rows reserved afterwards come only from
                    ' the character estimate below.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, f9, Brushes.Black, box, strFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Rows for the wrapped text come from its length, not from a measured height.
                    ' The estimate is about 90 characters per printed row plus one row for the
                    ' label and the 6-unit drop; for example, 200 characters adds Int(2.22) + 1 = 3
                    ' rows. Text under 90 characters takes the fixed branch instead.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Trace from row 1: a list of 95 characters gives Int(1.05) = 1, so
                        ' contLinhas goes 1 + 1 + 1 = 3. Only the joined list is counted by Len;
                        ' the "Dores do cliente: " label in front of it is not.
                        contLinhas = contLinhas + Int(Len(unir.Text) / 90) + 1
                    Else
                        ' Lists under 90 characters reserve a flat 6 rows, taking contLinhas from
                        ' 1 to 7. A list of exactly 90 characters takes the other branch and gets
                        ' Int(1) + 1 = 2, ending at row 3.
                        contLinhas = contLinhas + 6
                    End If

                    ' The question about when the pain is worst prints only inside the pain block,
                    ' after the pain list.
                    If RichTextBox4.Text <> "" Then
                        ' parouno and pri(7) already hold these values at this point, so these two
                        ' assignments leave them as they were.
                        parouno = "7"
                        pri(7) = "foi"
                        ' Continuing the short-list trace, contLinhas is 7 here, so the question's
                        ' row is y = 7 × line height and its box begins 20 units lower.
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        ' contLinhas moves past the question's own row before the estimate below
                        ' adds the wrapped rows; in the trace it becomes 8.
                        contLinhas = contLinhas + 1
                        ' Offset 20 units below its row, to separate it from the wrapped pain list
                        ' above.
                        Dim box2 As New RectangleF(e.MarginBounds.Left, linhaAtual + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim boxSize2 As System.Drawing.SizeF = e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, f9, sizeRect, strFormat, 50, 15)
                        ' The box is as wide as the margins and a full margin height tall, so the
                        ' long question and the answer wrap together. Only RichTextBox4's text is
                        ' counted by the estimate below; the question text in front of it is not.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, f9, Brushes.Black, box2, strFormat)
                        ' Same 90-characters-per-row estimate. Under 90 characters, 4 rows are
                        ' reserved.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the pain list, no extra row is added here: an answer of 180
                            ' characters adds Int(2) = 2 rows, taking contLinhas from 8 to 10.
                            contLinhas = contLinhas + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            ' Short answers reserve 4 rows; in the trace contLinhas goes from 8 to
                            ' 12.
                            contLinhas = contLinhas + 4
                        End If

                    End If
                End If
            End If

            ' unir is emptied after use so its text is not carried into the next list built with
            ' it.
            unir.Text = ""
        End If
        ' Head findings, reached while fewer than 68 rows are used. The section takes one row for
        ' the title, one per finding, and one blank row after.
        If contLinhas < 68 Then
            ' acabou(8) is set whenever the row test passes, whether or not any head finding is
            ' checked, so a blank head section never holds up the closing blocks.
            acabou(8) = "sim"
            ' The parentheses pair the pri test with CheckBox114 only. With CheckBox117, 116 or
            ' 115 checked the outer test passes even after the head section has printed, and the
            ' inner pri(8) test below is what keeps it from printing again.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or (CheckBox114.Checked = True And pri(8) <> "foi") Then
                ' This inner test is the one that actually prevents a second print of the head
                ' findings when one of the first three boxes is checked.
                If pri(8) <> "foi" Then
                    ' With a 15-unit row and contLinhas at 12, the title "Cabeça:" is drawn at y =
                    ' 180 and contLinhas becomes 13.
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' DrawString at a point does not wrap, so each finding must fit on one printed
                    ' line. Longer findings further down are split into separate calls, one per
                    ' row.
                    e.Graphics.DrawString("Cabeça:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    ' contLinhas stays one row ahead of linhaAtual from here on. Each finding is
                    ' drawn at linhaAtual, then both advance by one. The result is the title row,
                    ' one row per finding, then one blank row before the next section starts.
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox117.Checked = True Then
                        ' Findings print in the order these Ifs are tested. With only CheckBox117
                        ' and CheckBox114 checked they occupy the two rows right after the title,
                        ' with no gap for the unchecked boxes between them.
                        e.Graphics.DrawString("Oligofrenia", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox114.Checked = True Then
                        ' With all four boxes checked starting at row 12, the title is on row 12,
                        ' the findings on rows 13 to 16, row 17 is left blank, and contLinhas ends
                        ' at 18. From row 67, the last row the limit allows, the same list would
                        ' end at row 73.
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    ' Here parouno is set after the findings are drawn, while section 7 sets it
                    ' before drawing; in both cases it names the section once the block has run on
                    ' this call.
                    parouno = "8"
                    ' pri(8) is marked after drawing; nothing between the inner test and here
                    ' reads it, and on later calls the inner test skips the section.
                    pri(8) = "foi"
                End If
            End If
        End If
        ' Hair findings, reached while at most 65 rows are used. There are up to seven findings
        ' plus the title.
        If contLinhas <= 65 Then
            ' acabou(9) is set on any call where at most 65 rows are used. With all seven hair
            ' boxes checked the section adds nine rows (title, seven findings, one blank), so
            ' starting at row 65 it ends at row 74.
            acabou(9) = "sim"
            ' This condition has no pri term at all; whether the hair list has already printed is
            ' decided only by the inner If.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                If pri(9) <> "foi" Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' "Cabelos:" is drawn in f9 at the current row, and each finding then moves
                    ' both linhaAtual and contLinhas on by one row.
                    e.Graphics.DrawString("Cabelos:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox139.Checked = True Then
                        ' Caspa is tested last, so when it is the only hair box checked it still
                        ' lands on the row right after the title, not seven rows down.
                        e.Graphics.DrawString("Caspa", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    ' parouno and pri(9) are set only after at least the title has been drawn on
                    ' this call.
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If
        End If

        ' Eye findings, reached while at most 63 rows are used. There are up to nine findings plus
        ' the title.
        If contLinhas <= 63 Then
            ' acabou(10) is marked on any call where at most 63 rows are used, even when no eye
            ' box is checked.
            acabou(10) = "sim"
            ' In VB, And binds tighter than Or, so this pri test applies only to the last checkbox
            ' comparison. The inner If on pri(10) is what actually stops the section from being
            ' drawn twice when any other box is checked. Keep it if this condition is edited.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then

                ' parouno is set to 10 before the pri test, so it is overwritten on every call
                ' where an eye box other than CheckBox155 is checked and the row test passes, even
                ' when the eye list was printed on an earlier call.
                parouno = "10"
                If pri(10) <> "foi" Then

                    ' pri(10) is set before the title is drawn, unlike head and hair where it is
                    ' set afterwards; within a single call the effect is the same.
                    pri(10) = "foi"
                    linha = linha + 1
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' Nine eye findings plus the title and a trailing blank row make 11 rows at
                    ' most; from row 63, the last row the limit allows, the section would end at
                    ' row 74.
                    e.Graphics.DrawString("Olhos:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox155.Checked = True Then
                        ' This is the longest eye finding and is drawn on one line at a point, so
                        ' it is not split into two calls like the long breathing and vertigo
                        ' findings further down.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                End If
            End If
        End If
        ' Ears. Here pri(11) is tested before acabou(11) is set, so after the ears section has
        ' printed, a later call leaves acabou(11) unchanged.
        If contLinhas <= 66 Then
            If pri(11) <> "foi" Then
                acabou(11) = "sim"
                ' As with the eyes, And binds only to the last comparison. The enclosing pri(11)
                ' test is what prevents a reprint.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then
                    ' parouno and pri(11) are set before drawing. The ear title and up to three
                    ' findings then take at most five rows including the trailing blank row.
                    parouno = "11"
                    pri(11) = "foi"

                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' Title at the current row. With only CheckBox174 checked, "Hélice rosada"
                    ' lands on the next row, directly under the title.
                    e.Graphics.DrawString("Orelhas:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                End If
            End If
        End If
        ' Nose findings, reached while at most 66 rows are used.
        If contLinhas <= 66 Then
            ' acabou(12) is set on every call that passes the 66-row test, since it sits outside
            ' both the content check and the pri check.
            acabou(12) = "sim"
            ' The pri test here covers only CheckBox176, because And binds tighter than Or. The
            ' inner If does the full check.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then
                    ' parouno and pri(12) are updated only after the inner pri test succeeds, so a
                    ' call that finds the nose section already printed leaves parouno unchanged.
                    parouno = "12"
                    pri(12) = "foi"

                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    ' The nose findings are drawn in the order CheckBox177, 248, 176, 250, 175,
                    ' which is not the order of the condition above; the printed order follows
                    ' these Ifs.
                    e.Graphics.DrawString("Nariz:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox177.Checked = True Then
                        ' Example: with CheckBox177 and CheckBox175 checked from row 30, the title
                        ' is on row 30, "Secreção aquosa" on row 31, the nose-tip finding on row
                        ' 32, and contLinhas ends at 34.
                        e.Graphics.DrawString("Secreção aquosa ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Trismus/bruxism answer: one row for the text, then one blank row.
        If contLinhas <= 66 Then
            ' acabou(13) is marked whether or not trism has any text.
            acabou(13) = "sim"
            ' And here is the non-short-circuit operator, so both sides are evaluated. The pri
            ' test here already covers the whole condition; the inner If repeats it.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) <> "foi" Then
                    ' The trismus section is a single answer line; pri(13) marks that line as
                    ' printed.
                    parouno = "13"
                    pri(13) = "foi"
                    ' Example at row 40: the answer line is at y = 40 × line height, and after the
                    ' two increments contLinhas is 42 with row 41 left blank.
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    ' The answer is appended straight after the question and drawn at a point, so
                    ' it stays on one line whatever its length.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linha = linha + 20
                    ' This second increment supplies the blank row. linhaAtual is not recomputed
                    ' here because the next section computes its own row from contLinhas.
                    contLinhas = contLinhas + 1
                End If
            End If
        End If
        ' Lip findings, reached while at most 65 rows are used.
        If contLinhas <= 65 Then
            ' acabou(14) is set before the lip checkboxes are examined.
            acabou(14) = "sim"
            ' The pri test binds only to CheckBox178. The inner If on pri(14) does the full check.
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then
                If pri(14) <> "foi" Then
                    ' parouno and pri(14) are set before drawing. The lip list adds at most nine
                    ' rows: title, seven findings and a trailing blank row.
                    parouno = "14"
                    pri(14) = "foi"

                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    ' "Lábios:" is drawn with f9, the same bold 9-point font as the findings under
                    ' it.
                    e.Graphics.DrawString("Lábios:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox182.Checked = True Then
                        ' This finding's text starts in lowercase and carries no "Lábios" prefix;
                        ' it prints exactly as written, under the "Lábios:" title.
                        e.Graphics.DrawString("vermelho escuros ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Teeth and gums, reached while at most 62 rows are used. There are up to ten findings
        ' plus the title.
        If contLinhas <= 62 Then
            ' acabou(15) is set whenever at most 62 rows are used.
            acabou(15) = "sim"
            ' The pri test binds only to CheckBox247. The inner If on pri(15) does the full check.
            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True And pri(15) <> "foi" Then
                If pri(15) <> "foi" Then
                    ' The teeth section can add twelve rows: title, ten findings and a trailing
                    ' blank; starting at row 62 it ends at row 74.
                    parouno = "15"
                    pri(15) = "foi"

                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    ' Title row for teeth and gums. The findings follow in the order of the Ifs
                    ' below, with CheckBox112 and CheckBox247 tested last.
                    e.Graphics.DrawString("Dentes e gengivas:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

            End If
        End If
        ' Throat answer: the combo text is appended after "Garganta ". It takes one row plus one
        ' blank row.
        If contLinhas <= 66 Then
            ' acabou(16) is set on each call that passes the 66-row test, even with ComboBox7
            ' empty.
            acabou(16) = "sim"
            ' ComboBox7.Text is whatever the combo shows, picked or typed; any non-empty value
            ' prints. The inner If repeats the pri test that And already applies here.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' "Garganta " and the combo text form one point-anchored line; a combo showing
                    ' X prints as "Garganta X".
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linha = linha + 20
                    ' Second increment: a blank row after the throat line, the same layout as the
                    ' trismus answer.
                    contLinhas = contLinhas + 1
                End If
            End If
        End If

        ' Space limit for the sweating section: 55 plus one for each of its 14 boxes left
        ' unchecked, which equals 69 minus the number checked. Each checked box costs a printed
        ' row, so more findings need more free space. With 3 checked, the section needs contLinhas
        ' below 66.
        paradiminuir = 55
        ' The tally starts at 55 and each unchecked sweating box adds one. With none checked it
        ' reaches 69, so the test below then needs fewer than 69 rows used; with all 14 checked it
        ' stays at 55.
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
        ' After this last box, paradiminuir lies between 55 (all 14 checked) and 69 (none
        ' checked).
        If CheckBox103.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        ' The limit test and acabou(17) come before the content check. The section therefore
        ' counts as reached even when no sweating box is checked.
        If contLinhas < paradiminuir Then
            acabou(17) = "sim"
            ' The pri test binds only to CheckBox103. The inner If on pri(17) does the full check.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                If pri(17) <> "foi" Then
                    ' parouno and pri(17) are set before drawing. The extra blank row that follows
                    ' separates the sweating title from the lines above it.
                    parouno = "17"
                    pri(17) = "foi"
                    ' An extra blank row before the sweating title, which the sections above do
                    ' not add.
                    contLinhas = contLinhas + 1
                    ' Example from row 40: the extra increment makes row 40 blank, the title goes
                    ' on row 41, and the first finding on row 42.
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    e.Graphics.DrawString("Transpiração:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox201.Checked = True Then
                        ' This finding is drawn at a point on a single line, so it is not split
                        ' into two calls even though it is among the longest in the section.
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox103.Checked = True Then
                        ' With all 14 boxes checked from row 40, the section uses row 40 (blank),
                        ' row 41 (title) and rows 42 to 55 (findings), and contLinhas ends at 57
                        ' with row 56 blank. All 14 checked set the limit to 55, so a start at row
                        ' 40 passes.
                        e.Graphics.DrawString("Transpira pouco", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

            End If
        End If
        ' Sleep answers. Each prints only when its own field has text, and pri(18) is set by
        ' whichever answer prints.
        If contLinhas <= 66 Then
            ' acabou(18) is set before any sleep field is read.
            acabou(18) = "sim"
            ' The pri test binds only to comodorm. The inner If on pri(18) does the full check.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" And pri(18) <> "foi" Then
                If pri(18) <> "foi" Then
                    ' Each sleep answer is tested on its own, so any subset prints, in the order
                    ' bedtime, falling asleep, sleep quality.
                    If TextBox6.Text <> "" Then
                        ' parouno and pri(18) are set by whichever answer prints first; later
                        ' answers set them again to the same values.
                        parouno = "18"
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        pri(18) = "foi"
                        ' With all three answers from row 20, this line is on row 20, "Dorme
                        ' rapidamente?" on row 22, "Como é teu sono?" on row 24, and contLinhas
                        ' ends at 25.
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If
                    ' This answer adds no trailing blank row. The next answer advances a row
                    ' before it draws.
                    If dormerapid.Text <> "" Then
                        parouno = "18"
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        pri(18) = "foi"
                        ' "Dorme rapidamente?" goes on the row computed just above; contLinhas is
                        ' already one ahead, so the next answer starts from the following row.
                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                    End If
                    If comodorm.Text <> "" Then
                        parouno = "18"
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        pri(18) = "foi"
                        ' linhaAtual is recomputed after the increment, so this answer is drawn
                        ' one row below the row taken at the start of the block; in the trace
                        ' above that leaves row 23 blank.
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Dream answers, reached while at most 65 rows are used.
        If contLinhas <= 65 Then
            ' acabou(19) is set whenever at most 65 rows are used, even if both dream fields are
            ' empty.
            acabou(19) = "sim"
            ' The pri test binds only to comosaosonhos. The inner If does the full check.
            If sonh.Text <> "" Or comosaosonhos.Text <> "" And pri(19) <> "foi" Then
                If pri(19) <> "foi" Then
                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' The dream section adds a blank row first; from row 30, "Sonha?" is drawn
                        ' on row 31 and contLinhas ends this part at 32.
                        contLinhas = contLinhas + 1
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        e.Graphics.DrawString("Sonha? " & sonh.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If

                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' No leading increment here: the dream description is drawn on the current
                        ' row, which is row 32 in the trace above, and contLinhas then becomes 33.
                        ' If sonh is empty, it goes on the section's first row.
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Appetite answers, reached while at most 67 rows are used.
        If contLinhas <= 67 Then
            ' acabou(20) is set before the appetite fields are read.
            acabou(20) = "sim"
            ' As in the earlier sections, And binds only to the ComboBox16 term; the inner If
            ' repeats the full pri check.
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" And pri(20) <> "foi" Then
                If pri(20) <> "foi" Then
                    ' The first appetite answer takes three rows: a blank row, the answer, and
                    ' another blank row.
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        contLinhas = contLinhas + 1
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        ' Trace from row 40: the blank row is 40, this answer goes on row 41, and
                        ' contLinhas ends this part at 43, leaving row 42 blank.
                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If

                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Drawn on the same row as the appetite answer, at x = 360 from the page
                        ' edge, or on a row of its own when that answer is empty.
                        If ComboBox14.Text = "" Then
                            linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                            contLinhas = contLinhas + 1
                        End If
                        ' No increment follows, so when both answers are present they share row 41
                        ' in the trace, one at the left margin and this one at x = 360.
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, f9, Brushes.Black, 360, linhaAtual, New StringFormat)
                        linha = linha + 20
                    End If

                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The summary line starts from the current row: row 43 in the trace, with
                        ' contLinhas ending at 44. If only this field has text it goes on the
                        ' section's first row with no blank row before it.
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Thirst answers follow the same three-field layout as appetite.
        If contLinhas <= 66 Then
            ' acabou(21) is set before the thirst fields are read.
            acabou(21) = "sim"
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" And pri(21) <> "foi" Then
                If pri(21) <> "foi" Then
                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' A blank row, then the thirst answer; the rows follow the same trace as
                        ' appetite, so from row 40 the answer is on row 41.
                        contLinhas = contLinhas + 1
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If

                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' Same row as the thirst answer, at x = 360 from the page edge, or a row of
                        ' its own when that answer is empty.
                        If ComboBox17.Text = "" Then
                            linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                            contLinhas = contLinhas + 1
                        End If
                        ' There is no row increment here, so the two thirst answers share a row
                        ' when ComboBox17 has text.
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, f9, Brushes.Black, 360, linhaAtual, New StringFormat)
                        linha = linha + 20
                    End If

                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        ' "Sobre a sede" goes on the row after the blank row that follows the
                        ' thirst answer, or on the section's first row when the other two fields
                        ' are empty.
                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Hearing answers follow the same layout as appetite and thirst.
        If contLinhas <= 66 Then
            ' acabou(22) is set before the hearing fields are read.
            acabou(22) = "sim"
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" And pri(22) <> "foi" Then
                If pri(22) <> "foi" Then
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        contLinhas = contLinhas + 1
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If

                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' Drawn on the hearing answer's row, 360 units right of the left margin,
                        ' or on a row of its own when that answer is empty.
                        If ComboBox22.Text = "" Then
                            linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                            contLinhas = contLinhas + 1
                        End If
                        ' The x here is esquerda + 360, while appetite, thirst and vision use a
                        ' bare 360; with a left margin of 100 this answer starts at x = 460.
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, f9, Brushes.Black, esquerda + 360, linhaAtual, New StringFormat)
                        linha = linha + 20
                    End If

                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        ' The hearing description follows the same row rule as the appetite and
                        ' thirst summaries: the row after the blank row, or the section's first
                        ' row.
                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If

                End If
            End If
        End If

        ' Vision answers, reached while at most 66 rows are used.
        If contLinhas <= 66 Then
            ' acabou(23) is set whenever at most 66 rows are used.
            acabou(23) = "sim"
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" And pri(23) <> "foi" Then
                If pri(23) <> "foi" Then
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        contLinhas = contLinhas + 1
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If

                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Same row as the vision answer, at x = 360, or a row of its own when that
                        ' answer is empty.
                        If ComboBox25.Text = "" Then
                            linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                            contLinhas = contLinhas + 1
                        End If
                        ' Unlike hearing, this uses a bare 360 as x, so its position does not move
                        ' with the left margin.
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, f9, Brushes.Black, 360, linhaAtual, New StringFormat)
                        linha = linha + 20
                    End If

                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        ' The vision description follows the same row rule as the other
                        ' three-field sections above it.
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Speech limit: 42 plus one per unchecked box out of 10. That is 52 with none checked and
        ' 42 with all ten checked.
        paradiminuir = 42
        ' Speech tally: each unchecked box adds one. With three boxes checked the limit is 49, so
        ' the section needs fewer than 49 rows used.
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

        If contLinhas < paradiminuir Then
            ' acabou(24) is set before the checkbox test, so the speech section counts as reached
            ' even when nothing in it is checked.
            acabou(24) = "sim"
            ' Here the box tests are in parentheses before AndAlso, so the pri check covers all of
            ' them and no inner pri If is needed.
            If (CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True) AndAlso pri(24) <> "foi" Then
                ' parouno and pri(24) are set before drawing, inside the single condition that
                ' covers both content and pri.
                parouno = "24"
                pri(24) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title row for speech. Since the speech limit lies between 42 and 52, the list of
                ' at most ten findings starts no lower than row 51.
                e.Graphics.DrawString("Fala:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox87.Checked = True Then
                    e.Graphics.DrawString("Fala incoerente", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox88.Checked = True Then
                    ' Each finding is one point-anchored line. With CheckBox87 and CheckBox88
                    ' checked from row 45, the title is on row 45, the findings on rows 46 and 47,
                    ' and contLinhas ends at 49.
                    e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox90.Checked = True Then
                    e.Graphics.DrawString("Afonia súbita", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox89.Checked = True Then
                    e.Graphics.DrawString("Rouquidão", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox91.Checked = True Then
                    e.Graphics.DrawString("Chorosa, gemência", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox99.Checked = True Then
                    e.Graphics.DrawString("Fala muito e em voz alta ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox100.Checked = True Then
                    e.Graphics.DrawString("Fala pouco e em voz baixa", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox105.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz alta e forte ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox102.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz baixa e fraca ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox101.Checked = True Then
                    e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If

        End If

        ' Breathing limit: 55 plus one per unchecked box out of 17, so 72 with none checked.
        paradiminuir = 55
        ' Breathing tally: each unchecked box adds one. With four boxes checked the limit is 68.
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

        If contLinhas < paradiminuir Then
            ' acabou(25) is set before the content test, so an empty breathing section still
            ' counts as reached.
            acabou(25) = "sim"
            ' The parenthesized test plus AndAlso means pri(25) is checked for every box.
            If (CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True) AndAlso pri(25) <> "foi" Then
                ' parouno and pri(25) are set before the title is drawn.
                parouno = "25"
                pri(25) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' The condition lists CheckBox206 last, but its two-row finding is drawn in the
                ' middle of the list, right after CheckBox205.
                e.Graphics.DrawString("Respiração:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox96.Checked = True Then
                    e.Graphics.DrawString("Respiração fraca", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox148.Checked = True Then
                    e.Graphics.DrawString("Respiração ruidosa ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox147.Checked = True Then
                    e.Graphics.DrawString("Respiração forte e ruidosa ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox93.Checked = True Then
                    e.Graphics.DrawString("Respiração forçada ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox94.Checked = True Then
                    e.Graphics.DrawString("Tosse seca ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox98.Checked = True Then
                    e.Graphics.DrawString("Tosse rouca ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox97.Checked = True Then
                    e.Graphics.DrawString("Tosse clara ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox146.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox92.Checked = True Then
                    e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox205.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox206.Checked = True Then
                    ' This finding is split over two DrawString calls because a point-anchored
                    ' DrawString does not wrap. It uses two rows.
                    e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    ' The second half of the CheckBox206 finding goes on the next row; if the
                    ' first half is on row 40, the second is on row 41 and the next finding on row
                    ' 42.
                    e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox95.Checked = True Then
                    ' "Falta de ar" follows the long asthma finding, so it moves down two rows
                    ' when CheckBox206 is checked.
                    e.Graphics.DrawString("Falta de ar ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox151.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção fluida ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox150.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção branca ou amarela ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox149.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção esverdeada ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox208.Checked = True Then
                    e.Graphics.DrawString("Bronquite 'em crise'", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox207.Checked = True Then
                    ' The two bronchitis entries are tested last, so when checked they always
                    ' close the breathing list.
                    e.Graphics.DrawString("Bronquite crônica", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If
        End If
        ' Stool limit: 42 plus one per unchecked box out of 11, so 53 with none checked.
        paradiminuir = 42
        ' Stool tally: one is added per unchecked box. With two stool boxes checked the limit is
        ' 51.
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
        If contLinhas < paradiminuir Then
            ' acabou(26) is set before the stool boxes are examined.
            acabou(26) = "sim"
            If (CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True) AndAlso pri(26) <> "foi" Then
                ' parouno and pri(26) are set before drawing, inside the combined content and pri
                ' condition.
                parouno = "26"
                pri(26) = "foi"

                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title row. With four stool boxes checked from row 30, the findings fill rows 31
                ' to 34 and contLinhas ends at 36, with row 35 blank.
                e.Graphics.DrawString("Fezes:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox209.Checked = True Then
                    e.Graphics.DrawString("Fezes finas e consistentes ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox111.Checked = True Then
                    e.Graphics.DrawString("Diarréia com alimentos não digeridos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox110.Checked = True Then
                    e.Graphics.DrawString("Fezes retidas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox109.Checked = True Then
                    e.Graphics.DrawString("Fezes finas com água ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox108.Checked = True Then
                    e.Graphics.DrawString("Fezes com muco ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox107.Checked = True Then
                    e.Graphics.DrawString("Fezes secas e duras", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox214.Checked = True Then
                    e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox213.Checked = True Then
                    e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox212.Checked = True Then
                    e.Graphics.DrawString("Fezes pegajosas como gelatina ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox106.Checked = True Then
                    e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox210.Checked = True Then
                    e.Graphics.DrawString("Fezes vermelhas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If
        End If
        ' Urine limit: 42 plus one per unchecked box out of 10, so 52 with none checked.
        paradiminuir = 42
        ' Urine tally: one is added per unchecked box out of ten, so each checked box lowers the
        ' limit by one.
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

        If contLinhas < paradiminuir Then
            ' acabou(27) is set before the urine boxes are examined.
            acabou(27) = "sim"
            If (CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True) AndAlso pri(27) <> "foi" Then

                ' parouno and pri(27) are set before the title is drawn.
                parouno = "27"
                pri(27) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title row; the findings follow in the order of the Ifs below, starting with
                ' "Escura".
                e.Graphics.DrawString("Urina:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox129.Checked = True Then
                    e.Graphics.DrawString("Escura", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox128.Checked = True Then
                    e.Graphics.DrawString("Clara e abundante", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox127.Checked = True Then
                    e.Graphics.DrawString("Muita urina", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox126.Checked = True Then
                    e.Graphics.DrawString("Pouca urina", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox113.Checked = True Then
                    e.Graphics.DrawString("Urina escassa e amarela ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox125.Checked = True Then
                    e.Graphics.DrawString("Incontinência/solta ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox124.Checked = True Then
                    e.Graphics.DrawString("Com  sangue /retenção ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox123.Checked = True Then
                    e.Graphics.DrawString("Enurese noturna ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox122.Checked = True Then
                    e.Graphics.DrawString("Noctúria", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox215.Checked = True Then
                    e.Graphics.DrawString("Hematúria", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If
        End If
        ' Menstruation limit: 56 plus one per unchecked box out of 15, so 71 with none checked.
        paradiminuir = 56
        ' Menstruation tally: one is added per unchecked box out of fifteen.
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
        If contLinhas < paradiminuir Then
            ' acabou(28) is set before the menstruation boxes are examined.
            acabou(28) = "sim"
            If (CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True) AndAlso pri(28) <> "foi" Then
                ' parouno and pri(28) are set before drawing.
                parouno = "28"
                pri(28) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' With all fifteen boxes checked the section uses 17 rows including the trailing
                ' blank. The limit is then 56, so the start must be row 55 or above, and the
                ' section ends by row 72.
                e.Graphics.DrawString("Menstruação:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox137.Checked = True Then
                    e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox136.Checked = True Then
                    e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox249.Checked = True Then
                    e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox130.Checked = True Then
                    e.Graphics.DrawString("Hipomenorréia", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox132.Checked = True Then
                    e.Graphics.DrawString("Amenorréia ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox133.Checked = True Then
                    e.Graphics.DrawString("Dismenorréia 'cólicas'", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox218.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox135.Checked = True Then
                    e.Graphics.DrawString("Metrorragia, irregular ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox221.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox220.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox219.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox223.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox224.Checked = True Then
                    e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox225.Checked = True Then
                    e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox211.Checked = True Then
                    e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If

        End If
        ' Leucorrhea limit: 67 plus one per unchecked box out of 5, so 72 with none checked.
        paradiminuir = 67
        ' Leucorrhea tally: one is added per unchecked box. With all five checked the limit is 67.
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
        If contLinhas < paradiminuir Then
            ' acabou(29) is set before the leucorrhea boxes are examined.
            acabou(29) = "sim"
            If (CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True) AndAlso pri(29) <> "foi" Then
                ' parouno and pri(29) are set before drawing.
                parouno = "29"
                pri(29) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title row. Five findings at most, plus the title and a blank row, make seven
                ' rows.
                e.Graphics.DrawString("Leucorréia:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox227.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox226.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox228.Checked = True Then
                    e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox222.Checked = True Then
                    e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox131.Checked = True Then
                    e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If

        End If
        ' Hiccup, belching and vomiting limit: 63 plus one per unchecked box out of 9, so 72 with
        ' none checked.
        paradiminuir = 63
        ' Tally for hiccups, belching and vomiting: one is added per unchecked box out of nine.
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

        If contLinhas < paradiminuir Then
            ' acabou(30) is set before these boxes are examined.
            acabou(30) = "sim"
            If (CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True) AndAlso pri(30) <> "foi" Then
                ' parouno and pri(30) are set before drawing.
                parouno = "30"
                pri(30) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' One title covers hiccups, belching and vomiting. The findings follow in the
                ' order of the Ifs below, hiccups first.
                e.Graphics.DrawString("Soluço, arroto e vômito:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox232.Checked = True Then
                    e.Graphics.DrawString("Soluço ruidoso e forte ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox231.Checked = True Then
                    e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox230.Checked = True Then
                    e.Graphics.DrawString("Arroto com cheiro ácido ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox229.Checked = True Then
                    e.Graphics.DrawString("Arroto com som alto ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox216.Checked = True Then
                    e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox235.Checked = True Then
                    e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox234.Checked = True Then
                    e.Graphics.DrawString("Vômito amarelo de sabor amargo ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox233.Checked = True Then
                    e.Graphics.DrawString("Vômito ácido e fétido ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox217.Checked = True Then
                    e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If
        End If
        ' Smell limit: 66 plus one per unchecked box out of 6, so 72 with none checked.
        paradiminuir = 66
        ' Smell tally: one is added per unchecked box out of six.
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

        If contLinhas < paradiminuir Then
            ' acabou(31) is set before the smell boxes are examined.
            acabou(31) = "sim"
            If (CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True) AndAlso pri(31) <> "foi" Then
                ' parouno and pri(31) are set before drawing.
                parouno = "31"
                pri(31) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title row; up to six findings follow, then the trailing blank row.
                e.Graphics.DrawString("Olfação:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox241.Checked = True Then
                    e.Graphics.DrawString("Hálito fétido na boca", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox240.Checked = True Then
                    e.Graphics.DrawString("Hálito ácido ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox239.Checked = True Then
                    e.Graphics.DrawString("Cheiro de peixe ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox238.Checked = True Then
                    e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox237.Checked = True Then
                    e.Graphics.DrawString("Flatulência fétida ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox236.Checked = True Then
                    e.Graphics.DrawString("Catarro com sangue com cheiro fétido", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If
        End If
        ' Vertigo limit: 42 plus one per unchecked box out of 6, so 48 with none checked.
        paradiminuir = 42
        ' Vertigo tally: one is added per unchecked box. With all six checked the limit is 42, so
        ' the section needs fewer than 42 rows used.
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
        If contLinhas < paradiminuir Then
            ' acabou(32) is set before the vertigo boxes are examined.
            acabou(32) = "sim"
            If (CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True) AndAlso pri(32) <> "foi" Then
                ' parouno and pri(32) are set before drawing.
                parouno = "32"
                pri(32) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title row. With all six boxes checked the list takes seven finding rows, since
                ' CheckBox245's text spans two.
                e.Graphics.DrawString("Vertigens:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox245.Checked = True Then
                    ' Split into two rows for the same reason as the long breathing finding:
                    ' DrawString at a point does not wrap.
                    e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox242.Checked = True Then
                    ' This long finding is drawn on a single row, unlike the CheckBox245 finding
                    ' above it, which is split into two calls.
                    e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox204.Checked = True Then
                    e.Graphics.DrawString("Tontura crônica com inicio gradual", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox243.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox244.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox251.Checked = True Then
                    e.Graphics.DrawString("Tontura aguda e forte com inicio subito", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
            End If
        End If

        ' Pregnancy answer, reached while at most 66 rows are used. It takes one row plus one
        ' blank row.
        If contLinhas <= 66 Then
            ' acabou(33) is set before ComboBox31 is read.
            acabou(33) = "sim"
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' Trace from row 50: the pregnancy answer is on row 50, and contLinhas reaches
                    ' 52, leaving row 51 blank.
                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linha = linha + 20
                    contLinhas = contLinhas + 1
                    ' The duration is printed only inside the ComboBox31 block, so text in
                    ' TextBox20 alone prints nothing.
                    If TextBox20.Text <> "" Then
                        parouno = "33"
                        pri(33) = "foi"
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                        ' In the trace this is row 52, at x = 300 from the page edge; contLinhas
                        ' then ends at 54 with row 53 blank.
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, f9, Brushes.Black, 300, linhaAtual, New StringFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If

        ' Other symptoms, reached while at most 64 rows are used. The list is printed once, as
        ' comma-joined wrapped text.
        If contLinhas <= 64 Then

            ' The pri(34) test encloses acabou(34) as well, so after the symptom list has printed,
            ' later calls neither redraw it nor touch acabou(34).
            If pri(34) <> "foi" Then
                Dim sizeRect2 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                acabou(34) = "sim"

                ' acabou(34) is already set at this point, so an empty symptom list still counts
                ' as reached. The Count check protects Items(0) below.
                If sintomaspaciente.Items.Count <> 0 Then
                    ' A blank row before the symptom list. The next line computes the row without
                    ' topo, which is 0 on this page, so the y is the same either way.
                    contLinhas = contLinhas + 1
                    linhaAtual = (contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' When fewer than 9 rows are used, 9 are added, so this list never starts
                    ' above row 9. For example, 2 becomes 11.
                    If contLinhas < 9 Then
                        contLinhas = contLinhas + 9
                    End If
                    ' parouno and pri(34) are set only when at least one symptom item exists; with
                    ' an empty list, pri(34) stays unset.
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""

                    ' The first item's text opens the list; later items are appended with ", "
                    ' exactly as for the pain list.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If
                    For cn = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun & ", " & sintomaspaciente.Items.Item(cn).SubItems(0).Text
                    Next

                    unir.Text = unun
                    ' Trace from row 20: the first two increments take contLinhas to 22, this step
                    ' to 23, and the list is drawn at y = 23 × line height; the next line raises
                    ' contLinhas to 33.
                    contLinhas = contLinhas + 1
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Ten rows are reserved for the wrapped symptom text before the length-based
                    ' adjustment below.
                    contLinhas = contLinhas + 10
                    Dim box As New RectangleF(e.MarginBounds.Left, linhaAtual + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim boxA As New RectangleF(e.MarginBounds.Left, linhaAtual, e.MarginBounds.Width, e.MarginBounds.Height)

                    Dim boxSize As System.Drawing.SizeF = e.Graphics.MeasureString("Outros sintomas: " & unir.Text, f9, sizeRect, strFormat, 50, 15)
                    ' Drawn at the row itself (boxA), without the small offset the other wrapped
                    ' lists use.
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, f9, Brushes.Black, boxA, strFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Estimate again based on about 90 characters per printed row.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Worked values: 200 characters adds Int(2.22) - 1 = 1 more row, 120
                        ' characters adds 0, and lists under 90 characters take the branch below.
                        contLinhas = contLinhas + Int(Len(unir.Text) / 90) - 1
                    Else
                        ' A list under 90 characters adds 2 rows; in the trace contLinhas goes
                        ' from 33 to 35.
                        contLinhas = contLinhas + 2
                    End If

                End If
                ' unir is cleared whether or not there were any symptom items.
                unir.Text = ""

            End If
        End If

        ' Physiognomy limit: 25 plus one per listed box left unchecked. With none of the 26 listed
        ' boxes checked the limit is 51, and each checked box lowers it by one.
        paradiminuir = 25
        ' Physiognomy tally: one is added per unchecked box out of 26, starting from 25.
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

        ' Sections 36 (tongue) and 37 (eye according to TCM) sit inside this If. They are only
        ' considered on a call where the physiognomy space test passes. Moving them out of this
        ' block changes when they can print.
        If contLinhas < paradiminuir Then
            ' acabou(35) is set before the physiognomy boxes are examined.
            acabou(35) = "sim"
            If (CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True) AndAlso pri(35) <> "foi" Then

                ' Same rule as the symptom list: fewer than 9 rows used means 9 are added.
                If contLinhas < 9 Then
                    contLinhas = contLinhas + 9
                End If
                Dim contall As Integer
                ' The block always advances at least 24 rows from its start, enforced by the check
                ' at its end. This gives the face image drawn beside the list a fixed band even
                ' when few findings are checked. For example, starting at row 20 with 5 findings,
                ' contLinhas ends at 44, not 27.
                contall = contLinhas + 24
                ' Trace from row 20: contall is 44, the title and face image sit on row 20, and
                ' the findings start on row 21.
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
                ' pri(35) is set before drawing; from this block on, parouno is left unchanged.
                pri(35) = "foi"
                ' The face image is drawn 300 units right of the margin at the title's row, so the
                ' findings run down its left side.
                Using imgFace As Image = My.Resources.face
                    e.Graphics.DrawImage(imgFace, esquerda + 300, linhaAtual)
                End Using
                ' The title uses f (10 pt bold underlined), but the row step is still one f9 row.
                e.Graphics.DrawString("Fisiognomonia:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If CheckBox67.Checked = True Then
                    ' The findings are drawn in this order: CheckBox67 to 70, then 253 to 256,
                    ' then the remaining region findings, then CheckBox80 before the two ear
                    ' findings. This differs from the order of the condition above.
                    e.Graphics.DrawString("Região 1 com edema", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                ' Testing Checked without "= True" gives the same result as the other Ifs.
                If CheckBox65.Checked Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If
                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                End If

                ' Raises the counter to the 24-row minimum set at the start of the block. A longer
                ' list keeps its own end row.
                If contLinhas < contall Then
                    contLinhas = contall
                End If

            End If '35

            ' Tongue limit: 3 plus one per listed box left unchecked. With none of the 47 listed
            ' boxes checked the limit is 50.
            paradiminuir = 3
            ' Tongue tally: one is added per unchecked box out of 47, starting from 3. With all 47
            ' checked the limit is 3.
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
            If CheckBox55.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox58.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox38.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox42.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox59.Checked = False Then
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
            If CheckBox45.Checked = False Then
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

            If contLinhas < paradiminuir Then

                ' acabou(36) is set only when the physiognomy test above and this tongue test both
                ' pass on the same call.
                acabou(36) = "sim"
                If (CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Two rows: the title is drawn at the starting row, and the first finding
                    ' comes one blank row below it.
                    contLinhas = contLinhas + 2
                    ' pri(36) is set before drawing; parouno is left as it was.
                    pri(36) = "foi"
                    Dim contl36 As Integer
                    ' This block advances at least 20 rows, counted after the two-row step above,
                    ' so the tongue image drawn at the title row keeps its space. The check at the
                    ' end of the block enforces this.
                    contl36 = contLinhas + 20
                    ' The tongue image goes 240 units right of the margin, starting at the title
                    ' row.
                    Using imgLingua As Image = My.Resources.lingua2
                        e.Graphics.DrawImage(imgLingua, esquerda + 240, linhaAtual)
                    End Using
                    ' The title is drawn at the starting row, beside the tongue image. The first
                    ' finding goes two rows lower.
                    e.Graphics.DrawString("Língua:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    ' Trace from row 10: the title is on row 10, contl36 is 32, and the first
                    ' finding goes on row 12.
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    If CheckBox4.Checked = True Then
                        ' Tongue findings are drawn in this order, which differs from the order of
                        ' the tally above and of the condition.
                        e.Graphics.DrawString("Pálida e úmida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If

                    ' Applies the 20-row minimum for the tongue block. A list longer than that
                    ' keeps its own end row.
                    If contLinhas < contl36 Then
                        contLinhas = contl36
                    End If

                End If
            End If
            ' Eye-according-to-TCM limit: 33 plus one per unchecked box out of 18, so 51 with none
            ' checked.
            paradiminuir = 33
            ' Eye-according-to-TCM tally: one is added per unchecked box out of 18, starting from
            ' 33.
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

            If contLinhas < paradiminuir Then
                ' Raised to at least row 9, rather than having 9 added as in the symptom and
                ' physiognomy sections.
                If contLinhas < 9 Then
                    contLinhas = 9
                End If
                ' acabou(37) is set after the row-9 floor, and only when both the physiognomy test
                ' and this test pass.
                acabou(37) = "sim"
                If (CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' pri(37) is set before drawing; parouno is left as it was.
                    pri(37) = "foi"
                    Dim cont37 As Integer
                    cont37 = contLinhas + 11
                    ' The iris image goes 150 units right of the margin, at the title row.
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        e.Graphics.DrawImage(imgIris, esquerda + 150, linhaAtual)
                    End Using

                    ' The title sits beside the eye image at the starting row. The list of signs
                    ' begins 14 rows lower, below the image.
                    contLinhas = contLinhas + 14
                    ' Trace from row 20: the iris image and this title are on row 20, "Sinais dos
                    ' olhos:" on row 34, and the first sign on row 35.
                    e.Graphics.DrawString("Olho segundo a MTC:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    ' This subheading uses f9 and takes one row before the list of signs.
                    e.Graphics.DrawString("Sinais dos olhos:", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Xi palpation limit. Each point is a superficial/deep radio pair that prints at most one
        ' row, so the limit is 56 plus one per pair with neither button set: 68 with none set and
        ' 56 with all twelve set.
        paradiminuir = 56
        ' Xi tally: And here needs both buttons of a pair to be unset; a pair with either button
        ' set adds nothing.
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
        If contLinhas < paradiminuir Then
            ' acabou(38) is set before the radio buttons are examined.
            acabou(38) = "sim"
            If (RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True) AndAlso pri(38) <> "foi" Then
                ' pri(38) is set before drawing; parouno is left as it was.
                pri(38) = "foi"

                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title in f. Trace from row 40: the title is on row 40 and the first point on row
                ' 41.
                e.Graphics.DrawString("Palpação pontos Xi:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' The outer test guarantees one button of the pair is set, so the Else branch
                ' means the second (deep) button.
                If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        ' "profundo" prints when RadioButton86 is not set, which inside this If
                        ' means RadioButton87 is the one set.
                        e.Graphics.DrawString("P6 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("C6 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("F6 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("R5 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("E34 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B63 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If

        End If
        ' Shu palpation limit, same rule as Xi: 56 plus one per unset pair, 68 at most. The pairs
        ' here are 61/63 and 62/64 for the first two points, not consecutive numbers.
        paradiminuir = 56
        ' Shu tally, same rule as Xi: a pair adds one only when neither of its buttons is set.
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
        If contLinhas < paradiminuir Then
            ' acabou(39) is set before the radio buttons are examined.
            acabou(39) = "sim"
            If (RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True) AndAlso pri(39) <> "foi" Then

                ' pri(39) is set before drawing; parouno is left as it was.
                pri(39) = "foi"
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
                ' Title in f, then one row per point that has either button set, in the order of
                ' the Ifs below.
                e.Graphics.DrawString("Palpação pontos Shu:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
                If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        ' "B13 profundo" prints when RadioButton63 is the button set in this pair.
                        e.Graphics.DrawString("B13 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B14 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B15 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B20 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B18 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B23 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B25 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B22 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B27 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B21 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B19 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("B28 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If

        ' Mo palpation limit, same rule: 56 plus one per unset pair, 68 at most.
        paradiminuir = 56
        ' Mo tally, same rule: a pair adds one only when neither of its buttons is set.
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

        If contLinhas < paradiminuir Then
            ' acabou(40) is set before the radio buttons are examined.
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                ' pri(40) is set before drawing. It is shared with the second Mo block further
                ' down.
                pri(40) = "foi"

                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' Title in f; one row per point follows, in the order of the Ifs below.
                e.Graphics.DrawString("Palpação pontos Mo:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' Left pulse limit: only the six strength pairs count, giving 59 plus one per pair with
        ' neither button set (65 at most). Each organ prints at most one row, chosen by its
        ' strength and count buttons together.
        paradiminuir = 59
        ' Left pulse tally: only the six strength pairs count, so setting only a beat-count button
        ' does not lower the limit.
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

        If contLinhas < paradiminuir Then
            ' acabou(41) is set before the pulse buttons are examined.
            acabou(41) = "sim"
            ' The header prints if any strength or beat-count button is set, but an organ row
            ' needs one of each. Setting only a count for an organ produces the header with no row
            ' for that organ.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True) AndAlso pri(41) <> "foi" Then
                ' pri(41) is set before drawing; parouno is left as it was.
                pri(41) = "foi"
                ' One blank row before the left pulse header, then the header row.
                contLinhas = contLinhas + 1
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' The header is in f, but the row step stays one f9 row.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linha = linha + 20
                ' Strength and count pairs used below. Small intestine: strength 1/2, count 4/5/6.
                ' Gallbladder: 8/9, count 14/15/13. Bladder: 10/11, count 7/12/3. Heart: 23/24,
                ' count 29/30/28. Liver: 21/22, count 26/27/25. Kidney: 19/20, count 17/18/16. In
                ' each pair the first button is "pleno e forte" and the second is "fino e fraco".
                ' In each count triple the order is more than five, four to five, fewer than four
                ' beats.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Organ rows use a different step from the findings above: linhaAtual is taken
                    ' from the current row before drawing, and contLinhas then moves on once. From
                    ' row 40: blank row 40, header on row 41, first organ on row 42, and no blank
                    ' row after the last organ.
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                ' Each If pairs one strength button with one count button; the six tests for an
                ' organ cover every combination of its two strength buttons and three count
                ' buttons.
                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If

            End If
        End If

        ' Right pulse limit: 59 plus one per strength pair with neither button set, so 65 when
        ' nothing is chosen. Beat-count buttons do not change the limit.
        paradiminuir = 59
        ' Right pulse tally: only the six strength pairs count.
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

        If contLinhas < paradiminuir Then
            ' acabou(42) is set before the pulse buttons are examined.
            acabou(42) = "sim"
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True) AndAlso pri(42) <> "foi" Then
                ' pri(42) is set before drawing; the next line adds a blank row in front of the
                ' header, as for the left pulse.
                pri(42) = "foi"
                contLinhas = contLinhas + 1
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
                ' Header in f. From row 40: blank row 40, header on row 41, first organ row on row
                ' 42.
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linha = linha + 20
                ' Pairs used below. Large intestine: strength 38/39, count 44/45/43. Stomach:
                ' 36/37, count 41/42/40. Triple heater: 34/35, count 32/33/31. Lung: 53/54, count
                ' 59/60/58. Spleen-pancreas: 51/52, count 56/57/55. Pericardium: 49/50, count
                ' 47/48/46. The order within each group is the same as for the left pulse.
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Same step as the left pulse: each matching combination takes exactly one
                    ' row, with no blank row after the last.
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                End If
            End If
        End If

        ' This is a second attempt at the Mo palpation list with a fixed limit of 55 rows. It
        ' shares pri(40) with the block above, so the list is drawn by at most one of the two
        ' during a job.
        If contLinhas <= 55 Then
            ' acabou(40) is set again here whenever at most 55 rows are used; it may already be
            ' "sim" from the first Mo block.
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                ' pri(40) is set before drawing, so the first Mo block will skip the list on any
                ' later call.
                pri(40) = "foi"

                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                ' The title and point rows repeat the first Mo block's layout exactly.
                e.Graphics.DrawString("Palpação pontos Mo:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If

                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        contLinhas = contLinhas + 1
                    End If
                End If
            End If
        End If
        ' ar is "sim" only when acabou(7) through acabou(41) are all "sim", that is, when every
        ' section up to the left pulse has passed its space test on this call or an earlier one.
        ' The diagnosis block and everything after it are gated on ar.
        Dim ar As String
        ' ar starts as "sim", and the loop turns it to "nao" at the first section from 7 upwards
        ' whose acabou flag is not "sim".
        ar = "sim"
        For Y = 7 To 41
            If acabou(Y) <> "sim" Then
                ' Exit For stops at the first missing flag. If only acabou(25) is unset, for
                ' example, ar becomes "nao" and sections 26 to 41 are not checked.
                ar = "nao"
                Exit For
            End If
        Next
        ' One row per treatment point is reserved up front. With no points the limit is 49. With 5
        ' points the block needs contLinhas below 44.
        paradiminuir = 49 - pontostratado.Items.Count

        ' acabou(44) and pri(44) are set before anything is drawn. The diagnosis, objectives and
        ' treatment points below therefore print together in one call or not at all, and are never
        ' split across calls.
        If contLinhas < paradiminuir And ar = "sim" Then
            acabou(44) = "sim"
            If pri(44) <> "foi" Then
                ' A blank row comes before the diagnosis heading. Trace from row 30: the heading
                ' is on row 31.
                contLinhas = contLinhas + 1
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                pri(44) = "foi"
                ' The diagnosis heading prints only if at least one of the three diagnosis fields
                ' has text. The rows below are still reserved either way.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    ' The heading is drawn in f, on row 31 in the trace; each diagnosis text then
                    ' starts on the row after it.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    If DIAG.Text <> "" Then
                        ' Each diagnosis text wraps in a box starting at its own row, with no
                        ' extra offset, and a full margin height tall.
                        Dim box1 As New RectangleF(e.MarginBounds.Left, linhaAtual, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim boxSize1 As System.Drawing.SizeF = e.Graphics.MeasureString("- " & DIAG.Text, f9, sizeRect, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, f9, Brushes.Black, box1, strFormat)
                        linha = linha + 20
                        ' A fixed three rows per diagnosis text, whatever its length. The yin-yang
                        ' diagnosis gets two rows.
                        contLinhas = contLinhas + 3
                        ' In the trace, DIAG is on row 32 and DIAG2 starts on row 35.
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    End If

                    If DIAG2.Text <> "" Then
                        Dim box1 As New RectangleF(e.MarginBounds.Left, linhaAtual, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim boxSize1 As System.Drawing.SizeF = e.Graphics.MeasureString("- " & DIAG2.Text, f9, sizeRect, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, f9, Brushes.Black, box1, strFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 3
                        ' The trace continues: DIAG2 on row 35, the yin-yang diagnosis on row 38,
                        ' and contLinhas reaching 40.
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim box As New RectangleF(e.MarginBounds.Left, linhaAtual, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim boxSize As System.Drawing.SizeF = e.Graphics.MeasureString("- " & DIAGYINYANG.Text, f9, sizeRect, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, f9, Brushes.Black, box, strFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 2
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    End If

                End If
                ' One row separates diagnosis from objectives. This increment also runs when no
                ' diagnosis field has text, so the objective heading then lands two rows below the
                ' block's starting row.
                contLinhas = contLinhas + 1
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                ' And binds only to the objeyinyang test. ar is already "sim" inside this block,
                ' so the heading prints whenever any of the three objective fields has text.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And ar = "sim" Then
                    ' The objective heading is drawn in f; the texts follow with the same
                    ' three-row and two-row reservations as the diagnosis.
                    e.Graphics.DrawString("Objetivo:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))

                    If obje1.Text <> "" Then
                        Dim box As New RectangleF(e.MarginBounds.Left, linhaAtual, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim boxSize As System.Drawing.SizeF = e.Graphics.MeasureString("- " & obje1.Text, f9, sizeRect, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, f9, Brushes.Black, box, strFormat)
                        linha = linha + 20
                        ' Three rows per objective text. The yin-yang objective gets two rows.
                        contLinhas = contLinhas + 3
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    End If

                    If obje2.Text <> "" Then
                        Dim box As New RectangleF(e.MarginBounds.Left, linhaAtual, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim boxSize As System.Drawing.SizeF = e.Graphics.MeasureString("- " & obje2.Text, f9, sizeRect, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, f9, Brushes.Black, box, strFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 3
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim box As New RectangleF(e.MarginBounds.Left, linhaAtual, e.MarginBounds.Width, e.MarginBounds.Height)
                        Dim boxSize As System.Drawing.SizeF = e.Graphics.MeasureString("- " & objeyinyang.Text, f9, sizeRect, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, f9, Brushes.Black, box, strFormat)
                        linha = linha + 20
                        contLinhas = contLinhas + 2
                        linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    End If
                End If

                ' Count - 1 >= 0 means at least one treatment point is listed.
                If pontostratado.Items.Count - 1 >= 0 And ar = "sim" Then
                    ' A blank row comes before the treatment list title.
                    contLinhas = contLinhas + 1
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Title first, then one row per point that has a name in its first column.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", f, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    contLinhas = contLinhas + 1
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))

                    ' CX walks every item; each printed point takes one row, and items with an
                    ' empty first column take none.
                    For CX = 0 To pontostratado.Items.Count - 1
                        ' Rows whose first column is empty are skipped. Printed rows read
                        ' SubItems(1) and SubItems(2), so each item needs three columns; otherwise
                        ' the SubItems indexer throws ArgumentOutOfRangeException.
                        If pontostratado.Items(CX).SubItems(0).Text <> "" Then
                            ' Each point is one point-anchored line of the form "A - B - C", built
                            ' from its first three columns.
                            e.Graphics.DrawString(pontostratado.Items(CX).SubItems(0).Text & " - " & pontostratado.Items(CX).SubItems(1).Text & " - " & pontostratado.Items(CX).SubItems(2).Text, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                            contLinhas = contLinhas + 1
                            linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                        End If
                    Next

                End If
            End If

        End If
        ' Auricular points come only after the diagnosis block has drawn, because they need
        ' pri(44) = "foi", which is set only in that block.
        If contLinhas < 65 And ar = "sim" And pri(44) = "foi" Then

            ' acabou(43) is set before the pri test, whenever the row, ar and pri(44) conditions
            ' hold.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then

                linhaAtual = (contLinhas * (f9.GetHeight(e.Graphics)))

                ' pri(43) is set before the query runs, so the auricular block is attempted once
                ' even if it finds no points.
                pri(43) = "foi"
                Dim AACONDU As String = ""
                'CUIDADO CONDUTAS AURICULARES
                oDB.Close()

                AbrirBanco()

                AACONDU = ""
                ' Apostrophes in both values are doubled so they stay inside the SQL string
                ' literals. nome is matched as a prefix of TextBox1.Text, busca must equal
                ' tud.Text exactly, and rows come back ordered by ponto, so the printed list
                ' follows point order.
                AACONDU = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                CarregarDataSet(AACONDU)
                unun = ""
                Dim salva As Integer
                ' salva counts the rows read, starting at 1, and decides only whether a separator
                ' goes in front of the next ponto.
                salva = 1
                ' salva is 1 only for the first row. The first ponto starts the list without a
                ' separator, and every later row is appended after ", ".
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If salva = 1 Then
                            ' For rows with ponto "A", "B" and "C", unun becomes "A", then "A, B",
                            ' then "A, B, C".
                            unun = CType(oDataRow.Item("ponto"), String)
                        End If

                        If salva <> 1 Then
                            unun = (unun + ", " + oDataRow.Item("ponto"))
                        End If
                        salva = salva + 1
                    End If
                Next
                unir.Text = unun

                ' With no matching rows, unun stays empty and nothing is drawn or reserved.
                If unun <> "" Then
                    ' One blank row before the auricular list, which is drawn 8 units below its
                    ' row.
                    contLinhas = contLinhas + 1

                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1
                    Dim box As New RectangleF(e.MarginBounds.Left, linhaAtual + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim boxSize As System.Drawing.SizeF = e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, f9, sizeRect, strFormat, 50, 15)
                    ' The list box starts 8 units below its row and is a full margin height tall,
                    ' so the text wraps within the margins.
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, f9, Brushes.Black, box, strFormat)
                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    ' Same 90-characters-per-row estimate as the pain list. A list under 90
                    ' characters reserves 5 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' No extra row is added here, unlike the pain list: 200 characters adds
                        ' Int(2.22) = 2 rows.
                        contLinhas = contLinhas + Int(Len(unir.Text) / 90)
                    Else
                        contLinhas = contLinhas + 5
                    End If
                End If
                ' Cleared so the auricular points are not reused by later text built in unir.
                unir.Text = ""
            End If
        End If

        ' Chiropractic vertebrae print only after the diagnosis block has drawn (pri(44) = "foi")
        ' and while at most 66 rows are used.
        If contLinhas <= 66 And ar = "sim" And pri(44) = "foi" Then
            ' unun is cleared before and after this block, so the vertebra list does not mix with
            ' other text built in it.
            unun = ""
            ' acabou(45) is set whenever the row, ar and pri(44) conditions hold.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                ' pri(45) is set before the list is built, so an empty Listquiro still marks the
                ' section done.
                pri(45) = "foi"
                If Listquiro.Items.Count - 1 >= 0 Then

                    ' The first entry is taken as is. If it is empty and the next entry is "T4",
                    ' unun becomes ", T4".
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For cn = 1 To Listquiro.Items.Count - 1
                        ' Later entries with empty text are skipped when building the comma-joined
                        ' vertebra list.
                        If Listquiro.Items(cn).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items.Item(cn).SubItems(0).Text
                        End If
                    Next
                    contLinhas = contLinhas + 1

                    linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                    contLinhas = contLinhas + 1

                    ' One point-anchored line, so the vertebra list does not wrap. Trace from row
                    ' 50: blank row 50, this line on row 51, contLinhas ends at 52.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                    linha = linha + 20
                End If
            End If
            unun = ""
        End If
        ' The consent text and signature take 17 rows (2 + 1 + 1 + 1 + 4 + 6 + 1 + 1). Starting at
        ' row 55, the block ends at row 72.
        If contLinhas <= 55 And ar = "sim" Then
            ' acabou(46) is set before the wider ta check below.
            acabou(46) = "sim"
            Dim ta As String
            ta = "sim"
            ' Unlike ar, this loop also requires acabou(42) through acabou(45). The consent only
            ' prints after the right pulse, auricular points, diagnosis and chiropractic blocks
            ' have all been reached.
            For Y = 7 To 45
                If acabou(Y) <> "sim" Then
                    ta = "nao"
                    Exit For
                End If
            Next
            If ta = "sim" And pri(46) <> "foi" Then
                ' pula is set to "nao" only here, once the consent block starts drawing.
                pula = "nao"
                pri(46) = "foi"
                ' Two blank rows come before the consent text. Trace from row 50: the first line
                ' goes on row 52.
                contLinhas = contLinhas + 2
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
                ' The consent paragraph is split into three point-anchored lines with fixed text,
                ' one row each: rows 52, 53 and 54 in the trace.
                e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
                e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
                e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                ' In the trace, the date line goes on row 59, leaving rows 55 to 58 empty.
                contLinhas = contLinhas + 4
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                ' The place and date line uses the row computed just above. Six rows are then left
                ' as signing space.
                e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", f9, Brushes.Black, esquerda, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                ' Six rows of signing space: the signature line goes on row 65 in the trace.
                contLinhas = contLinhas + 6
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                ' tamanhoString and x are not declared in this handler, so they are form members
                ' reused by this centering code.
                tamanhoString = e.Graphics.MeasureString("_______________________", f9, e.PageBounds.Width)
                ' Centered across the whole page width, not the margin area. For example, an
                ' 850-wide page with a 150-wide line gives x = 350.
                x = (e.PageBounds.Width - tamanhoString.Width) / 2
                e.Graphics.DrawString("_______________________", f9, Brushes.Black, x, linhaAtual, New StringFormat)
                contLinhas = contLinhas + 1
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                ' The caption is centered the same way, one row below the signature line.
                tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", f9, e.PageBounds.Width)
                x = (e.PageBounds.Width - tamanhoString.Width) / 2
                ' The caption is on row 66 in the trace, and contLinhas ends at 67.
                e.Graphics.DrawString("Assinatura do cliente", f9, Brushes.Black, x, linhaAtual, New StringFormat)
                linhaAtual = (topo + contLinhas * (f9.GetHeight(e.Graphics)))
                contLinhas = contLinhas + 1
            End If
        End If
        ' PaginaAtual is left at 4 when the handler returns.
        PaginaAtual = 3

        ' The rule is drawn 10 units above MarginBounds.Bottom. The footer text below sits at
        ' Bottom itself, in the bottom margin, under all row-based content.
        e.Graphics.DrawLine(mypen, esquerda, fundo - 10, direita, fundo - 10)
        Dim Datahoje As Date
        ' FormatDateTime returns a string, which is converted back into a Date with a midnight
        ' time. When it is joined to text below, VB shows only the date part, so the footer
        ' carries no time of day.
        Datahoje = FormatDateTime(Now(), DateFormat.ShortDate)

        ' The footer starts at esquerda with rodinha's text, followed by the print date.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & Datahoje, f8, Brushes.Black, esquerda, fundo, New StringFormat)
        ' The page number is the literal 3; PaginaAtual is not used for it.
        e.Graphics.DrawString("Página : 3", f8, Brushes.Black, direita - 50, fundo, New StringFormat)
        PaginaAtual = PaginaAtual + 1

        ' The fonts, pen and string formats made at the top are disposed after the last drawing
        ' call. f8 is read by the footer, so these calls must stay after it.
        f9.Dispose()
        f.Dispose()
        fc.Dispose()
        fcU.Dispose()
        f12.Dispose()
        f8.Dispose()
        Fonte.Dispose()
        mypen.Dispose()
        formatoCent.Dispose()
        strFormat.Dispose()
        strFormatLinha.Dispose()

    End Sub

End Class
