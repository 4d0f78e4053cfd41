Imports System.Drawing.Printing
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints page two of the intake record in a single call. Every vertical position is a row
    ''' number, cont, times the line height of font f. Each section starts only while cont is below
    ''' that section's own limit. pri(n) = "foi" marks section n as printed, and later calls skip
    ''' it. acabou(n) = "sim" marks that section n was reached on this call, whether or not it had
    ''' anything to print. The diagnosis, auricular, chiropractic and consent blocks at the end wait
    ''' on those acabou entries.
    ''' </summary>
    Private Sub pdd2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)


        'Criando caneta, caixa de texto e margens
        Dim pn As Pen
        Dim Strline As StringFormat
        ' strFormat is the one layout format passed to every paragraph drawn into a rectangle: the
        ' pain list, the pain location, other symptoms, diagnosis, goals and auricular points.
        ' Single-row texts are drawn at a point with a fresh default StringFormat instead, so the
        ' word-trimming setting never touches them.
        Dim strFormat As New StringFormat()
        ' Word trimming applies to text drawn into a rectangle with strFormat. A string that
        ' overflows its rectangle is cut at a word boundary rather than mid-word.
        strFormat.Trimming = StringTrimming.Word

        Dim stringToPrint As String = RichTextBox1.Text
        ' dataimpressao gets its value only near the end of the method and is read only by the
        ' footer text, so the body of the page never depends on it.
        Dim dataimpressao As Date
        Dim g As StringFormat
        ' Every font created below is released by the Dispose calls at the end of the method. Each
        ' call of this handler therefore builds a fresh set and frees it again, and none of these
        ' fonts is kept between pages.
        Dim f As Font, f1 As Font, f2 As Font, fRod As Font, f15bu As Font, f12bu As Font
        Dim f13 As Font
        Dim limDOC As Single
        ' CabecX is the left margin edge, the x used for nearly every heading and item. CabecY is
        ' the vertical origin added to every row position, so changing it would shift the whole
        ' page body up or down as one block.
        Dim CabecY, CabecX, CabecX1 As Single
        Dim DimPosYDir, DimpossYint As Single
        Dim DimPosX, DimPosY As Integer
        Dim LOCAL As String
        Dim lpp As Single = 0.0
        ' ylinha is the y of the row about to be drawn. It is always rebuilt from cont instead of
        ' being advanced on its own, so cont is the only value that carries vertical position from
        ' one section to the next.
        Dim ylinha As Single = 0.0
        ' cont counts rows from the top of the page. Each section compares it with its own limit
        ' before starting and adds one for every row it uses. The value it holds after one section
        ' therefore decides whether the next section fits on this call.
        Dim cont As Integer = 0


        ' CabecY is 0, so every row position below is measured from the top edge of the page, not
        ' from the top margin. Text starts at the left margin.
        CabecX = e.MarginBounds.Left
        CabecY = 0
        ' DimPosYDir is the right margin edge and DimpossYint the bottom margin edge. Both are
        ' used only by the footer at the end.
        DimPosYDir = e.MarginBounds.Right
        DimpossYint = e.MarginBounds.Bottom

        LOCAL = e.MarginBounds.Location.X.ToString
        CabecX1 = e.MarginBounds.X

        ' Creating StringFormat object for line spacing. 
        Strline = New StringFormat()
        Strline.Alignment = StringAlignment.Center

        ' One-unit black pen, used for the footer rule.
        pn = New Pen(Color.Black, 1)
        ' loadin fonts into the font object. 
        limDOC = 0.0

        ' f, 9-point bold Arial, sets the row height for the whole page. Every ylinha is cont
        ' times f.GetHeight, including rows drawn in other fonts.
        f = New Font("Arial", 9, FontStyle.Bold)
        ' f2 is the font for headings that carry a picture or a result table. At 10 points it is
        ' taller than an f row, but it still takes a single row.
        f2 = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        f15bu = New Font("Arial", 15, FontStyle.Bold)
        f12bu = New Font("Arial", 15, FontStyle.Underline)

        f1 = New Font("Arial", 12, FontStyle.Bold)
        ' fRod is used only for the footer text.
        fRod = New Font("Arial", 8)
        f13 = New Font("Arial", 9)
        linha = 700

        Dim retangulo As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        ' Layout size passed to MeasureString for the wrapped paragraphs: the margin width by the
        ' margin height minus 500 units. A margin height of 900 gives 400.
        Dim tamanhoretangulo As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        'Weste novas variáveis com os tamanhos das margens
        Dim MargemSupImp As Integer
        Dim MargemQuadImp As Integer

        MargemSupImp = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        MargemQuadImp = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right

        ' Define um retângulo com as dimensões da margem 
        Dim rectangle As New RectangleF(DimPosX, DimPosY, MargemQuadImp, MargemSupImp)
        ' Define um string com as quebras de linha automáticas 
        g = New StringFormat(StringFormatFlags.LineLimit)

        ' Calculate the lines per page on the basis of the height of the page and the height of the font. 
        lpp = e.MarginBounds.Height / f13.GetHeight(e.Graphics) - 9


        linha = linha + 2
        ' Counting starts at row 1. Because CabecY is 0, the earliest row any section can draw on
        ' sits one f row height below the top edge of the page.
        cont = 1
        ' This first ylinha uses f13's height. Every section rebuilds ylinha from f before it
        ' draws, so only cont carries over from this point.
        ylinha = cont * f13.GetHeight(e.Graphics)

        ' The body always ends with Exit Do, so it runs at most once. It acts as an If on cont <=
        ' 59 around the pain section, section 7.
        Do While cont <= 59

            ' Section 7 counts as reached even with nothing to print, so an empty pain entry does
            ' not hold back the blocks that check acabou.
            acabou(7) = "sim"
            ' Section 7 opens when the pain list has entries or the location answer is filled.
            ' With both empty, only acabou(7) is set and unir.Text is cleared, and cont stays at 1
            ' for the head section.
            If (dorpaciente.Items.Count <> 0) Or (RichTextBox4.Text <> "") Then
                ' pri(7) is set before drawing, so the pain section counts as printed as soon as
                ' this branch is entered. A later call skips it.
                If pri(7) <> "foi" Then
                    ' parouno keeps, as text, the number of the last section that started
                    ' printing.
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir.Text and unun are both cleared so the joined list starts empty. The
                    ' same two buffers are reused by the other-symptoms, auricular and
                    ' chiropractic blocks further down.
                    unir.Text = ""
                    unun = ""
                    ' The Count check is needed because the outer test also lets in an empty pain
                    ' list when only RichTextBox4 is filled. Reading Items(0) from an empty list
                    ' would throw.
                    If dorpaciente.Items.Count > 0 AndAlso (dorpaciente.Items(0).SubItems(0).Text) <> "" Then
                        ' The first item's text seeds the list only when it is not empty;
                        ' otherwise unun stays as cleared above until the loop adds the later
                        ' items.
                        unun = (dorpaciente.Items(0).SubItems(0).Text)
                    End If
                    ' The first item starts the list, and each later item is added with ", " in
                    ' front. With one item the loop does not run. Items A, B, C give "A, B, C".
                    For ky As Integer = 1 To (dorpaciente.Items.Count - 1)
                        unun = unun & ", " & (dorpaciente.Items(ky).SubItems(0).Text)
                    Next
                    ' unir.Text holds the joined list while it is drawn and is emptied after the
                    ' section.
                    unir.Text = unun
                    ' Row to position: with cont 3 and a row height of 15 units, ylinha is 45
                    ' units below the page top.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' cont moves past the label row before the paragraph is drawn, so the length
                    ' estimate further down counts from the row after the one the paragraph starts
                    ' on.
                    cont = cont + 1
                    ' The text goes into a rectangle 6 units below its row and as wide as the
                    ' margins, so DrawString wraps it at the margin width.
                    Dim rectangle55 As New RectangleF(e.MarginBounds.Left, ylinha + 6, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, f, tamanhoretangulo, strFormat, 50, 15)
                    ' The rectangle is as tall as the whole margin area, so DrawString does not
                    ' clip this paragraph. The rows it takes are estimated afterwards from the
                    ' character count, not taken from a measured height.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, f, Brushes.Black, rectangle55, strFormat)
                    ' ylinha now points at the row after the label. Either the location answer
                    ' below or the next section rebuilds it before anything else is drawn.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)

                    ' Rough wrap estimate: one extra row per 90 characters of the joined list, plus
                    ' one row for the label and the 6-unit drop. A 250-character list adds
                    ' Int(2.77) + 1 = 3 rows. Anything under 90 characters adds a fixed 6 rows
                    ' instead.
                    If (Int(Len(unir.Text) / 90)) > 0 Then
                        cont = cont + (Int(Len(unir.Text) / 90)) + 1
                    Else
                        ' Trace from cont 1: the list is drawn from row 1, cont becomes 2 and then
                        ' 8, so the next text starts seven rows lower.
                        cont = cont + 6
                    End If

                    ' The pain-location answer sits inside section 7's once-only branch. It prints
                    ' together with the pain list and never on its own on a later call.
                    If RichTextBox4.Text <> "" Then

                        parouno = "7"
                        pri(7) = "foi"

                        ' The location answer starts on the row cont reached after the pain-list
                        ' estimate. After a short list drawn from cont 1, that is row 8.
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                        ' Drawn 20 units below its row, so the wrapped answer starts clear of the
                        ' list above.
                        Dim rectangle56 As New RectangleF(e.MarginBounds.Left, ylinha + 20, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, f, tamanhoretangulo, strFormat, 50, 15)
                        ' The question is long and the answer is appended to it, so this paragraph
                        ' normally wraps. The rectangle again spans the full margin width and
                        ' begins 20 units below its row.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, f, Brushes.Black, rectangle56, strFormat)

                        ' Same estimate for the answer text; under 90 characters it adds 4 rows.
                        If (Int(Len(RichTextBox4.Text) / 90)) > 0 Then
                            ' Unlike the pain list, no extra row is added for the label here, so a
                            ' 180-character answer adds exactly Int(2) = 2 rows.
                            cont = cont + (Int(Len(RichTextBox4.Text) / 90))
                        Else
                            ' From cont 8, the answer is drawn on row 8, cont becomes 9 and then
                            ' 13, which is where the head section would begin.
                            cont = cont + 4
                        End If
                    End If
                End If
            End If
            ' unir is emptied whether or not anything was printed, so the next section starts from
            ' an empty buffer.
            unir.Text = ""
            Exit Do
        Loop

        ' The head section needs cont below 65. With all four items checked it uses up to six
        ' rows.
        If cont < 65 Then

            ' acabou(8) is set as soon as the room check passes, before any head box is tested. An
            ' empty head section therefore still counts as reached for the RodaP test near the
            ' end.
            acabou(8) = "sim"
            ' The head list opens only when at least one of its four boxes is checked and pri(8)
            ' is not yet "foi". The inner test below repeats the pri(8) condition.
            If (CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True) And pri(8) <> "foi" Then
                If pri(8) <> "foi" Then

                    ' Row pattern shared by the list sections. The heading goes on row cont, then
                    ' ylinha moves to the next row before any item, and each item drawn moves it
                    ' one row further. Starting at cont 10 with two items checked, the heading is
                    ' on row 10, the items on rows 11 and 12, and cont ends at 14, leaving row 13
                    ' blank before the next section.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' Items are drawn at a point, not in a rectangle, so they are not wrapped and
                    ' each takes exactly one row.
                    e.Graphics.DrawString("Cabeça:", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' Each checked item is drawn on ylinha, and then ylinha moves to the row cont
                    ' points at. Unchecked items therefore leave no blank rows between the ones
                    ' that print.
                    If (CheckBox117.Checked = True) Then
                        e.Graphics.DrawString("Oligofrenia", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox116.Checked = True) Then
                        e.Graphics.DrawString("Fontanela afundada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox115.Checked = True) Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox114.Checked = True) Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                    ' Here parouno and pri are set after drawing, so the section is marked only
                    ' once its whole list has been drawn.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If

        ' The hair section starts while cont is 62 or lower. Seven items plus the heading need up
        ' to nine rows.
        If cont <= 62 Then

            ' The hair section counts as reached whenever cont is 62 or lower, even when none of
            ' its seven boxes is checked.
            acabou(9) = "sim"
            ' Trace with only CheckBox139 checked and cont 30: the heading goes on row 30, "Caspa"
            ' on row 31, and cont ends at 33, leaving row 32 blank.
            If (CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True _
                Or CheckBox138.Checked = True Or CheckBox139.Checked = True) And (pri(9) <> "foi") Then

                ' The heading row is taken before cont moves. Every list section uses this order,
                ' so the heading always sits on the row cont held when the section started.
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                e.Graphics.DrawString("Cabelos:", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                ' Items print in the fixed order of these Ifs, CheckBox121 first and CheckBox139
                ' last, whatever order the boxes were ticked in on the form.
                If (CheckBox121.Checked = True) Then
                    e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox120.Checked = True) Then
                    e.Graphics.DrawString("Queda de cabelos repentina", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox119.Checked = True) Then
                    e.Graphics.DrawString("Queda de cabelos em jovens", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox118.Checked = True) Then
                    e.Graphics.DrawString("Cabelos brancos", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox134.Checked = True) Then
                    e.Graphics.DrawString("Queda de cabelos", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox138.Checked = True) Then
                    e.Graphics.DrawString("Cabelos secos e quebradiços", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox139.Checked = True) Then
                    e.Graphics.DrawString("Caspa", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If

                ' As in the head section, the marks are set after the list is drawn. parouno reads
                ' "9" once this point is passed.
                parouno = "9"
                pri(9) = "foi"
            End If
        End If

        ' The eye section starts while cont is 60 or lower. Nine items plus the heading need up to
        ' eleven rows.
        If cont <= 60 Then
            ' The eye section counts as reached at cont 60 or lower. With all nine items checked
            ' it ends at 60 + 11 = 71.
            acabou(10) = "sim"
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or _
            CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or _
            CheckBox154.Checked = True Or CheckBox155.Checked = True And (pri(10) <> "foi") Then

                ' parouno becomes "10" here, ahead of the inner pri(10) check, each time the outer
                ' test passes.
                parouno = "10"
                ' The whole eye list sits behind this check, and setting pri(10) is its first
                ' step. The list therefore prints at most once across calls.
                If pri(10) <> "foi" Then

                    pri(10) = "foi"
                    linha = linha + 1
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 40, "Olhos:" lands on row 40 and the first checked item on row 41.
                    ' With two items checked, cont ends at 44.
                    e.Graphics.DrawString("Olhos:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If (CheckBox153.Checked = True) Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox145.Checked = True) Then
                        e.Graphics.DrawString("Órbitas inchadas ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox144.Checked = True) Then
                        e.Graphics.DrawString("Olhos fundos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox143.Checked = True) Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox142.Checked = True) Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox141.Checked = True) Then
                        e.Graphics.DrawString("Olhos avermelhados", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox140.Checked = True) Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox154.Checked = True) Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox155.Checked = True) Then
                        ' The longest eye item is still drawn on one row. Unlike the split items
                        ' in the breathing and vertigo sections, its text is not divided, so it
                        ' keeps the one-row count the limit assumes.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                End If
            End If
        End If

        ' pri(11) is part of the outer test here, unlike most sections. On a call where the ears
        ' were already printed, this block does not set acabou(11), and RodaP below then treats
        ' section 11 as not reached.
        If (cont <= 66 And pri(11) <> "foi") Then

            acabou(11) = "sim"
            If (CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True) And (pri(11) <> "foi") Then

                ' Section 11 is marked before any of its lines is drawn, as section 7 is.
                parouno = "11"
                pri(11) = "foi"
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                ' The heading and up to three items use at most five rows, so a start at the limit
                ' of 66 ends by row 71.
                e.Graphics.DrawString("Orelhas:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                ' Trace with CheckBox156 and CheckBox174 checked from cont 50: "Hélice flácida e
                ' negra" lands on row 51, "Hélice rosada" on row 52, and cont ends at 54.
                If (CheckBox156.Checked = True) Then
                    e.Graphics.DrawString("Hélice flácida e negra", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox157.Checked = True) Then
                    e.Graphics.DrawString("Secreção purulenta do ouvido interno ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox174.Checked = True) Then
                    e.Graphics.DrawString("Hélice rosada ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
            End If
        End If
        ' Nose items print in the order of the Ifs below (177, 248, 176, 250, 175), which differs
        ' from the order tested here.
        If (cont <= 63) Then

            ' The nose section counts as reached at cont 63 or lower. Five items plus the heading
            ' and the trailing blank row end by row 70.
            acabou(12) = "sim"
            If (CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True) And (pri(12) <> "foi") Then
                If pri(12) <> "foi" Then

                    ' Marked before drawing, so a later call skips the nose list even if this call
                    ' is interrupted after this point.
                    parouno = "12"
                    pri(12) = "foi"
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 20, "Nariz:" is on row 20 and the first checked item on row 21.
                    ' With all five checked, cont ends at 27.
                    e.Graphics.DrawString("Nariz:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If (CheckBox177.Checked = True) Then
                        e.Graphics.DrawString("Secreção aquosa ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox248.Checked = True) Then
                        e.Graphics.DrawString("Sinusite", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox176.Checked = True) Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox250.Checked = True) Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox175.Checked = True) Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
            End If
        End If

        ' The bruxism answer takes two rows: its own row and one blank row after it.
        If (cont <= 66) Then

            ' The bruxism answer counts as reached at cont 66 or lower, and its two rows take cont
            ' to at most 68.
            acabou(13) = "sim"
            ' An empty bruxism answer prints nothing and leaves cont unchanged, so the lips
            ' section starts on the same row.
            If (trism.Text <> "") And (pri(13) <> "foi") Then
                If pri(13) <> "foi" Then
                    parouno = "13"

                    pri(13) = "foi"
                    ' The answer row is cont itself. From cont 30 the text lands on row 30 and
                    ' cont ends at 32.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' Drawn at a point, so a long answer is not wrapped to the margin width.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    ' This second step leaves the blank row that separates the bruxism answer from
                    ' the next section.
                    cont = cont + 1

                End If
            End If
        End If

        ' The lips section starts while cont is 62 or lower. Seven items plus the heading need up
        ' to nine rows.
        If cont <= 62 Then

            ' The lips section counts as reached at cont 62 or lower, whether or not any of its
            ' boxes is checked.
            acabou(14) = "sim"
            ' Any one of the seven lip boxes opens the list, provided pri(14) is not yet "foi".
            If (CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or _
                CheckBox181.Checked = True Or CheckBox180.Checked = True Or _
                CheckBox179.Checked = True Or CheckBox178.Checked = True) And (pri(14) <> "foi") Then
                If pri(14) <> "foi" Then

                    ' Marked before drawing, like sections 7, 10, 11 and 12, unlike the head and
                    ' hair sections, which mark afterwards.
                    parouno = "14"
                    pri(14) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' Trace with all seven boxes checked from cont 45: the items fill rows 46 to
                    ' 52 and cont ends at 54.
                    e.Graphics.DrawString("Lábios:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If (CheckBox184.Checked = True) Then
                        e.Graphics.DrawString("Lábios pálidos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox183.Checked = True) Then
                        e.Graphics.DrawString("Lábios purpúreos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox182.Checked = True) Then
                        e.Graphics.DrawString("vermelho escuros ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox181.Checked = True) Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox180.Checked = True) Then
                        e.Graphics.DrawString("Sialorréia", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox179.Checked = True) Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox178.Checked = True) Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
            End If
        End If
        ' The teeth and gums section starts while cont is 59 or lower. Ten items plus the heading
        ' need up to twelve rows.
        If (cont <= 59) Then

            ' Teeth and gums count as reached at cont 59 or lower. With all ten boxes checked the
            ' section ends at 59 + 12 = 71.
            acabou(15) = "sim"
            ' Any one of the ten boxes opens the list; CheckBox246 and CheckBox112 sit between the
            ' others in both this test and the print order.
            If (CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True _
                Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True _
                Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True) And (pri(15) <> "foi") Then

                ' Marked before drawing, with parouno set to "15" just above.
                parouno = "15"
                pri(15) = "foi"

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                ' From cont 20 with three items checked, the heading is on row 20, the items on
                ' rows 21 to 23, and cont ends at 25.
                e.Graphics.DrawString("Dentes e gengivas:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                If (CheckBox191.Checked = True) Then
                    e.Graphics.DrawString("Dentes secos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox190.Checked = True) Then
                    e.Graphics.DrawString("Dente seco como osso morto ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox189.Checked = True) Then
                    e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox188.Checked = True) Then
                    e.Graphics.DrawString("Mastigar durante o sono ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox246.Checked = True) Then
                    e.Graphics.DrawString("Gengivite", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox187.Checked = True) Then
                    e.Graphics.DrawString("Gengiva pálida ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox186.Checked = True) Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox185.Checked = True) Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox112.Checked = True) Then
                    e.Graphics.DrawString("Dor das gengivas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If (CheckBox247.Checked = True) Then
                    e.Graphics.DrawString("Gengiva com hemorragia", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
            End If
        End If
        ' The throat answer takes one printed row plus one blank row.
        If cont <= 66 Then

            ' The throat answer counts as reached at cont 66 or lower.
            acabou(16) = "sim"
            ' An empty ComboBox7 text skips the throat line entirely and leaves cont where it was.
            If (ComboBox7.Text <> "") And (pri(16) <> "foi") Then
                If pri(16) <> "foi" Then

                    parouno = "16"
                    pri(16) = "foi"
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' The label and the answer share one row. From cont 60 it is drawn on row 60
                    ' and cont ends at 62.
                    e.Graphics.DrawString("Garganta " + ComboBox7.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20

                    cont = cont + 1
                End If
            End If
        End If

        ' Room limit for the perspiration section. It starts at 54 and gains one for each of the
        ' 14 boxes left unchecked, so each checked box lowers it by one, matching the one row each
        ' checked item prints. With none checked the limit is 68. With 3 checked it is 54 + 11 =
        ' 65, so the section starts only while cont is 64 or lower.
        paradiminuir = 54
        ' These 14 checks are independent. Only how many boxes are unchecked changes the limit,
        ' not which ones.
        If CheckBox198.Checked = False Then paradiminuir = paradiminuir + 1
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
        ' After the last check paradiminuir lies between 54, with all 14 checked, and 68, with
        ' none checked.
        If CheckBox103.Checked = False Then paradiminuir = paradiminuir + 1

        ' acabou(17) is set only when cont is under the limit computed above. If the section is
        ' skipped here, RodaP cannot become "sim" on this call.
        If cont < paradiminuir Then

            ' With k boxes checked the limit is 68 - k, so the latest start is 67 - k. The list
            ' takes k + 2 rows, so it ends by row 69 whatever k is.
            acabou(17) = "sim"
            ' The entry test covers the same 14 boxes as the limit count above, so a box added to
            ' one list must be added to the other to keep the arithmetic right.
            If (CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or _
               CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or _
             CheckBox203.Checked = True Or _
             CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or _
             CheckBox192.Checked = True Or CheckBox103.Checked = True) And (pri(17) <> "foi") Then
                If pri(17) <> "foi" Then

                    ' Marked before drawing, with parouno set to "17".
                    parouno = "17"
                    pri(17) = "foi"
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 50 with two boxes checked, the heading is on row 50, the items on
                    ' rows 51 and 52, and cont ends at 54.
                    e.Graphics.DrawString("Transpiração:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox203.Checked = True) Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox202.Checked = True) Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox201.Checked = True) Then
                        ' This item is long but still counts as a single row, which is what the
                        ' one-row-per-box limit above assumes.
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox200.Checked = True) Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox199.Checked = True) Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox192.Checked = True) Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox103.Checked = True) Then
                        e.Graphics.DrawString("Transpira pouco", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
            End If
        End If
        ' Each of the three sleep answers prints only when filled, and any one of them marks
        ' pri(18).
        If (cont <= 66) Then

            ' The sleep block counts as reached at cont 66 or lower. With all three answers filled
            ' it uses five rows.
            acabou(18) = "sim"
            ' Any filled answer opens the block, and each answer then prints only when its own
            ' field is filled.
            If ((TextBox6.Text <> "") Or (dormerapid.Text <> "") Or (comodorm.Text <> "")) And (pri(18) <> "foi") Then
                If TextBox6.Text <> "" Then
                    parouno = "18"

                    ' The bedtime answer is followed by a blank row.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    pri(18) = "foi"

                    ' Trace with all three answers filled from cont 40: bedtime on row 40, quick
                    ' sleep on row 42, sleep quality on row 44, and cont ends at 45.
                    e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If

                ' With only this answer filled, it goes on row cont and cont moves by one. No
                ' blank row follows it.
                If dormerapid.Text <> "" Then
                    parouno = "18"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    pri(18) = "foi"

                    ' The quick-sleep answer takes one row, with no blank row after it.
                    e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                End If
                If comodorm.Text <> "" Then
                    parouno = "18"

                    ' cont is advanced before ylinha is recomputed, so the sleep-quality answer
                    ' lands one row lower, with a blank row above it.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    pri(18) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If
            End If
        End If

        ' The dream block starts while cont is 65 or lower.
        If (cont <= 65) Then

            ' The dream block counts as reached at cont 65 or lower.
            acabou(19) = "sim"
            ' Either dream field with text opens the block, provided pri(19) is not yet "foi".
            If ((sonh.Text <> "") Or (comosaosonhos.Text <> "")) And pri(19) <> "foi" Then
                If sonh.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"

                    ' Advancing before computing ylinha leaves a blank row above the dream answer.
                    cont = cont + 1
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' From cont 50, "Sonha?" goes on row 51 after the blank row, and cont ends at
                    ' 52.
                    e.Graphics.DrawString("Sonha? " & sonh.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If

                ' The second dream answer follows on the very next row. With both filled from cont
                ' 50 they sit on rows 51 and 52, and cont ends at 53.
                If comosaosonhos.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If
            End If
        End If
        ' Appetite layout: one blank row, the answer row, then one more blank row.
        If cont <= 66 Then

            ' The appetite block counts as reached at cont 66 or lower.
            acabou(20) = "sim"
            ' Any of the three appetite fields with text opens the block.
            If ((ComboBox14.Text <> "") Or (ComboBox15.Text <> "") Or (ComboBox16.Text <> "")) And (pri(20) <> "foi") Then
                If ComboBox14.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    cont = cont + 1

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' From cont 30 the appetite answer is drawn on row 31 and cont ends at 33,
                    ' leaving rows 30 and 32 blank.
                    e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If

                ' This answer reuses the ylinha left by the first answer, so when both are filled
                ' they share one row.
                If ComboBox15.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' Drawn on the same row as the appetite answer, at x 360, or on a row of
                    ' its own when that answer is empty.
                    If ComboBox14.Text = "" Then
                        ' Without the first answer, this one takes row cont for itself and cont
                        ' moves by one.
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    ' x 360 is measured from the page's left edge. The hearing block instead adds
                    ' CabecX, so its second answer moves with the margin.
                    e.Graphics.DrawString("Come muito? " & ComboBox15.Text, f, Brushes.Black, 360, ylinha, New StringFormat())
                    linha = linha + 20
                End If

                If ComboBox16.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' The summary goes on the row cont now points at, which is the blank row left
                    ' after the appetite answer.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' Trace with only the second and third answers filled from cont 30: "Come
                    ' muito?" is on row 30 at x 360, the summary directly below on row 31, and
                    ' cont ends at 32.
                    e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If
            End If
        End If

        ' The thirst block uses the appetite layout: first answer on its row, second answer beside
        ' it at x 360, summary on the following row.
        If cont <= 66 Then

            ' The thirst block counts as reached at cont 66 or lower.
            acabou(21) = "sim"
            ' Any of the three thirst fields with text opens the block.
            If ((ComboBox17.Text <> "") Or (ComboBox18.Text <> "") Or (ComboBox20.Text <> "")) And pri(21) <> "foi" Then
                If ComboBox17.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    cont = cont + 1

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' From cont 40 the thirst answer lands on row 41, with row 40 blank above and
                    ' row 42 blank below, and cont ends at 43.
                    e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If

                If ComboBox18.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    ' Same row as the thirst answer, at x 360.
                    If ComboBox17.Text = "" Then
                        ' As in the appetite block, the second thirst answer takes a row of its
                        ' own only when the first answer is empty.
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, f, Brushes.Black, 360, ylinha, New StringFormat())
                    linha = linha + 20
                End If

                If ComboBox20.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' The thirst summary goes on row cont. After a first answer from cont 40 that
                    ' is row 43.
                    e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If
            End If
        End If

        ' The hearing block uses the appetite layout.
        If cont <= 66 Then

            ' The hearing block counts as reached at cont 66 or lower.
            acabou(22) = "sim"
            ' Any of the three hearing fields with text opens the block.
            If ((ComboBox22.Text <> "") Or (senteouvidu.Text <> "") Or (quesenteouvidos.Text <> "")) And (pri(22) <> "foi") Then

                If ComboBox22.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    cont = cont + 1

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' From cont 20 the hearing answer is on row 21 and cont ends at 23.
                    e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If

                If senteouvidu.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    ' Placed 360 units right of the left margin, on the same row as the hearing
                    ' answer.
                    If ComboBox22.Text = "" Then
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    ' CabecX + 360 puts this answer 360 units right of the margin edge. It
                    ' therefore moves with the margin, unlike the fixed x 360 used by the
                    ' appetite, thirst and vision blocks.
                    e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, f, Brushes.Black, CabecX + 360, ylinha, New StringFormat())
                    linha = linha + 20
                End If

                If quesenteouvidos.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' The hearing summary goes on row cont, below any blank row the first answer
                    ' left.
                    e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If
            End If
        End If


        ' Vision block. The second answer goes beside the first, at x 360.
        If cont <= 66 Then

            ' The vision block counts as reached at cont 66 or lower.
            acabou(23) = "sim"
            ' Any of the three vision fields with text opens the block.
            If (ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "") And pri(23) <> "foi" Then
                If ComboBox25.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    cont = cont + 1

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' From cont 50 the vision answer is on row 51, and cont ends at 53.
                    e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If

                If algoolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    If ComboBox25.Text = "" Then
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    ' When both are filled, this answer shares the row of the vision answer, at x
                    ' 360 from the page edge.
                    e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, f, Brushes.Black, 360, ylinha, New StringFormat())
                    linha = linha + 20
                End If

                If sentenosolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If
            End If
        End If
        ' Speech limit: 42 plus one per unchecked box of ten. That gives 52 with none checked and
        ' 42 with all checked.
        paradiminuir = 42
        ' Each unchecked speech box raises the limit by one. Each checked box therefore lowers it
        ' by one from 52, matching the row its item takes.
        If CheckBox87.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox88.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox90.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox89.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox91.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox99.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox100.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox105.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox102.Checked = False Then paradiminuir = paradiminuir + 1
        ' After the ten checks the limit lies between 42 and 52.
        If CheckBox101.Checked = False Then paradiminuir = paradiminuir + 1
        ' With k boxes checked the latest start is 51 - k. The k + 2 rows of the list then end by
        ' row 53.
        If cont < paradiminuir Then

            ' The speech section counts as reached once this room check passes, whether or not any
            ' box is checked.
            acabou(24) = "sim"
            If (CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True _
                Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True _
                Or CheckBox102.Checked = True Or CheckBox101.Checked = True) And (pri(24) <> "foi") Then
                If (pri(24) <> "foi") Then
                    ' Marked before drawing, with parouno set to "24" just above.
                    parouno = "24"
                    pri(24) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' Trace with only CheckBox87 checked from cont 30: "Fala:" is on row 30, "Fala
                    ' incoerente" on row 31, and cont ends at 33.
                    e.Graphics.DrawString("Fala:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If (CheckBox87.Checked = True) Then

                        e.Graphics.DrawString("Fala incoerente", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox88.Checked = True) Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox90.Checked = True) Then

                        e.Graphics.DrawString("Afonia súbita", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox89.Checked = True) Then
                        e.Graphics.DrawString("Rouquidão", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox91.Checked = True) Then

                        e.Graphics.DrawString("Chorosa, gemência", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox99.Checked = True) Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox100.Checked = True) Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox105.Checked = True) Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox102.Checked = True) Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox101.Checked = True) Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                End If
            End If
        End If
        ' Breathing limit: 55 plus one per unchecked box of 17. That gives 72 with none checked
        ' and 60 with five checked.
        paradiminuir = 55
        ' Seventeen independent checks follow. Only the count of unchecked boxes affects the
        ' limit.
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
        ' After these checks the breathing limit lies between 55 and 72.
        If CheckBox207.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 71 - k, so an ordinary list ends by row 73.
        ' CheckBox206 adds one extra row because its text is split over two rows.
        If cont < paradiminuir Then

            ' Breathing counts as reached once this room check passes.
            acabou(25) = "sim"
            If (CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or _
               CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or _
             CheckBox146.Checked = True Or _
               CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or _
               CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or _
               CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True) And (pri(25) <> "foi") Then
                If pri(25) <> "foi" Then
                    ' Marked before drawing, with parouno set to "25".
                    parouno = "25"
                    pri(25) = "foi"


                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 40 with three items checked, the heading is on row 40, the items
                    ' on rows 41 to 43, and cont ends at 45.
                    e.Graphics.DrawString("Respiração:", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox206.Checked = True Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ' The first half of this item sits on the row drawn above. This step and
                        ' the next move to the following row for the second half, so the item
                        ' moves cont by two in all.
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                        ' The second half of this long item gets its own row, because point
                        ' drawing does not wrap.
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
            End If
        End If
        ' Stool limit: 42 plus one per unchecked box of 11. That gives 53 with none checked and 50
        ' with three checked.
        paradiminuir = 42
        ' Eleven stool boxes feed the limit, each unchecked one adding a row of allowance.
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
        ' After the checks the stool limit lies between 42 and 53.
        If CheckBox210.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 52 - k, and the list, k + 2 rows long, ends by
        ' row 54.
        If cont < paradiminuir Then
            ' The stool section counts as reached once the room check passes.
            acabou(26) = "sim"
            If (CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or _
               CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or _
               CheckBox213.Checked = True Or CheckBox212.Checked = True Or _
               CheckBox106.Checked = True Or CheckBox210.Checked = True) And (pri(26) <> "foi") Then
                If pri(26) <> "foi" Then

                    ' Marked before drawing, with parouno set to "26".
                    parouno = "26"
                    pri(26) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' Trace with CheckBox110 and CheckBox107 checked from cont 25: "Fezes retidas"
                    ' lands on row 26, "Fezes secas e duras" on row 27, and cont ends at 29.
                    e.Graphics.DrawString("Fezes:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox214.Checked = True) Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox213.Checked = True) Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox212.Checked = True) Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If

                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
            End If
        End If
        ' Urine limit: 42 plus one per unchecked box of 10. That gives 52 with none checked and 47
        ' with five checked.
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
        ' After the ten urine checks the limit lies between 42 and 52.
        If CheckBox215.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 51 - k, so the list ends by row 53.
        If cont < paradiminuir Then
            ' Urine counts as reached once the room check passes.
            acabou(27) = "sim"
            If (CheckBox129.Checked = True Or _
             CheckBox128.Checked = True Or _
             CheckBox127.Checked = True Or _
             CheckBox126.Checked = True Or _
             CheckBox113.Checked = True Or _
             CheckBox125.Checked = True Or _
             CheckBox124.Checked = True Or _
             CheckBox123.Checked = True _
             Or CheckBox122.Checked = True Or CheckBox215.Checked = True) And (pri(27) <> "foi") Then
                If pri(27) <> "foi" Then
                    ' Marked before drawing, with parouno set to "27".
                    parouno = "27"
                    pri(27) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 30 with one box checked, "Urina:" is on row 30, the item on row
                    ' 31, and cont ends at 33.
                    e.Graphics.DrawString("Urina:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If

                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If (CheckBox215.Checked = True) Then
                        e.Graphics.DrawString("Hematúria", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
            End If
        End If
        ' Menstruation limit: 56 plus one per unchecked box of 15. That gives 71 with none checked
        ' and 66 with five checked.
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
        ' After the 15 menstruation checks the limit lies between 56 and 71.
        If CheckBox211.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 70 - k, so the list ends by row 72.
        If cont < paradiminuir Then
            ' Menstruation counts as reached once the room check passes.
            acabou(28) = "sim"
            If (CheckBox137.Checked = True Or _
             CheckBox136.Checked = True Or
             CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or _
             CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or _
             CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or _
             CheckBox223.Checked = True Or _
             CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True) And (pri(28) <> "foi") Then
                If pri(28) <> "foi" Then

                    ' Marked before drawing, with parouno set to "28".
                    parouno = "28"
                    pri(28) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 40 with five items checked, the heading is on row 40, the items on
                    ' rows 41 to 45, and cont ends at 47.
                    e.Graphics.DrawString("Menstruação:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox136.Checked = True) Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox249.Checked = True) Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If

                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox218.Checked = True) Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                End If
            End If
        End If
        ' Leucorrhoea limit: 67 plus one per unchecked box of 5. That gives 72 with none checked
        ' and 69 with three checked.
        paradiminuir = 67
        If CheckBox227.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox226.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox228.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox222.Checked = False Then paradiminuir = paradiminuir + 1
        ' After the five leucorrhoea checks the limit lies between 67 and 72.
        If CheckBox131.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 71 - k, so the list ends by row 73.
        If cont < paradiminuir Then
            ' Leucorrhoea counts as reached once the room check passes.
            acabou(29) = "sim"
            If (CheckBox227.Checked = True Or _
             CheckBox226.Checked = True Or _
             CheckBox228.Checked = True Or _
             CheckBox222.Checked = True _
            Or CheckBox131.Checked = True) And (pri(29) <> "foi") Then
                If pri(29) <> "foi" Then

                    ' Marked before drawing, with parouno set to "29".
                    parouno = "29"
                    pri(29) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 60 with two items checked, the heading is on row 60, the items on
                    ' rows 61 and 62, and cont ends at 64.
                    e.Graphics.DrawString("Leucorréia:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If (CheckBox227.Checked = True) Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox226.Checked = True) Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox228.Checked = True) Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox222.Checked = True) Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox131.Checked = True) Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                End If
            End If
        End If
        ' Hiccup, belching and vomiting limit: 63 plus one per unchecked box of 9. That gives 72
        ' with none checked.
        paradiminuir = 63
        If CheckBox232.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox231.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox230.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox229.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox216.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox235.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox234.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox233.Checked = False Then paradiminuir = paradiminuir + 1
        ' After the nine checks the limit lies between 63 and 72.
        If CheckBox217.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 71 - k, so the list ends by row 73.
        If cont < paradiminuir Then
            ' The hiccup, belching and vomiting section counts as reached once the room check
            ' passes.
            acabou(30) = "sim"
            If (CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True _
             Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or _
             CheckBox235.Checked = True Or CheckBox234.Checked = True _
             Or CheckBox233.Checked = True Or CheckBox217.Checked = True) And (pri(30) <> "foi") Then

                If pri(30) <> "foi" Then

                    ' Marked before drawing, with parouno set to "30".
                    parouno = "30"
                    pri(30) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' Under this one heading, items print in the order hiccup, then belching, then
                    ' vomiting, following the order of the Ifs below.
                    e.Graphics.DrawString("Soluço, arroto e vômito:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If (CheckBox232.Checked = True) Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox231.Checked = True) Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox230.Checked = True) Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox229.Checked = True) Then
                        e.Graphics.DrawString("Arroto com som alto ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If

                    If (CheckBox216.Checked = True) Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox235.Checked = True) Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox234.Checked = True) Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox233.Checked = True) Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox217.Checked = True) Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                End If
            End If
        End If
        ' Smell limit: 66 plus one per unchecked box of 6. That gives 72 with none checked.
        paradiminuir = 66
        If CheckBox241.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox240.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox239.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox238.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox237.Checked = False Then paradiminuir = paradiminuir + 1
        ' After the six smell checks the limit lies between 66 and 72.
        If CheckBox236.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 71 - k, so the list ends by row 73.
        If cont < paradiminuir Then
            ' Smell counts as reached once the room check passes.
            acabou(31) = "sim"
            If (CheckBox241.Checked = True Or CheckBox240.Checked = True Or _
             CheckBox239.Checked = True Or CheckBox238.Checked = True Or _
             CheckBox237.Checked = True _
             Or CheckBox236.Checked = True) And (pri(31) <> "foi") Then

                If pri(31) <> "foi" Then

                    ' Marked before drawing, with parouno set to "31".
                    parouno = "31"
                    pri(31) = "foi"

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' From cont 55 with one item checked, the heading is on row 55, the item on
                    ' row 56, and cont ends at 58.
                    e.Graphics.DrawString("Olfação:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If (CheckBox241.Checked = True) Then

                        e.Graphics.DrawString("Hálito fétido na boca", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox240.Checked = True) Then
                        e.Graphics.DrawString("Hálito ácido ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox239.Checked = True) Then
                        e.Graphics.DrawString("Cheiro de peixe ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox238.Checked = True) Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox237.Checked = True) Then

                        e.Graphics.DrawString("Flatulência fétida ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                    If (CheckBox236.Checked = True) Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1

                    End If
                End If
            End If
        End If
        ' Vertigo limit: 42 plus one per unchecked box of 6. That gives 48 with none checked and
        ' 45 with three checked.
        paradiminuir = 42
        If CheckBox245.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox242.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox204.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox243.Checked = False Then paradiminuir = paradiminuir + 1
        If CheckBox244.Checked = False Then paradiminuir = paradiminuir + 1
        ' After the six vertigo checks the limit lies between 42 and 48.
        If CheckBox251.Checked = False Then paradiminuir = paradiminuir + 1
        ' With k boxes checked the latest start is 47 - k. The list ends by row 49, or by row 50
        ' when CheckBox245's two-row item is among them.
        If cont < paradiminuir Then
            ' Vertigo counts as reached once the room check passes.
            acabou(32) = "sim"
            If (CheckBox245.Checked = True Or CheckBox242.Checked = True Or _
             CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or _
             CheckBox251.Checked = True) And (pri(32) <> "foi") Then
                If pri(32) <> "foi" Then

                    ' Marked before drawing, with parouno set to "32".
                    parouno = "32"
                    pri(32) = "foi"
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    ' Trace with CheckBox245 and CheckBox204 checked from cont 20: the heading is
                    ' on row 20, the two halves of the first item on rows 21 and 22, the chronic
                    ' dizziness item on row 23, and cont ends at 25.
                    e.Graphics.DrawString("Vertigens:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If CheckBox245.Checked = True Then
                        ' This item is split over two rows by hand, since point drawing does not
                        ' wrap.
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                    If CheckBox242.Checked = True Then
                        ' This text is about as long as the first half of the split item above but
                        ' stays on one row, so it moves cont by one.
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
            End If
        End If

        ' The pregnancy answer takes its row plus a blank row. The duration, when filled, adds two
        ' more rows and is drawn at x 300.
        If (cont <= 66) Then

            ' The pregnancy block counts as reached at cont 66 or lower. With both answers filled
            ' it uses four rows, ending by row 70.
            acabou(33) = "sim"
            ' An empty pregnancy answer skips the duration as well and leaves cont unchanged.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then

                parouno = "33"
                pri(33) = "foi"

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                ' From cont 40 the answer is on row 40 and the duration on row 42 at x 300, with
                ' cont ending at 44.
                e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                linha = linha + 20
                cont = cont + 1

                ' The duration is tested only inside the pregnancy branch, so it prints only when
                ' the pregnancy answer is filled.
                If TextBox20.Text <> "" Then
                    parouno = "33"
                    pri(33) = "foi"
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' x 300 is measured from the page's left edge, not from CabecX.
                    e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, f, Brushes.Black, 300, ylinha, New StringFormat())
                    linha = linha + 20
                    cont = cont + 1
                End If
            End If
        End If
        ' pri(34) is part of the outer test. Once the other symptoms have been printed, this whole
        ' block, including setting acabou(34), is skipped on later calls, and RodaP below then
        ' treats section 34 as not reached.
        If (cont <= 64) And (pri(34) <> "foi") Then

            Dim rectangle5 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
            ' A blank row opens the other-symptoms block before anything else is placed.
            cont = cont + 1


            ylinha = cont * f.GetHeight(e.Graphics)
            cont = cont + 1

            'determina um valor para que o rodapé seja impresso na mesma altura independente do número de linhas do cabeçalho
            If cont < 9 Then
                ' Entering with cont 1, the two steps above give 3, which this raises to 9.
                cont = 9
            End If

            ' Section 34 counts as reached even with an empty symptom list.
            acabou(34) = "sim"

            ' With an empty symptom list the block only moves cont and marks section 34 as
            ' reached. pri(34) stays unset, so the block runs again on a later call.
            If sintomaspaciente.Items.Count <> 0 Then
                parouno = "34"
                pri(34) = "foi"
                unir.Text = ""
                unun = ""
                ' The enclosing test guarantees at least one item, so Items(0) exists. An empty
                ' first text is simply left out of the start of the list.
                If (sintomaspaciente.Items(0).SubItems(0).Text) <> "" Then
                    unun = (sintomaspaciente.Items(0).SubItems(0).Text)
                End If
                ' Items after the first are joined with ", " in front, as in the pain list, so S1,
                ' S2, S3 give "S1, S2, S3".
                For ky As Integer = 1 To (sintomaspaciente.Items.Count - 1)
                    unun = unun & ", " & (sintomaspaciente.Items(ky).SubItems(0).Text)
                Next
                ' unir.Text holds the joined symptoms only while the paragraph is drawn and is
                ' cleared at the end of the block.
                unir.Text = unun
                ' The paragraph starts one row down, and ten rows are reserved for it before the
                ' length estimate is added.
                cont = cont + 1
                ' Trace from cont 20: the first step makes 21, the second 22, the blank row 23.
                ' The paragraph starts on row 23 and cont jumps to 33.
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 10

                Dim rectangle13 As New RectangleF(e.MarginBounds.Left, ylinha + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                ' This rectangle starts exactly at the row, without the small downward offset the
                ' pain and auricular paragraphs use.
                Dim rectangle20 As New RectangleF(e.MarginBounds.Left, ylinha, e.MarginBounds.Width, e.MarginBounds.Height)
                e.Graphics.MeasureString("Outros sintomas: " & unir.Text, f, tamanhoretangulo, strFormat, 50, 15)
                ' The rectangle spans the margin width and the full margin height, so long symptom
                ' lists wrap freely to later rows.
                e.Graphics.DrawString("Outros sintomas: " & unir.Text, f, Brushes.Black, rectangle20, strFormat)

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                ' Extra rows: Int(length / 90) - 1, or 2 for text under 90 characters. 450
                ' characters add 4 rows on top of the ten reserved; 270 characters add 2.
                If (Int(Len(unir.Text) / 90)) > 0 Then
                    ' A 180-character list adds Int(2) - 1 = 1 row here, and a 90-character list
                    ' adds none.
                    cont = cont + (Int(Len(unir.Text) / 90) - 1)
                Else
                    ' Under 90 characters, 2 rows are added, more than a list of 90 to 179
                    ' characters gets.
                    cont = cont + 2
                End If
            End If
            ' Cleared on every pass through the block, whether or not a list was drawn.
            unir.Text = ""
        End If
        ' Face limit: 25 plus one per unchecked box of the 26 counted here. That gives 51 with
        ' none checked and 46 with five checked.
        paradiminuir = 25
        ' Each of the 26 face boxes that stays unchecked adds a row of allowance to the face
        ' limit.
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
        ' After the checks the face limit lies between 25 and 51.
        If CheckBox80.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k boxes checked the latest start is 50 - k. The face list then ends by row 52, but
        ' the jump to cla can carry cont to 74 - k.
        If cont < paradiminuir Then
            ' Row 9 is the earliest start for the face block, as for section 34.
            If cont < 9 Then
                cont = 9
            End If
            ' acabou(35) is set once room is confirmed and the start row has been clamped to at
            ' least 9.
            acabou(35) = "sim"
            ' Any of the 26 face boxes opens the block, provided pri(35) is not yet "foi".
            If (CheckBox67.Checked = True Or CheckBox66.Checked = True Or _
           CheckBox65.Checked = True Or CheckBox70.Checked = True Or _
           CheckBox253.Checked = True Or _
           CheckBox254.Checked = True Or _
           CheckBox255.Checked = True Or _
           CheckBox256.Checked = True Or _
           CheckBox69.Checked = True Or _
           CheckBox68.Checked = True Or CheckBox73.Checked = True Or _
           CheckBox72.Checked = True Or CheckBox71.Checked = True Or _
           CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or _
           CheckBox79.Checked = True Or CheckBox78.Checked = True Or _
           CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or _
           CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or _
           CheckBox85.Checked = True Or CheckBox80.Checked = True) And _
           (pri(35) <> "foi") Then
                ' Reserves 24 rows from the heading row for the face picture. If the findings take
                ' fewer rows, cont jumps to cla at the end, so the next section starts below the
                ' picture. Starting at cont 20, cla is 44; five findings would leave cont at 27
                ' before the jump.
                Dim cla As Integer
                cla = cont + 24

                ' The heading row is also the top edge of the face picture drawn below.
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                ' pri(35) is set before the picture and the list are drawn.
                pri(35) = "foi"

                ' The picture is drawn at its own size, with its top on the heading row, 300 units
                ' right of the left margin, beside the findings list.
                Using imgFace As Image = My.Resources.face
                    e.Graphics.DrawImage(imgFace, CabecX + 300, ylinha)
                End Using

                ' The heading is drawn in f2 at the margin, while the picture sits 300 units to
                ' the right. The findings below stay in the left column beside it.
                e.Graphics.DrawString("Fisiognomonia:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())
                ' The first finding goes on the row after the heading. From cont 20 that is row
                ' 21, and cont becomes 22.
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                If CheckBox67.Checked = True Then
                    ' Findings are grouped by numbered face region. Each checked finding takes one
                    ' row under the heading, in the order of these Ifs.
                    e.Graphics.DrawString("Região 1 com edema", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If


                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If

                ' The two eyebrow findings, thick then thin, come after regions 1 to 3 in the
                ' output.
                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If

                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If

                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                End If
                ' Region 6 has five possible findings, CheckBox69, 68, 73, 72 and 71, printed one
                ' per row in that order.
                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If

                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                End If

                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                End If
                ' Region 7 mirrors region 6 with CheckBox76, 75, 74, 79 and 78.
                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If

                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                ' Regions 8 and 9 each have two findings, red first and pale after.
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox81.Checked = True Then

                    e.Graphics.DrawString("Região 10 com vasos dilatados", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                ' This box is tested after region 10, so its line prints there, ahead of the two
                ' ear colours.
                If CheckBox80.Checked = True Then

                    e.Graphics.DrawString("Batimento das asas do nariz", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                End If
                If CheckBox86.Checked = True Then

                    e.Graphics.DrawString("Orelhas vermelhas", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                If CheckBox85.Checked = True Then

                    e.Graphics.DrawString("Orelhas pálidas", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                End If
                ' Only 23 or more findings run past the 24 reserved rows. From cont 20, 23
                ' findings end at 45 against a cla of 44, and cont stays at 45.
                If cont < cla Then

                    cont = cla

                End If
            End If
            ' This is still inside the face block's room check, which closes after the eye
            ' section. The tongue and eye sections are only considered on a call where cont was
            ' under the face limit. The tongue limit is 3 plus one per unchecked box of the 47
            ' counted here: 50 with none checked, 40 with ten checked.
            paradiminuir = 3
            ' Each of the 47 tongue boxes left unchecked raises the tongue limit by one row.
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
            ' After the checks the tongue limit lies between 3 and 50.
            If CheckBox44.Checked = False Then paradiminuir = paradiminuir + 1
            ' With k boxes checked the latest start is 49 - k. fimLingua then lies 22 rows below
            ' the heading row.
            If cont < paradiminuir Then
                ' The tongue section counts as reached once this room check passes.
                acabou(36) = "sim"
                ' Any of the 47 tongue boxes opens the block, provided pri(36) is not yet "foi".
                If (CheckBox4.Checked = True Or _
                          CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or _
                          CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or _
                          CheckBox35.Checked = True Or CheckBox22.Checked = True Or _
                          CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or _
                          CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or _
                          CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or _
                          CheckBox49.Checked = True Or CheckBox50.Checked = True Or _
                          CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or _
                          CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or _
                          CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or _
                          CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or _
                          CheckBox58.Checked = True Or CheckBox44.Checked = True Or _
                          CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or _
                          CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or _
                          CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) And (pri(36) <> "foi") Then
                    ' Heading row, then two rows down for the first finding.
                    Dim fimLingua As Integer
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 2

                    ' Marked before the picture and the findings are drawn.
                    pri(36) = "foi"

                    ' fimLingua is taken after cont has already moved two rows, so 22 rows are
                    ' reserved from the heading row for the tongue picture. A heading on row 12
                    ' gives cont 14 and fimLingua 34.
                    fimLingua = cont + 20

                    ' The tongue picture is drawn at its own size, 240 units right of the margin,
                    ' with its top on the heading row. The 22 reserved rows keep later sections
                    ' below it.
                    Using imgLingua As Image = My.Resources.lingua2
                        e.Graphics.DrawImage(imgLingua, CabecX + 240, ylinha)
                    End Using
                    ' The f2 heading shares its row with the top of the tongue picture, which
                    ' starts 240 units to the right.
                    e.Graphics.DrawString("Língua:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ' The first finding goes two rows below the heading. From heading row 12 that
                    ' is row 14, and cont becomes 15.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    If CheckBox4.Checked = True Then
                        ' Each finding draws on ylinha, then moves ylinha to cont, the same step
                        ' the other lists use.
                        e.Graphics.DrawString("Pálida e úmida", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox31.Checked = True Then

                        e.Graphics.DrawString("Centro da língua roxo-azulada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    ' Coating findings start here and run through CheckBox46. The fissure, shape
                    ' and ulcer findings follow.
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    ' Findings that run past fimLingua keep their own end. Twenty findings from
                    ' heading row 12 end at 35, past a fimLingua of 34.
                    If cont < fimLingua Then
                        cont = fimLingua
                    End If
                End If
            End If
            ' Eye-sign limit: 33 plus one per unchecked box of 18. That gives 51 with none checked
            ' and 46 with five checked.
            paradiminuir = 33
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
            ' After the 18 eye-sign checks the limit lies between 33 and 51.
            If CheckBox252.Checked = False Then paradiminuir = paradiminuir + 1

            ' With k boxes checked the latest start is 50 - k. The block takes k + 16 rows, so it
            ' ends by row 66.
            If cont < paradiminuir Then
                ' Row 9 is the earliest start here as well.
                If cont < 9 Then
                    cont = 9
                End If
                ' The eye-sign section counts as reached once room is confirmed and the start row
                ' clamped.
                acabou(37) = "sim"
                ' Any of the 18 eye-sign boxes opens the block, provided pri(37) is not yet "foi".
                If (CheckBox1.Checked = True Or CheckBox2.Checked = True _
                     Or CheckBox6.Checked = True Or CheckBox5.Checked = True _
                     Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True _
                     Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True _
                     Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True _
                     Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True _
                     Or CheckBox19.Checked = True Or CheckBox252.Checked = True) And pri(37) <> "foi" Then
                    Dim cla As Integer

                    ' The heading row is also the top edge of the iris picture.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)

                    ' Marked before the picture and the findings are drawn.
                    pri(37) = "foi"

                    cla = cont + 11

                    ' The iris picture goes 150 units right of the margin, with its top on the
                    ' heading row.
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        e.Graphics.DrawImage(imgIris, CabecX + 150, ylinha)
                    End Using
                    ' The heading stays on the row where the iris picture starts. The 14 rows
                    ' skipped here put the "Sinais dos olhos" line and the findings below the
                    ' picture: a heading on row 20 puts that line on row 34.
                    cont = cont + 14

                    ' The heading is drawn after cont has already moved 14 rows, but ylinha still
                    ' holds the heading row, so it sits beside the top of the picture.
                    e.Graphics.DrawString("Olho segundo a MTC:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ' From heading row 20, "Sinais dos olhos:" goes on row 34 and cont becomes 35.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    e.Graphics.DrawString("Sinais dos olhos:", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                    ' In that example the first eye sign lands on row 35, cont becomes 36, and
                    ' each further sign adds one.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1
                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    ' Eyelid findings start here and run through CheckBox15. The secretion item
                    ' and one more eyelid item follow.
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
            End If
        End If
        ' Xi palpation limit: 56 plus one per point with neither depth chosen, over 12 points.
        ' That gives 68 with nothing chosen and 64 with four points recorded. Each recorded point
        ' takes one row whichever depth is chosen.
        paradiminuir = 56
        ' Each pair is the two depth buttons of one point. A point adds to the limit only when
        ' neither of its buttons is chosen.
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
        ' After the 12 checks the Xi limit lies between 56 and 68.
        If RadioButton108.Checked = False And RadioButton109.Checked = False Then paradiminuir = paradiminuir + 1
        ' With k points recorded the latest start is 67 - k. The block is k + 2 rows long, so it
        ' ends by row 69.
        If cont < paradiminuir Then
            ' The Xi section counts as reached once the room check passes.
            acabou(38) = "sim"
            ' Any chosen depth button on any of the 12 points opens the block.
            If (RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or _
             RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or _
             RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or _
             RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or _
             RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or _
             RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or _
             RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or _
             RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True) And (pri(38) <> "foi") Then
                ' Marked before drawing. No parouno assignment is made for this section.
                pri(38) = "foi"


                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                ' The heading is drawn in f2 on row cont, and the points follow one per row.
                e.Graphics.DrawString("Palpação pontos Xi:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                ' From cont 50 with four points recorded, the heading is on row 50, the points on
                ' rows 51 to 54, and cont ends at 56.
                cont = cont + 1
                ' For each point, the first button of the pair prints "superficial" and the second
                ' "profundo". A point with neither chosen is left out.
                If RadioButton86.Checked = True Or _
                    RadioButton87.Checked = True Then
                    ' The first button of the pair gives "superficial". Otherwise the outer test
                    ' guarantees the partner button is chosen, so "profundo" prints.
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        ' Reached only when RadioButton87 is the chosen button for P6.
                        e.Graphics.DrawString("P6 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton88.Checked = True Or _
                RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton90.Checked = True Or _
                RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("C6 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton92.Checked = True Or _
                RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton94.Checked = True Or _
                RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("F6 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If
                End If
                If RadioButton96.Checked = True Or _
                RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("R5 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton98.Checked = True Or _
                RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton100.Checked = True Or _
                RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton102.Checked = True Or _
                RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton104.Checked = True Or _
                RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("E34 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton106.Checked = True Or _
                RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton108.Checked = True Or _
                RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B63 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
            End If
        End If

        ' The Shu limit follows the same rule over 12 points. The pairs are 61/63, 62/64, 65/66,
        ' 68/69, 76/77, 74/75, 72/73, 70/71, 84/85, 82/83, 80/81 and 78/79, first button
        ' superficial.
        paradiminuir = 56
        ' The Shu button numbers do not run in point order, so each line names the two buttons of
        ' one point explicitly.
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
        ' After the 12 checks the Shu limit lies between 56 and 68.
        If RadioButton78.Checked = False And RadioButton79.Checked = False Then paradiminuir = paradiminuir + 1

        ' Same arithmetic as the Xi block: with k points recorded the latest start is 67 - k and
        ' the block ends by row 69.
        If cont < paradiminuir Then

            ' The Shu section counts as reached once the room check passes.
            acabou(39) = "sim"
            ' Any of the 24 Shu buttons opens the block, provided pri(39) is not yet "foi".
            If (RadioButton61.Checked = True Or _
             RadioButton63.Checked = True Or RadioButton62.Checked = True Or _
             RadioButton64.Checked = True Or RadioButton65.Checked = True Or _
             RadioButton66.Checked = True Or RadioButton68.Checked = True Or _
             RadioButton69.Checked = True Or RadioButton76.Checked = True Or _
             RadioButton77.Checked = True Or RadioButton74.Checked = True Or _
             RadioButton75.Checked = True Or RadioButton72.Checked = True Or _
             RadioButton73.Checked = True Or RadioButton70.Checked = True Or _
             RadioButton71.Checked = True Or RadioButton84.Checked = True Or _
             RadioButton85.Checked = True Or RadioButton82.Checked = True Or _
             RadioButton83.Checked = True Or RadioButton80.Checked = True Or _
             RadioButton81.Checked = True Or RadioButton78.Checked = True Or _
             RadioButton79.Checked = True) And (pri(39) <> "foi") Then
                ' Marked before drawing.
                pri(39) = "foi"


                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                ' The heading is drawn in f2 on row cont, and the points follow one per row.
                e.Graphics.DrawString("Palpação pontos Shu:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
                If RadioButton61.Checked = True Or _
                   RadioButton63.Checked = True Then
                    ' RadioButton61 prints "superficial". Its partner RadioButton63 prints
                    ' "profundo".
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B13 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton62.Checked = True Or _
                RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B14 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton65.Checked = True Or _
                RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B15 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton68.Checked = True Or _
                RadioButton69.Checked = True Then
                    ' The B20 pair is tested fourth, ahead of B18 and B23, so points print in this
                    ' fixed order rather than by number.
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B20 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton76.Checked = True Or _
                RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B18 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton74.Checked = True Or _
                RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B23 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton72.Checked = True Or _
                RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B25 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton70.Checked = True Or _
                RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B22 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton84.Checked = True Or _
                RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B27 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton82.Checked = True Or _
                RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B21 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton80.Checked = True Or _
                RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B19 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton78.Checked = True Or _
                RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("B28 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If

            End If

        End If
        ' The Mo limit follows the same rule over 12 points: 56 plus one per point with neither
        ' button chosen.
        paradiminuir = 56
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
        ' After the 12 checks the Mo limit lies between 56 and 68.
        If RadioButton168.Checked = False And RadioButton169.Checked = False Then paradiminuir = paradiminuir + 1

        ' With k points recorded the latest start is 67 - k, and the block ends by row 69.
        If cont < paradiminuir Then
            ' acabou(40) is also set by the second Mo block further down, so either room check
            ' passing counts section 40 as reached.
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or _
                RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or _
                RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or _
                RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or _
                RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or _
                RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or _
                RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or _
                RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) And (pri(40) <> "foi") Then

                ' Once set here, the second Mo block's pri(40) test fails, so the Mo points are
                ' not printed twice.
                pri(40) = "foi"
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                ' The heading is drawn in f2 on row cont, and the points follow one per row.
                e.Graphics.DrawString("Palpação pontos Mo:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                If RadioButton128.Checked = True Or _
                RadioButton129.Checked = True Then
                    ' RadioButton128 prints "superficial" and RadioButton129 "profundo" for P1.
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton130.Checked = True Or _
                RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton132.Checked = True Or _
                RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton152.Checked = True Or _
                RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton154.Checked = True Or _
                RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton156.Checked = True Or _
                RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton158.Checked = True Or _
                RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton160.Checked = True Or _
                RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton162.Checked = True Or _
                RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton164.Checked = True Or _
                RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton166.Checked = True Or _
                RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton168.Checked = True Or _
                RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
            End If
        End If
        ' Left pulse limit: 59 plus one per organ with no strength button chosen, over six organs,
        ' so 65 with none chosen. The count buttons do not change it.
        paradiminuir = 59
        ' Only the six strength pairs enter the limit. The beat-count buttons are left out of it.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton8.Checked = False And RadioButton9.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton10.Checked = False And RadioButton11.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton23.Checked = False And RadioButton24.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton21.Checked = False And RadioButton22.Checked = False Then paradiminuir = paradiminuir + 1
        ' After the six checks the left pulse limit lies between 59 and 65.
        If RadioButton19.Checked = False And RadioButton20.Checked = False Then paradiminuir = paradiminuir + 1
        ' With s organs given a strength, the latest start is 64 - s.
        If cont < paradiminuir Then

            ' The left pulse section counts as reached once the room check passes.
            acabou(41) = "sim"
            ' Any chosen button, strength or count, lets the heading print, even when no organ has
            ' both a strength and a count.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True _
             Or RadioButton5.Checked = True Or _
             RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or _
             RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or _
             RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or _
             RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or _
             RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or _
             RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or _
             RadioButton26.Checked = True Or RadioButton27.Checked = True Or _
             RadioButton25.Checked = True Or RadioButton19.Checked = True Or _
             RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or _
             RadioButton16.Checked = True) And (pri(41) <> "foi") Then

                ' Marked before drawing.
                pri(41) = "foi"
                ' Blank row before the pulse heading.
                cont = cont + 1


                ' From cont 40 the heading goes on row 41, after the blank row, and cont becomes
                ' 42.
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                ' The heading is a long f2 line drawn at a point, so it stays on one row.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", f2, Brushes.Black, CabecX, ylinha, New StringFormat())
                linha = linha + 20
                ' Each organ prints only from two choices together: a strength button (pleno e
                ' forte or fino e fraco) and a beat-count button (more than five, four to five,
                ' fewer than four). A strength chosen without a count prints nothing for that
                ' organ. Pairs, strength buttons then count buttons in that order: intestino
                ' delgado 1/2 with 4, 5, 6; vesícula biliar 8/9 with 14, 15, 13; bexiga 10/11 with
                ' 7, 12, 3; coração 23/24 with 29, 30, 28; fígado 21/22 with 26, 27, 25; rim 19/20
                ' with 17, 18, 16.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    ' Here ylinha is taken before cont moves, so the findings fill consecutive
                    ' rows starting right under the heading.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' In the example above, this first finding lands on row 42 and cont becomes
                    ' 43.
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                ' Each strength button is tested against each count button separately, so every
                ' line names both choices. An organ with a strength but no count chosen adds no
                ' row.
                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                ' The second strength button, fino e fraco, is paired with the same three count
                ' buttons, 4, 5 and 6.
                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                ' For the gallbladder the count buttons are 14, 15 and 13, in the order more than
                ' five, four to five, fewer than four.
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                ' For the bladder the count buttons are 7, 12 and 3.
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                ' For the heart the count buttons are 29, 30 and 28.
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                ' For the liver the count buttons are 26, 27 and 25.
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If

                ' For the kidney the count buttons are 17, 18 and 16.
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If

            End If

        End If
        ' Right pulse limit: the same rule over the six right-wrist organs.
        paradiminuir = 59
        ' Right-wrist strength pairs 38/39, 36/37, 34/35, 53/54, 51/52 and 49/50 set this limit.
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton36.Checked = False And RadioButton37.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton34.Checked = False And RadioButton35.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton53.Checked = False And RadioButton54.Checked = False Then paradiminuir = paradiminuir + 1
        If RadioButton51.Checked = False And RadioButton52.Checked = False Then paradiminuir = paradiminuir + 1
        ' After the six checks the right pulse limit lies between 59 and 65.
        If RadioButton49.Checked = False And RadioButton50.Checked = False Then paradiminuir = paradiminuir + 1
        ' With s organs given a strength, the latest start is 64 - s.
        If cont < paradiminuir Then
            ' The right pulse section counts as reached once the room check passes.
            acabou(42) = "sim"
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True _
             Or RadioButton45.Checked = True Or _
             RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or _
             RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or _
             RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or _
             RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or _
             RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or _
             RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or _
             RadioButton56.Checked = True Or RadioButton57.Checked = True Or _
             RadioButton55.Checked = True Or RadioButton49.Checked = True Or _
             RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or _
             RadioButton46.Checked = True) And (pri(42) <> "foi") Then
                ' Marked before drawing.
                pri(42) = "foi"
                ' A blank row goes in before the right pulse heading, as in the left pulse
                ' section.
                cont = cont + 1


                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                ' From cont 50 the heading is on row 51 and the first finding on row 52.
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", f2, Brushes.Black, CabecX, ylinha, New StringFormat())
                linha = linha + 20
                ' Right-wrist pairs, strength buttons then count buttons in the order more than
                ' five, four to five, fewer than four: intestino grosso 38/39 with 44, 45, 43;
                ' estômago 36/37 with 41, 42, 40; triplo aquecedor 34/35 with 32, 33, 31; pulmão
                ' 53/54 with 59, 60, 58; baço pâncreas 51/52 with 56, 57, 55; pericárdio 49/50
                ' with 47, 48, 46.
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    ' ylinha is taken from cont before the draw, so the findings fill consecutive
                    ' rows.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If

                ' Stomach findings follow with count buttons 41, 42 and 40.
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If

                ' Triple heater findings use count buttons 32, 33 and 31.
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                ' Lung findings use count buttons 59, 60 and 58.
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If

                ' Spleen-pancreas findings use count buttons 56, 57 and 55.
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If

                ' Pericardium findings use count buttons 47, 48 and 46.
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If
                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                End If

            End If

        End If
        ' Repeats the Mo palpation output under a tighter limit, cont 55 or lower. It runs only
        ' when pri(40) is still not "foi" after the section above. Whichever of the two prints
        ' first marks pri(40), which stops the other.
        If cont <= 55 Then
            ' Reached at cont 55 or lower regardless of the first Mo limit, and it sets acabou(40)
            ' again.
            acabou(40) = "sim"
            ' The same 24 buttons as the first Mo block open this one.
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or _
                RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or _
                RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or _
                RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or _
                RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or _
                RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or _
                RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or _
                RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) And (pri(40) <> "foi") Then

                ' Marked before drawing, which keeps both Mo blocks from printing on later calls.
                pri(40) = "foi"
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                ' From cont 40 with three points recorded, the heading is on row 40, the points on
                ' rows 41 to 43, and cont ends at 45.
                e.Graphics.DrawString("Palpação pontos Mo:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                If RadioButton128.Checked = True Or _
                RadioButton129.Checked = True Then
                    ' The text and order of each point match the first Mo block exactly.
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton130.Checked = True Or _
                RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton132.Checked = True Or _
                RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton152.Checked = True Or _
                RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton154.Checked = True Or _
                RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton156.Checked = True Or _
                RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton158.Checked = True Or _
                RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton160.Checked = True Or _
                RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton162.Checked = True Or _
                RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton164.Checked = True Or _
                RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton166.Checked = True Or _
                RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
                If RadioButton168.Checked = True Or _
                RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                        cont = cont + 1
                    End If

                End If
            End If
        End If


        ' RodaP stays "sim" only when acabou holds "sim" for every section from 7 to 41, that is,
        ' when each of them was reached on this call. A single section skipped for lack of room
        ' holds back the diagnosis, goals, treatment, auricular and chiropractic blocks below.
        Dim localiza As Integer
        ' RodaP is a local "sim" or "nao" flag that later blocks test before printing.
        Dim RodaP As String
        ' It starts as "sim" and becomes "nao" at the first section that has not been reached.
        RodaP = "sim"
        ' Sections 7 to 41 are checked in order. Entries 43 to 46 are set later and are not part
        ' of this test.
        For localiza = 7 To 41
            ' A single entry that is not "sim" is enough to hold back the closing blocks.
            If acabou(localiza) <> "sim" Then
                RodaP = "nao"
                ' Exit For stops at the first gap, so later entries are not examined.
                Exit For
            End If
        Next
        ' The limit drops by one row per treatment entry, since each entry prints on its own row.
        ' With 6 entries in pontostratado the limit is 49 - 6 = 43, so the block starts only while
        ' cont is 42 or lower. With no entries the limit is 49.
        paradiminuir = 49 - pontostratado.Items.Count
        ' Both room and RodaP must hold. With 3 treatment entries the limit is 46, so cont 40
        ' passes.
        If cont < paradiminuir And RodaP = "sim" Then

            ' The diagnosis block counts as reached once room and RodaP hold.
            acabou(44) = "sim"

            ' Diagnosis, goals and treatment print once. acabou(44) is set even on a call where
            ' pri(44) is already "foi".
            If pri(44) <> "foi" Then
                ' Marked before drawing.
                pri(44) = "foi"
                ' One blank row separates this block from the last finding above.
                cont = cont + 1
                ' When no diagnosis field is filled, nothing is drawn here and cont keeps only the
                ' blank-row step. The goals heading then follows after one more row.
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                ' Each diagnosis field is wrapped inside the margins and takes a fixed 3 rows (the
                ' yin-yang field 2 rows), whatever its length.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then


                    ' Trace from cont 30: the heading is on row 31, the first field on row 32, the
                    ' second on row 35, the yin-yang field on row 38, and cont ends at 40.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' Each field is drawn only when filled. An empty one takes no rows.
                    If DIAG.Text <> "" Then
                        Dim rectangle32 As New RectangleF(e.MarginBounds.Left, ylinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, f, tamanhoretangulo, strFormat, 50, 15)
                        ' "- " prefixes each field, and the text wraps inside the margins within
                        ' the rectangle that starts at its row.
                        e.Graphics.DrawString("- " & DIAG.Text, f, Brushes.Black, rectangle32, strFormat)
                        linha = linha + 20
                        cont = cont + 3
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    End If
                    If DIAG2.Text <> "" Then
                        Dim rectangle34 As New RectangleF(e.MarginBounds.Left, ylinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, f, tamanhoretangulo, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, f, Brushes.Black, rectangle34, strFormat)
                        linha = linha + 20
                        cont = cont + 3
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim rectangle35 As New RectangleF(e.MarginBounds.Left, ylinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, f, tamanhoretangulo, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, f, Brushes.Black, rectangle35, strFormat)
                        linha = linha + 20
                        cont = cont + 2
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    End If
                End If

                ' One blank row goes before the goals heading. After the trace above, cont becomes
                ' 41 and row 40 stays blank.
                cont = cont + 1
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And RodaP = "sim" Then
                    ' The heading is drawn in f2 on row ylinha, and the first goal goes on the
                    ' next row.
                    e.Graphics.DrawString("Objetivo:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' Same fixed advance as the diagnosis: 3 rows for each of the first two goals,
                    ' 2 for the yin-yang goal.
                    If obje1.Text <> "" Then
                        Dim rectangle36 As New RectangleF(e.MarginBounds.Left, ylinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, f, tamanhoretangulo, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, f, Brushes.Black, rectangle36, strFormat)
                        linha = linha + 20
                        cont = cont + 3
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    End If
                    If obje2.Text <> "" Then
                        Dim rectangle37 As New RectangleF(e.MarginBounds.Left, ylinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, f, tamanhoretangulo, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, f, Brushes.Black, rectangle37, strFormat)
                        linha = linha + 20
                        cont = cont + 3
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim rectangle38 As New RectangleF(e.MarginBounds.Left, ylinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, f, tamanhoretangulo, strFormat, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, f, Brushes.Black, rectangle38, strFormat)
                        linha = linha + 20
                        cont = cont + 2
                        ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    End If
                End If
                ' Count - 1 >= 0 holds when there is at least one treatment entry.
                If pontostratado.Items.Count - 1 >= 0 And RodaP = "sim" Then

                    ' One blank row goes before the treatment heading.
                    cont = cont + 1
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)


                    ' The heading is drawn in f2, and the entries follow one per row.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", f2, Brushes.Black, CabecX, ylinha, New StringFormat())
                    cont = cont + 1
                    ' The first entry goes on the row after the heading.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' Rows with an empty first column are skipped. Every printed row must have at
                    ' least three subitems, because SubItems(2) on a shorter row throws.
                    For np As Integer = 0 To pontostratado.Items.Count - 1
                        ' Entries whose first column is empty leave no row.
                        If (pontostratado.Items(np).SubItems(0).Text) <> "" Then

                            e.Graphics.DrawString((pontostratado.Items(np).SubItems(0).Text) & " - " & (pontostratado.Items(np).SubItems(1).Text) & " - " & (pontostratado.Items(np).SubItems(2).Text), f, Brushes.Black, CabecX, ylinha, New StringFormat())
                            ' Each printed entry moves exactly one row, which matches the
                            ' one-row-per-entry allowance in the limit above.
                            cont = cont + 1
                            ylinha = CabecY + cont * f.GetHeight(e.Graphics)

                        End If
                    Next

                End If
            End If
        End If


        ' Auricular points need room (cont below 65), RodaP, and section 44 already printed.
        If cont < 65 And RodaP = "sim" And pri(44) = "foi" Then

            ' The auricular block runs only after the diagnosis block has printed. On the call
            ' that prints it, the auricular block can follow right after it.
            acabou(43) = "sim"

            ' pri(43) is set before the query, so the points are fetched and printed at most once
            ' across calls.
            If pri(43) <> "foi" Then
                ' ylinha here leaves out CabecY, which is 0, so it equals the usual formula. It is
                ' rebuilt before any point text is drawn.
                ylinha = cont * f.GetHeight(e.Graphics)
                pri(43) = "foi"
                Dim sql As String = ""
                oDB.Close()
                AbrirBanco()
                sql = ""
                ' Selects names starting with TextBox1's text (LIKE with a trailing %) and busca
                ' equal to tud's text, ordered by ponto. Each single quote in the input is doubled
                ' so it stays inside the SQL string literal: a'b becomes 'a''b%'.
                sql = " SELECT * FROM auricula  WHERE nome LIKE '" & TextBox1.Text.Replace("'", "''") & "%' " & " AND busca = '" & tud.Text.Replace("'", "''") & "' ORDER BY ponto "

                ' CarregarDataSet receives the finished SQL text, and the loop below then reads
                ' the rows of oDataTable.
                CarregarDataSet(sql)

                ' unun starts empty, so the joined list holds only this query's points.
                unun = ""

                Dim ker As Integer
                ' ker is 1 only for the first row, so only that row starts the list without ", "
                ' in front.
                ker = 1
                ' Rows are read in the order the query returns them, sorted by ponto.
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        ' The first row's ponto seeds the list, and later rows add ", " first, so
                        ' points A and B give "A, B".
                        If ker = 1 Then unun = oDataRow("ponto")
                        If ker <> 1 Then unun = unun + ", " + oDataRow("ponto")
                        ker = ker + 1

                    End If
                Next

                ' unir.Text holds the list while the paragraph is drawn and is cleared afterwards.
                unir.Text = unun

                ' With no matching points nothing is printed and cont does not move.
                If unun <> "" Then
                    ' One blank row above the paragraph, which is drawn 8 units below its row and
                    ' wrapped at the margin width.
                    cont = cont + 1
                    ' From cont 40 the blank row makes the label row 41, and cont becomes 42.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' The rectangle starts 8 units under the row and spans the margins, so a long
                    ' list wraps.
                    Dim rectangle16 As New RectangleF(e.MarginBounds.Left, ylinha + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, f, tamanhoretangulo, strFormat, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, f, Brushes.Black, rectangle16, strFormat)

                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    ' Same estimate as the pain list; under 90 characters it adds 5 rows.
                    If (Int(Len(unir.Text) / 90)) > 0 Then
                        ' A 200-character list adds Int(2.2) = 2 rows to the 42 in the example,
                        ' ending at 44.
                        cont = cont + (Int(Len(unir.Text) / 90))
                    Else
                        cont = cont + 5
                    End If

                End If
                ' Cleared whether or not any points were found.
                unir.Text = ""


            End If
        End If
        ' The chiropractic block needs cont 66 or lower, RodaP, and section 44 printed.
        If cont <= 66 And RodaP = "sim" And pri(44) = "foi" Then
            ' unun starts empty for the vertebra list.
            unun = ""
            ' The chiropractic block counts as reached once room, RodaP and pri(44) hold.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                ' Marked before the list is examined, so an empty chiropractic list still marks
                ' section 45 as printed.
                pri(45) = "foi"
                ' Count - 1 >= 0 holds when Listquiro has at least one entry. With none, nothing
                ' prints and cont does not move.
                If Listquiro.Items.Count - 1 >= 0 Then

                    ' The first entry is taken as it is, and later empty entries are left out.
                    ' Entries C1, "", C3 give "C1, C3".
                    unun = Listquiro.Items(0).SubItems(0).Text

                    ' Entries after the first are added only when their text is not empty.
                    For ky As Integer = 1 To Listquiro.Items.Count - 1
                        If (Listquiro.Items(ky).SubItems(0).Text) <> "" Then
                            unun = unun & ", " & Listquiro.Items(ky).SubItems(0).Text
                        End If
                    Next

                    ' One blank row above the chiropractic line.
                    cont = cont + 1
                    ' From cont 50 the blank row makes the line row 51, and cont becomes 52.
                    ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                    cont = cont + 1

                    ' A single unwrapped row.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, f, Brushes.Black, CabecX, ylinha, New StringFormat())
                    linha = linha + 20

                End If
            End If
            ' unun is cleared on leaving the block, so no vertebra text lingers in it.
            unun = ""
        End If
        ' The consent block needs cont 55 or lower and every section from 7 to 45 reached on this
        ' call.
        If cont <= 55 And RodaP = "sim" Then
            ' acabou(46) is set on room and RodaP alone, before the wider check below.
            acabou(46) = "sim"
            ' saaa is "sim" only when acabou is "sim" for all of 7 to 45. Entries 43 to 45 are set
            ' above on this call only when their own conditions held.
            Dim saaa As String
            ' saaa starts as "sim" and becomes "nao" at the first section in 7 to 45 not marked as
            ' reached.
            saaa = "sim"
            ' This range adds the auricular (43), diagnosis (44) and chiropractic (45) entries to
            ' the 7 to 41 already checked for RodaP.
            For localiza = 7 To 45
                If acabou(localiza) <> "sim" Then
                    saaa = "nao"
                    Exit For
                End If
            Next

            ' The consent text prints once, and only after every earlier section, including 43 to
            ' 45, has been reached.
            If saaa = "sim" And pri(46) <> "foi" Then
                ' pula is set to "nao" here, and only on the call that prints the consent block.
                pula = "nao"
                ' Marked before the consent text is drawn.
                pri(46) = "foi"

                ' The consent block spans 17 rows from its starting cont: two blank rows, three
                ' text rows, four blank rows, the place and date line, five blank rows, then the
                ' signature line and its caption. Starting at cont 55, the caption falls on row
                ' 71.
                cont = cont + 2

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                ' The first consent line leaves blanks for the client's name and identity number
                ' to be filled in by hand.
                e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1

                e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", f, Brushes.Black, CabecX, ylinha, New StringFormat())
                cont = cont + 4

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                ' The place and date line is all blanks, meant to be filled in by hand.
                e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", f, Brushes.Black, CabecX, ylinha, New StringFormat())

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 6

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                ' Centred across the full page width, not the margins. With a page 850 units wide
                ' and a measured width of 170, x is 340.
                tamanhoString = e.Graphics.MeasureString("_______________________", f, e.PageBounds.Width)
                ' The left x that centres the line on the page is half the page width minus half
                ' the measured text width.
                x = (e.PageBounds.Width - tamanhoString.Width) / 2
                e.Graphics.DrawString("_______________________", f, Brushes.Black, x, ylinha, New StringFormat())
                cont = cont + 1

                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                ' The caption is measured and centred the same way, one row below the signature
                ' line.
                tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", f, e.PageBounds.Width)
                x = (e.PageBounds.Width - tamanhoString.Width) / 2
                e.Graphics.DrawString("Assinatura do cliente", f, Brushes.Black, x, ylinha, New StringFormat())
                ylinha = CabecY + cont * f.GetHeight(e.Graphics)
                cont = cont + 1
            End If
        End If


        ' PaginaAtual is left at 3 when this page is done. The printed label is fixed as "Página :
        ' 2".
        PaginaAtual = 2
        ' The footer rule runs from the left to the right margin, 10 units above the bottom margin
        ' edge. The footer text goes at the edge itself, inside the bottom margin.
        e.Graphics.DrawLine(pn, CabecX, DimpossYint - 10, DimPosYDir, DimpossYint - 10)
        ' Only the date part is kept: the short-date text is converted back into a Date with no
        ' time.
        dataimpressao = FormatDateTime(Date.Now, DateFormat.ShortDate)
        ' The footer is drawn on every call, however much of the page was filled.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & dataimpressao, fRod, Brushes.Black, CabecX, DimpossYint, New StringFormat())
        ' The page label sits 50 units left of the right margin edge, on the same footer row as
        ' the date text.
        e.Graphics.DrawString("Página : 2", fRod, Brushes.Black, DimPosYDir - 50, DimpossYint, New StringFormat())
        PaginaAtual = PaginaAtual + 1

        ' Each font created at the top is disposed here, once all drawing for this call is done.
        f.Dispose()
        f1.Dispose()
        f2.Dispose()
        fRod.Dispose()
        f15bu.Dispose()
        f12bu.Dispose()
        f13.Dispose()
        ' The pen used for the footer rule is disposed along with the fonts.
        pn.Dispose()
        Strline.Dispose()
        strFormat.Dispose()
        ' g is disposed together with the other StringFormat objects made at the top.
        g.Dispose()

    End Sub
End Class
