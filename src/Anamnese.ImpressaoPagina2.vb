Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws page 2 of the intake form. The page is a grid of line slots. Cont counts the slots,
    ''' and every row is placed at posy plus Cont times the height of fontArial. Each section runs
    ''' only while Cont is under its own limit. When it runs it sets acabou(n) to "sim". When it
    ''' prints it sets pri(n) to "foi", and every check below skips a section whose pri(n) already
    ''' holds "foi". The diagnosis, ear points, chiropractic and consent parts at the end wait until
    ''' the acabou entries of all earlier sections are "sim".
    ''' </summary>
    Private Sub pdd2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim MyStringFormat As New StringFormat
        ' Text laid out in a rectangle with this format is cut at a word boundary when it does not
        ' fit.
        MyStringFormat.Trimming = StringTrimming.Word 'set this to Word
        Dim linhas As String
        linhas = RichTextBox1.Text
        Dim pos As Single
        pos = 0
        Dim posy As Single
        ' posy stays 0 in this handler. Every pos is therefore measured from the top edge of the
        ' page, not from the top margin. Example: with a line height of 15, Cont 10 puts a row at
        ' y 150.
        posy = 0
        ' Cont is the slot counter that every section reads for its limit and moves as it draws.
        Dim Cont As Integer = 0

        Dim leftMargin As Single
        Dim rightMargin As Single
        Dim yTop As Integer
        Dim yBottom As Single
        Dim topo As String
        Dim LugarX As Single
        Dim posx As Integer
        Dim LinhasPorPagina As Single
        Dim FOTOR As Integer
        Dim ICV As Integer
        Dim IRVO As Integer

        ' Only the margin rectangle is read from the event. Row heights still count from the page
        ' top, so the margins set only where each row starts across the page and where the footer
        ' sits.
        Dim marginBounds As Rectangle = e.MarginBounds

        ' Every row drawn at a point starts at this x, with a few exceptions: the side answers at
        ' a fixed x of 360 or 300, the hearing side answer at leftMargin + 360, and the centred
        ' signature rows.
        leftMargin = marginBounds.Left
        Dim leftMargin2 As Single
        leftMargin2 = 0
        ' rightMargin is read only by the footer, for the end of the rule and the place of the
        ' page label.
        rightMargin = marginBounds.Right
        ' The footer rule and text at the end are placed from this bottom margin edge.
        yBottom = marginBounds.Bottom
        topo = marginBounds.Location.X.ToString()
        LugarX = marginBounds.X
        ' Set up the fonts and brushes.
        Dim centerFormat As New StringFormat
        centerFormat.Alignment = StringAlignment.Center

        ' A black pen one unit wide. In this handler it draws only the footer rule.
        Dim blackPen As New Pen(Color.Black, 1)

        Dim yPos As Single = 0

        ' The line spacing of this font for the page Graphics is the height of one slot for every
        ' row on the page. Changing its size moves every section and changes how far down the page
        ' the fixed Cont limits reach.
        Dim fontArial As New Font("Arial", 9, FontStyle.Bold)
        ' The headings of the face, tongue, eye, palpation, pulse, diagnosis, objective and
        ' treatment parts use this font. Their slots are still measured with the 9-point
        ' fontArial, so a heading can be slightly taller than its slot.
        Dim fontArial10 As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fontArial15 As New Font("Arial", 15, FontStyle.Bold)
        Dim fontArial15Sub As New Font("Arial", 15, FontStyle.Underline)
        Dim fontArial12 As New Font("Arial", 12, FontStyle.Bold)
        ' Used only for the two footer strings.
        Dim fontArial8 As New Font("Arial", 8)
        ' This 9-point font has no bold style. It is only measured, for the first pos and for
        ' LinhasPorPagina.
        Dim fontArialbold As New Font("Arial", 9)

        ' linha is reset to 700 on every call and is then only raised by fixed steps. No row
        ' position in this handler is read from it, because every row is placed from Cont.
        linha = 700
        Dim RECTA3 As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)

        ' Layout size passed to each MeasureString call: the full margin width, and a height 500
        ' units shorter than the margin height. The DrawString calls use their own rectangles
        ' instead.
        Dim RECT As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim blockWidth As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim blockHeight As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim area As New RectangleF(posx, yTop, blockWidth, blockHeight)
        Dim format As New StringFormat(StringFormatFlags.LineLimit)

        ' Divides the margin height by the spacing of the regular 9-point font and takes 9 away.
        ' Example: a margin height of 900 and a line height of 15 give 60 - 9 = 51.
        LinhasPorPagina = e.MarginBounds.Height / fontArialbold.GetHeight(e.Graphics) - 9

        linha = linha + 2

        ' Starting at 1 keeps the first row one line height below the page top.
        Cont = 1
        ' pos starts at one slot of the regular 9-point font. The pain block computes it again
        ' from fontArial before it draws anything.
        pos = Cont * fontArialbold.GetHeight(e.Graphics)
        ' Cont was set to 1 just above, so this limit holds on every call and acabou(7) is set on
        ' every call.
        If Cont <= 59 Then

            ' acabou(7) is set before any content is checked. An empty pain section therefore
            ' still counts as reached and never holds back the closing parts.
            acabou(7) = "sim"
            ' The pain block prints when there is either a listed pain or text in RichTextBox4.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' After pri(7) holds "foi", the whole pain block is skipped on later passes,
                ' including the RichTextBox4 answer nested inside it. acabou(7) above is still set
                ' on those passes.
                If pri(7) <> "foi" Then
                    ' Each section that prints overwrites parouno. When the handler ends it holds
                    ' the number of the last section that printed during the call, or its earlier
                    ' value if none did.
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir and unun are shared by several sections to build lists. Both are
                    ' cleared here so text from another section cannot end up in the pain line.
                    unir.Text = ""
                    unun = ""

                    ' The Count test matters because the block can be entered through RichTextBox4
                    ' alone, with an empty list. Reading item 0 then would fail.
                    If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        ' Only the first column of each list row (SubItems(0)) is printed.
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' Runs no times when the list has 0 or 1 items. Items after the first are
                    ' joined with ", ", so "Lombar" and "Ombro" become "Lombar, Ombro".
                    For i = 1 To dorpaciente.Items.Count - 1
                        ' Unlike the chiropractic list, empty later items are not skipped here. An
                        ' empty entry therefore adds a bare ", " to the line.
                        unun = unun + ", " + dorpaciente.Items(i).SubItems(0).Text
                    Next
                    ' The joined list is stored in unir.Text. The drawn string and the length
                    ' estimate below both read it from there.
                    unir.Text = unun

                    ' Placed in the next slot, and Cont is moved past it before the text is drawn.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' The rectangle starts 6 units below the slot and spans the margin width.
                    ' DrawString wraps the long list inside the margins instead of running off the
                    ' page.
                    Dim RECTDOR As New RectangleF(e.MarginBounds.Left, pos + 6, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Dores do cliente: " + unir.Text, fontArial, RECT, MyStringFormat, 50, 15)
                    ' The label and the list are drawn as one string, so the label shares its
                    ' first wrapped line with the first pains.
                    e.Graphics.DrawString("Dores do cliente: " + unir.Text, fontArial, Brushes.Black, RECTDOR, MyStringFormat)

                    ' pos moves to the slot after the label. Every later drawing computes pos
                    ' again from Cont, so Cont alone decides where the next answer goes.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    ' Estimates the rows the wrapped pain list took, at about 90 characters per
                    ' printed line, plus one slot for the label and the 6-unit drop. Example: a 250
                    ' character list gives Int(2.77) + 1 = 3 extra slots. Under 90 characters the
                    ' quotient is 0, so a fixed 6 slots are added instead.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Traced from the top of the page: the label is in slot 1 and Cont is 2. A
                        ' 180-character list gives Int(2) = 2, so Cont becomes 2 + 2 + 1 = 5.
                        Cont = Cont + Int(Len(unir.Text) / 90) + 1
                    Else
                        ' Traced from the top of the page: a 40-character list in slot 1 leaves
                        ' Cont at 2 + 6 = 8, so the space reserved is the same for any short list.
                        Cont = Cont + 6
                    End If

                    ' This second answer is only reached inside the pain block, so it also needs
                    ' pri(7) unset when the pass begins.
                    If RichTextBox4.Text <> "" Then

                        parouno = "7"
                        pri(7) = "foi"

                        ' The "where does it hurt" answer starts in the slot after the space
                        ' reserved for the pain list.
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        ' Example: after a short pain list Cont is 8. The answer slot is 8, Cont
                        ' becomes 9, and the text starts 20 units below slot 8.
                        Cont = Cont + 1
                        ' Drawn 20 units below its slot and wrapped within the margin width.
                        Dim RECTDD As New RectangleF(e.MarginBounds.Left, pos + 20, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, fontArial, RECT, MyStringFormat, 50, 15)
                        ' The question and the answer are one string, so the answer follows the
                        ' question on the same wrapped line.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, fontArial, Brushes.Black, RECTDD, MyStringFormat)

                        ' Same 90 characters per line estimate as the pain list, with 4 slots
                        ' reserved for short answers.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' No extra slot is added here, unlike the pain list. Example: 200
                            ' characters give Int(2.22) = 2 more slots.
                            Cont = Cont + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            ' Continuing the short-answer example: Cont 9 becomes 13, so the head
                            ' list can start no higher than slot 13.
                            Cont = Cont + 4
                        End If

                    End If

                End If
            End If
            ' unir is cleared whether or not the pain block printed, so the next list built in it
            ' starts empty.
            unir.Text = ""

        End If

        ' The head list starts only while Cont is below 65.
        If Cont < 65 Then
            ' acabou(8) is set as soon as the limit holds, before any box is read. An empty head
            ' list therefore still counts as reached.
            acabou(8) = "sim"
            ' Whichever box is ticked, the inner pri(8) test is what keeps a printed head list
            ' from printing again.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then
                If pri(8) <> "foi" Then

                    ' The heading and items for this list use the layout described at the first
                    ' list row below.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with Cont 13 after a short pain block, the head heading takes slot
                    ' 13 and its first item slot 14.
                    e.Graphics.DrawString("Cabeça:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    ' This is the layout shared by every checkbox list. The heading takes the slot
                    ' at the old Cont, and pos moves to the next slot while Cont stays one slot
                    ' ahead. Each ticked item draws at pos, then both move down one. After n items
                    ' Cont is one past the last row drawn, so one blank row is left before the
                    ' next section. Example: a heading at slot 20 with 3 ticked items draws on
                    ' slots 20 to 23 and leaves Cont at 25.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' Items print in the fixed order 117, 116, 115, 114. With all four ticked and
                    ' the heading at slot 64, the highest this limit allows, the items take slots
                    ' 65 to 68 and Cont ends at 70.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox114.Checked = True Then
                        ' Drawn at a point, so the text does not wrap. It takes exactly one slot
                        ' however long it is.
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                    ' parouno is set to the number of the section being printed, as text.
                    parouno = "8"
                    ' pri(8) is set only after the items are drawn. Nothing between the test and
                    ' this assignment reads it, so the order does not change what prints.
                    pri(8) = "foi"
                End If
            End If
        End If

        ' The hair list starts only while Cont is at most 62.
        If Cont <= 62 Then

            ' Cont never goes down during a call. Once a fixed limit fails, every later
            ' fixed-limit section with the same or a lower limit also fails on that pass, and its
            ' acabou entry is left as it was.
            acabou(9) = "sim"
            ' Any one of the seven hair boxes makes the heading print.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then

                ' This test is the only guard against printing the hair list twice, because the
                ' condition above does not read pri(9).
                If pri(9) <> "foi" Then

                    ' Example: the heading at slot 62, the highest this limit allows, with all
                    ' seven ticked puts the items on slots 63 to 69 and leaves Cont at 71.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("Cabelos:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    If CheckBox121.Checked = True Then
                        ' The items print in the order 121, 120, 119, 118, 134, 138, 139, not in
                        ' the order of the box numbers.
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If

        End If

        ' The eyes list starts only while Cont is at most 60.
        If Cont <= 60 Then

            ' Reached on any pass where Cont is within 60, whether or not a box is ticked.
            acabou(10) = "sim"

            ' The pri(10) term applies only to CheckBox155, because And is evaluated before Or. If
            ' any of the other eight boxes is ticked, the block is entered and the inner test
            ' decides.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True _
            Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then

                ' parouno is set before the pri(10) test. It becomes "10" on any pass where the
                ' condition above holds, even when the eye list printed on an earlier pass.
                parouno = "10"

                If pri(10) <> "foi" Then

                    pri(10) = "foi"

                    ' The eye list raises linha by 1 instead of by the 20 used for the answer
                    ' rows. Row positions do not read linha.
                    linha = linha + 1

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: the heading at slot 60 with all nine ticked puts the items on slots
                    ' 61 to 69 and leaves Cont at 71.
                    e.Graphics.DrawString("Olhos:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' Items print in the order 153, 145, 144, 143, 142, 141, 140, 154, 155.
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                End If
            End If
        End If

        ' Here pri(11) is checked before acabou(11) is set. acabou(11) is only set on a pass where
        ' the ears block has not printed yet.
        If Cont <= 66 Then
            If pri(11) <> "foi" Then

                acabou(11) = "sim"
                ' The And term applies only to CheckBox174. The outer test has already shown that
                ' pri(11) is not "foi", so any ticked box enters the block.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then

                    parouno = "11"

                    pri(11) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: the heading at slot 66 with all three ticked puts the items on
                    ' slots 67 to 69 and leaves Cont at 71.
                    e.Graphics.DrawString("Orelhas:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' Items print in the order 156, 157, 174.
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                End If
            End If
        End If

        ' The nose list starts only while Cont is at most 63.
        If Cont <= 63 Then

            ' Reached on any pass where Cont is within 63.
            acabou(12) = "sim"

            ' As in the eye list, the pri(12) term applies only to CheckBox176. The inner test
            ' guards the list for every box.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                If pri(12) <> "foi" Then

                    parouno = "12"

                    pri(12) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: the heading at slot 63 with all five ticked puts the items on slots
                    ' 64 to 68 and leaves Cont at 70.
                    e.Graphics.DrawString("Nariz:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' The nose items print in this fixed order, whatever the order of the boxes in
                    ' the condition above.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If
        ' The trismus answer starts only while Cont is at most 66.
        If Cont <= 66 Then

            ' acabou(13) is set on any pass within the limit, whether or not the question was
            ' answered.
            acabou(13) = "sim"
            ' Both this condition and the inner test need pri(13) unset, so the trismus row prints
            ' at most once.
            If trism.Text <> "" And pri(13) <> "foi" Then

                If pri(13) <> "foi" Then

                    parouno = "13"

                    pri(13) = "foi"

                    ' The answer takes its slot, and the second Cont step below leaves a blank row
                    ' after it.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: entering with Cont 30 puts the answer on slot 30 and leaves Cont at
                    ' 32 once the blank row is added.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " + trism.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                    ' linha moves by 20 for each answer row, but rows are still placed only from
                    ' Cont.
                    linha = linha + 20
                    Cont = Cont + 1

                End If
            End If
        End If

        ' The lips list starts only while Cont is at most 62.
        If Cont <= 62 Then

            ' Reached on any pass where Cont is within 62.
            acabou(14) = "sim"

            ' The pri(14) term applies only to CheckBox178. The inner test guards the list for all
            ' seven boxes.
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or _
            CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then

                If pri(14) <> "foi" Then

                    parouno = "14"

                    pri(14) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: the heading at slot 62 with all seven ticked puts the items on
                    ' slots 63 to 69 and leaves Cont at 71.
                    e.Graphics.DrawString("Lábios:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' Items print in the order 184, 183, 182, 181, 180, 179, 178.
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If
        ' The teeth and gums list starts only while Cont is at most 59, the lowest fixed limit
        ' among these lists.
        If Cont <= 59 Then

            ' acabou(15) is set whenever the limit holds. The ten boxes tested below have no pri
            ' term, so only the inner test guards the list.
            acabou(15) = "sim"

            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True _
            Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True _
            Or CheckBox112.Checked = True Or CheckBox247.Checked = True Then
                If pri(15) <> "foi" Then

                    parouno = "15"

                    pri(15) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: the heading at slot 59 with all ten ticked puts the items on slots
                    ' 60 to 69 and leaves Cont at 71. That is the same last row the hair, eye and
                    ' lips lists reach from their own limits.
                    e.Graphics.DrawString("Dentes e gengivas:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' Items print in the order 191, 190, 189, 188, 246, 187, 186, 185, 112, 247.
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The throat answer starts only while Cont is at most 66.
        If Cont <= 66 Then

            ' Reached on any pass where Cont is within 66.
            acabou(16) = "sim"
            ' An empty ComboBox7.Text leaves the throat row out, but the section still counts as
            ' reached.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then

                If pri(16) <> "foi" Then

                    parouno = "16"

                    pri(16) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' The throat answer is added directly after the label with no separator, and
                    ' takes two slots with the step below.
                    e.Graphics.DrawString("Garganta " + ComboBox7.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                    linha = linha + 20
                    Cont = Cont + 1

                End If
            End If
        End If

        ' The limit for the sweat list is worked out from what is ticked. It starts at 54 and
        ' gains 1 for every one of the 14 boxes left unticked. Each ticked item therefore lowers
        ' the last slot the section may start from, so a longer list must begin higher on the
        ' page. Example: 3 ticked gives 54 + 11 = 65, so the section starts only while Cont is
        ' below 65. All 14 ticked gives 54, and none ticked gives 68.
        paradiminuir = 54
        ' Example for this count: with only CheckBox198 ticked, the other 13 boxes are unticked,
        ' so the limit is 54 + 13 = 67.
        If CheckBox198.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox197.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox196.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox195.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox194.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox193.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox104.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox203.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox202.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox201.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox200.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox199.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox192.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox103.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked sweat boxes above.
        If Cont < paradiminuir Then

            ' With k boxes ticked, the list starts only when Cont is 67 - k or less, and its items
            ' sit on the k slots after the heading. The last item is therefore never past slot 67,
            ' however many boxes are ticked.
            acabou(17) = "sim"
            ' The pri(17) term applies only to CheckBox103. The inner test guards the list for
            ' every box.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True _
            Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                If pri(17) <> "foi" Then

                    parouno = "17"

                    pri(17) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: 3 boxes ticked give a limit of 65. With Cont 60 the heading takes
                    ' slot 60, the items take slots 61 to 63, and Cont ends at 65.
                    e.Graphics.DrawString("Transpiração:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' Items print in the order the boxes are counted above, from 198 down to 103.
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If

        End If

        ' The sleep answers start only while Cont is at most 66.
        If Cont <= 66 Then

            ' Reached on any pass where Cont is within 66.
            acabou(18) = "sim"
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then

                ' One pri(18) test guards all three answers, and each answer that prints sets it
                ' again.
                If pri(18) <> "foi" Then

                    ' The bedtime answer takes two slots: its own row and a blank one after it.
                    If TextBox6.Text <> "" Then
                        parouno = "18"

                        ' Example: with all three answered and Cont 40, bedtime takes slot 40, the
                        ' falling-asleep answer slot 42 and the sleep answer slot 44, and Cont
                        ' ends at 45.
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("A que horas costuma se deitar? " + TextBox6.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                    ' The falling asleep answer takes one slot and leaves no blank row after it.
                    If dormerapid.Text <> "" Then
                        parouno = "18"

                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        pri(18) = "foi"
                        e.Graphics.DrawString("Dorme rapidamente? " + dormerapid.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                    End If

                    ' One slot is skipped before the "how is your sleep" row, and Cont moves past
                    ' it after drawing.
                    If comodorm.Text <> "" Then
                        parouno = "18"

                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        pri(18) = "foi"

                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como é teu sono? " + comodorm.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1

                    End If

                End If
            End If

        End If

        ' The dream answers start only while Cont is at most 65.
        If Cont <= 65 Then

            ' Reached on any pass where Cont is within 65.
            acabou(19) = "sim"
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then

                If pri(19) <> "foi" Then

                    If sonh.Text <> "" Then
                        ' Example: with both answered and Cont 40, "Sonha?" takes slot 41 after a
                        ' blank slot, the dream description takes slot 42, and Cont ends at 43.
                        parouno = "19"
                        pri(19) = "foi"
                        ' Cont moves before pos is computed, so a blank row comes before "Sonha?".
                        Cont = Cont + 1
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sonha? " + sonh.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                    ' pos comes from the current Cont, so this row follows the previous one with
                    ' no gap.
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como são seus sonhos? " + comosaosonhos.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                End If
            End If

        End If

        ' The appetite answers start only while Cont is at most 66.
        If Cont <= 66 Then
            ' Reached on any pass where Cont is within 66.
            acabou(20) = "sim"
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then

                If pri(20) <> "foi" Then

                    If ComboBox14.Text <> "" Then
                        ' Example: with all three answered and Cont 40, the appetite row and the
                        ' "Come muito?" answer share slot 41, the digestion note takes slot 43,
                        ' and Cont ends at 44.
                        parouno = "20"
                        pri(20) = "foi"
                        ' One blank slot comes before the appetite row and one comes after it. The
                        ' "eats a lot" answer shares this row.
                        Cont = Cont + 1
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        e.Graphics.DrawString("Tem um bom apetite? " + ComboBox14.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' Drawn at x 360 from the page edge, on the same row as the appetite
                        ' answer, or in a slot of its own when that answer is empty.
                        If ComboBox14.Text = "" Then
                            ' With no appetite answer, this row takes the current slot with no
                            ' blank slot before it, and Cont moves past it.
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        e.Graphics.DrawString("Come muito? " + ComboBox15.Text, fontArial, Brushes.Black, 360, pos, New StringFormat)
                        linha = linha + 20
                    End If

                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The appetite and digestion note goes in the slot after the blank row
                        ' left by the appetite answer.
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre apetite e digestão: " + ComboBox16.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The thirst answers start only while Cont is at most 66.
        If Cont <= 66 Then

            ' Reached on any pass where Cont is within 66.
            acabou(21) = "sim"
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then

                If pri(21) <> "foi" Then

                    If ComboBox17.Text <> "" Then
                        ' Example: with only ComboBox18 and ComboBox20 answered and Cont 40, the
                        ' drinking answer takes slot 40 at x 360, the thirst note slot 41, and
                        ' Cont ends at 42.
                        parouno = "21"
                        pri(21) = "foi"
                        ' The thirst layout matches the appetite layout: a blank slot, the row,
                        ' and a blank slot.
                        Cont = Cont + 1
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        e.Graphics.DrawString("Sente muita sede? " + ComboBox17.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' Shares the thirst row at x 360 from the page edge, or takes a slot of its
                        ' own when the thirst answer is empty.
                        If ComboBox17.Text = "" Then
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        e.Graphics.DrawString("Bebe muito líquido? " + ComboBox18.Text, fontArial, Brushes.Black, 360, pos, New StringFormat)
                        linha = linha + 20
                    End If

                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre a sede: " + ComboBox20.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                End If
            End If

        End If

        ' The hearing answers start only while Cont is at most 66.
        If Cont <= 66 Then

            ' Reached on any pass where Cont is within 66.
            acabou(22) = "sim"

            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then

                If pri(22) <> "foi" Then

                    If ComboBox22.Text <> "" Then
                        ' Example: with all three answered and Cont 50, the hearing row and its
                        ' side answer share slot 51, the description takes slot 53, and Cont ends
                        ' at 54.
                        parouno = "22"
                        pri(22) = "foi"
                        Cont = Cont + 1
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        e.Graphics.DrawString("Ouve bem? " + ComboBox22.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' Shares the hearing row, but this x is 360 to the right of the left
                        ' margin, not 360 from the page edge as in the appetite and thirst rows.
                        If ComboBox22.Text = "" Then
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " + senteouvidu.Text, fontArial, Brushes.Black, leftMargin + 360, pos, New StringFormat)
                        linha = linha + 20
                    End If

                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos ouvidos? " + quesenteouvidos.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If
                End If
            End If
        End If

        ' The sight answers start only while Cont is at most 66.
        If Cont <= 66 Then

            ' Reached on any pass where Cont is within 66.
            acabou(23) = "sim"
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then

                If pri(23) <> "foi" Then

                    If ComboBox25.Text <> "" Then
                        ' The sight answers use the same three-row layout as hearing, but the side
                        ' answer sits at x 360 from the page edge.
                        parouno = "23"
                        pri(23) = "foi"
                        Cont = Cont + 1
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        e.Graphics.DrawString("Enxerga bem? " + ComboBox25.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If

                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' Shares the sight row at x 360 from the page edge, or takes a slot of its
                        ' own when the sight answer is empty.
                        If ComboBox25.Text = "" Then
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos olhos? " + algoolhos.Text, fontArial, Brushes.Black, 360, pos, New StringFormat)
                        linha = linha + 20
                    End If

                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " + sentenosolhos.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If
                End If
            End If
        End If

        ' The speech list limit is 42 plus 1 for each of its 10 boxes left unticked, so from 42
        ' with all ticked up to 52 with none. Example: 4 ticked gives 48.
        paradiminuir = 42
        ' Example for this count: with CheckBox87 and CheckBox88 ticked, eight boxes are unticked,
        ' so the limit is 42 + 8 = 50.
        If CheckBox87.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox88.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox90.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox89.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox91.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox99.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox100.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox105.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox102.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox101.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked speech boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the speech list starts only when Cont is 51 - k or less. Its items
            ' follow the heading directly, so the last one is never past slot 51.
            acabou(24) = "sim"
            ' This condition has no pri term. Only the inner test keeps the list from printing
            ' twice.
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or _
            CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or _
            CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True Then
                If pri(24) <> "foi" Then

                    parouno = "24"

                    pri(24) = "foi"
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: 4 ticked give a limit of 48. With Cont 40 the heading takes slot
                    ' 40, the items slots 41 to 44, and Cont ends at 46.
                    e.Graphics.DrawString("Fala:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Items print in the order 87, 88, 90, 89, 91, 99, 100, 105, 102, 101, the
                    ' same order as the count above.
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If

        End If

        ' The breathing list limit is 55 plus 1 for each of its 17 boxes left unticked, so from 55
        ' up to 72. Example: 2 ticked gives 70.
        paradiminuir = 55
        ' Example for this count: with CheckBox96 and CheckBox148 ticked, 15 boxes are unticked,
        ' so the limit is 55 + 15 = 70.
        If CheckBox96.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox148.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox147.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox93.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox94.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox98.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox97.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox146.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox92.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox205.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox206.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox95.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox151.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox150.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox149.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox208.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox207.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked breathing boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the list starts only when Cont is 71 - k or less. The last item is
            ' never past slot 71, or 72 when CheckBox206 is ticked, because that box counts once
            ' in the limit but its item takes two rows.
            acabou(25) = "sim"
            ' There is no pri term here. The inner test guards the breathing list.
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or _
            CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or _
            CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or _
            CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then

                If pri(25) <> "foi" Then

                    parouno = "25"

                    pri(25) = "foi"
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: 2 ticked give a limit of 70. With Cont 60 the heading takes slot
                    ' 60, the items slots 61 and 62, and Cont ends at 64.
                    e.Graphics.DrawString("Respiração:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' CheckBox206 prints right after CheckBox205, in the order of the count above,
                    ' not in the order of the condition.
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox206.Checked = True Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        ' This item is split over two DrawString calls because a string drawn at a
                        ' point does not wrap. It takes two slots.
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If

            End If

        End If

        ' The stool list limit is 42 plus 1 for each of its 11 boxes left unticked, so from 42 up
        ' to 53.
        paradiminuir = 42

        ' Example for this count: with three boxes ticked, eight are unticked, so the limit is 42
        ' + 8 = 50.
        If CheckBox209.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox111.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox110.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox109.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox108.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox107.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox214.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox213.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox212.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox106.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox210.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked stool boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the stool list starts only when Cont is 52 - k or less, so its last
            ' item is never past slot 52.
            acabou(26) = "sim"
            ' This condition has no pri term. Only the inner test guards the list.
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or _
            CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or _
            CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True Then
                If pri(26) <> "foi" Then

                    parouno = "26"

                    pri(26) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with 2 ticked the limit is 51. With Cont 45 the heading takes slot
                    ' 45, the items slots 46 and 47, and Cont ends at 49.
                    e.Graphics.DrawString("Fezes:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Items print in the order the boxes are counted above.
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If

        End If

        ' The urine list limit is 42 plus 1 for each of its 10 boxes left unticked, so from 42 up
        ' to 52.
        paradiminuir = 42

        ' Example for this count: with CheckBox129 alone ticked, nine boxes are unticked, so the
        ' limit is 51.
        If CheckBox129.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox128.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox127.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox126.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox113.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox125.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox124.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox123.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox122.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox215.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked urine boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the urine list starts only when Cont is 51 - k or less, so its last
            ' item is never past slot 51.
            acabou(27) = "sim"

            ' This condition has no pri term. Only the inner test guards the list.
            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True Then
                If pri(27) <> "foi" Then

                    parouno = "27"

                    pri(27) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with 1 ticked the limit is 51. With Cont 50 the heading takes slot
                    ' 50, the item slot 51, and Cont ends at 53.
                    e.Graphics.DrawString("Urina:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Items print in the order the boxes are counted above.
                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The menstruation list limit is 56 plus 1 for each of its 15 boxes left unticked, so from
        ' 56 up to 71. Example: 5 ticked gives 66.
        paradiminuir = 56
        ' Example for this count: with CheckBox137 and CheckBox136 ticked, 13 boxes are unticked,
        ' so the limit is 69.
        If CheckBox137.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox136.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox249.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox130.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox132.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox133.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox218.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox135.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox221.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox220.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox219.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox223.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox224.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox225.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox211.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked menstruation boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the menstruation list starts only when Cont is 70 - k or less, so its
            ' last item is never past slot 70.
            acabou(28) = "sim"
            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True _
            Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then
                ' The condition above has no pri term. This test is the only guard against
                ' printing the list twice.
                If pri(28) <> "foi" Then

                    parouno = "28"

                    pri(28) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with 5 ticked the limit is 66. With Cont 60 the heading takes slot
                    ' 60, the items slots 61 to 65, and Cont ends at 67.
                    e.Graphics.DrawString("Menstruação:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Items print in the order the boxes are counted above.
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The leucorrhoea list limit is 67 plus 1 for each of its 5 boxes left unticked, so from
        ' 67 up to 72.
        paradiminuir = 67
        ' Example for this count: with two boxes ticked, three are unticked, so the limit is 70.
        If CheckBox227.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox226.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox228.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox222.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox131.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked leucorrhoea boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the leucorrhoea list starts only when Cont is 71 - k or less, so its
            ' last item is never past slot 71.
            acabou(29) = "sim"
            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True Then
                ' The condition above has no pri term. This test is the only guard against
                ' printing the list twice.
                If pri(29) <> "foi" Then

                    parouno = "29"

                    pri(29) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with 2 ticked the limit is 70. With Cont 68 the heading takes slot
                    ' 68, the items slots 69 and 70, and Cont ends at 72.
                    e.Graphics.DrawString("Leucorréia:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Items print in the order 227, 226, 228, 222, 131.
                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The hiccup, belching and vomiting list limit is 63 plus 1 for each of its 9 boxes left
        ' unticked, so from 63 up to 72.
        paradiminuir = 63
        ' Example for this count: with three boxes ticked, six are unticked, so the limit is 69.
        If CheckBox232.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox231.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox230.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox229.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox216.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox235.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox234.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox233.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox217.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, this list starts only when Cont is 71 - k or less, so its last item
            ' is never past slot 71.
            acabou(30) = "sim"
            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True _
            Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True _
            Or CheckBox233.Checked = True Or CheckBox217.Checked = True Then
                ' The condition above has no pri term. This test is the only guard against
                ' printing the list twice.
                If pri(30) <> "foi" Then

                    parouno = "30"

                    pri(30) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with 3 ticked the limit is 69. With Cont 60 the heading takes slot
                    ' 60, the items slots 61 to 63, and Cont ends at 65.
                    e.Graphics.DrawString("Soluço, arroto e vômito:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Items print in the order the boxes are counted above.
                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The smell list limit is 66 plus 1 for each of its 6 boxes left unticked, so from 66 up
        ' to 72.
        paradiminuir = 66
        ' Example for this count: with one box ticked, five are unticked, so the limit is 71.
        If CheckBox241.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox240.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox239.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox238.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox237.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox236.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked smell boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the smell list starts only when Cont is 71 - k or less, so its last
            ' item is never past slot 71.
            acabou(31) = "sim"
            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or _
            CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True Then
                ' The condition above has no pri term. This test is the only guard against
                ' printing the list twice.
                If pri(31) <> "foi" Then

                    parouno = "31"

                    pri(31) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with 1 ticked the limit is 71. With Cont 70 the heading takes slot
                    ' 70, the item slot 71, and Cont ends at 73.
                    e.Graphics.DrawString("Olfação:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The vertigo list limit is 42 plus 1 for each of its 6 boxes left unticked, so from 42 up
        ' to 48. Its items are long and one of them takes two rows.
        paradiminuir = 42
        ' Example for this count: with two boxes ticked, four are unticked, so the limit is 46.
        If CheckBox245.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox242.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox204.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox243.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox244.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox251.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' Uses the limit from the ticked vertigo boxes above.
        If Cont < paradiminuir Then

            ' With k ticked, the vertigo list starts only when Cont is 47 - k or less. The last
            ' row is never past slot 47, or 48 when CheckBox245 adds its second row.
            acabou(32) = "sim"
            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True _
            Or CheckBox251.Checked = True Then
                ' The condition above has no pri term. This test is the only guard against
                ' printing the list twice.
                If pri(32) <> "foi" Then

                    parouno = "32"

                    pri(32) = "foi"

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Example: with 2 ticked the limit is 46. With Cont 40 the heading takes slot
                    ' 40, the items slots 41 and 42, and Cont ends at 44.
                    e.Graphics.DrawString("Vertigens:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    If CheckBox245.Checked = True Then
                        ' Split over two rows for the same reason as the long breathing item:
                        ' point drawn text does not wrap.
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' The pregnancy answer starts only while Cont is at most 66.
        If Cont <= 66 Then

            ' Reached on any pass where Cont is within 66.
            acabou(33) = "sim"

            ' Both this condition and the inner test need pri(33) unset, so the pregnancy answer
            ' prints at most once.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then

                    parouno = "33"

                    pri(33) = "foi"
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' The pregnancy answer takes its slot plus a blank one after it.
                    e.Graphics.DrawString("Está grávida? " + ComboBox31.Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                    linha = linha + 20
                    Cont = Cont + 1

                    ' The time answer is read only when the pregnancy answer printed. It gets a
                    ' row of its own at x 300, two slots below.
                    If TextBox20.Text <> "" Then
                        parouno = "33"

                        pri(33) = "foi"
                        ' Example: with Cont 50, the pregnancy answer takes slot 50, the time
                        ' answer slot 52, and Cont ends at 54.
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        e.Graphics.DrawString("Quanto tempo? " + TextBox20.Text, fontArial, Brushes.Black, 300, pos, New StringFormat)
                        linha = linha + 20
                        Cont = Cont + 1
                    End If
                End If
            End If
        End If

        ' The other symptoms block starts only while Cont is at most 64.
        If Cont <= 64 Then
            ' Both blank-slot steps and the floor of 9 below run whenever this test holds, even
            ' when the symptom list is empty.
            If pri(34) <> "foi" Then
                Dim areaSintomas As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                ' One slot is skipped before the block and Cont moves one more.
                Cont = Cont + 1
                ' posy is 0, so this matches the posy + Cont form used elsewhere.
                pos = Cont * fontArial.GetHeight(e.Graphics)
                ' Example: entering with Cont 5 gives Cont 6, pos at slot 6, then Cont 7, and the
                ' floor below lifts Cont to 9.
                Cont = Cont + 1
                ' The block never starts above slot 9, whatever came before it on the page.
                If Cont < 9 Then
                    Cont = 9
                End If
                ' acabou(34) is set only while the block has not printed yet, because it sits
                ' inside the pri(34) check.
                acabou(34) = "sim"
                ' With no listed symptoms nothing is drawn, but the section still counts as
                ' reached.
                If sintomaspaciente.Items.Count <> 0 Then

                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""

                    ' Item 0 is only read after the Count test above has confirmed the list is not
                    ' empty.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        ' Only the first column of each symptom row is printed.
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If
                    ' The remaining symptoms are joined with ", " in list order.
                    For i = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun + ", " + sintomaspaciente.Items(i).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' Continuing the example: Cont goes from 9 to 10, the text starts at slot 10,
                    ' and Cont jumps to 20 before the length adjustment.
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    ' Reserves 10 slots for the wrapped symptom list before its length is known.
                    ' The check below then adjusts this by the length. Example: 300 characters
                    ' gives Int(3.33) = 3, so 3 - 1 = 2 more, 12 slots after the blank one. Under
                    ' 90 characters also adds 2.
                    Cont = Cont + 10
                    Dim RECTDR As New RectangleF(e.MarginBounds.Left, pos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    Dim RECTDR0 As New RectangleF(e.MarginBounds.Left, pos, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Outros sintomas: " + unir.Text, fontArial, RECT, MyStringFormat, 50, 15)
                    ' Wrapped inside the margin width starting at pos, with word trimming from
                    ' MyStringFormat.
                    e.Graphics.DrawString("Outros sintomas: " + unir.Text, fontArial, Brushes.Black, RECTDR0, MyStringFormat)
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    If Int(Len(unir.Text) / 90) > 0 Then
                        Cont = Cont + Int(Len(unir.Text) / 90) - 1
                    Else
                        Cont = Cont + 2
                    End If
                End If
                ' unir is cleared once the symptom block has been checked, whether or not it
                ' printed.
                unir.Text = ""
            End If
        End If

        ' The face list limit is 25 plus 1 for each of its 26 counted boxes left unticked, so from
        ' 25 up to 51. Example: 6 ticked gives 45.
        paradiminuir = 25
        ' Example for this count: with CheckBox67 and CheckBox66 ticked, 24 boxes are unticked, so
        ' the limit is 49.
        If CheckBox67.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox66.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox65.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox70.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox69.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox68.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox73.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox72.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox71.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox76.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox75.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox74.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox79.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox78.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox77.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox84.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox83.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox82.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox81.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox86.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox85.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox256.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox255.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox254.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox253.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If
        If CheckBox80.Checked <> True Then
            paradiminuir = paradiminuir + 1
        End If

        ' The face, tongue and eye sections all sit inside this If. On a pass where the face limit
        ' is not met, the tongue and eye sections are not considered either, and acabou(35),
        ' acabou(36) and acabou(37) stay as they were.
        If Cont < paradiminuir Then
            ' The face block never starts above slot 9.
            If Cont < 9 Then
                Cont = 9
            End If
            ' The floor is applied before acabou(35) is set and before any box is read. On every
            ' pass that meets the face limit, Cont is lifted to 9 even when nothing is ticked.
            acabou(35) = "sim"
            ' There is no pri term here. The inner test guards the face list.
            If CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or _
            CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True Then
                ' With k ticked, the face list starts only when Cont is 50 - k or less, so its
                ' last item is never past slot 50. The floor cannot push the start past the limit,
                ' because the limit is at least 25.
                If pri(35) <> "foi" Then
                    ' Reserves 24 slots from the heading for the face picture drawn beside the
                    ' list. Cont is raised to this value once the list is done.
                    FOTOR = Cont + 24
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' pri(35) is set before drawing here, unlike most of the lists above. Nothing
                    ' between reads it.
                    pri(35) = "foi"
                    ' The picture is drawn to the right of the list, starting at leftMargin + 300,
                    ' with its top level with the heading. A point drawn image keeps its own size,
                    ' which is what the 24 reserved slots stand for.
                    Using imgFace As Image = My.Resources.face
                        e.Graphics.DrawImage(imgFace, leftMargin + 300, pos)
                    End Using
                    ' The heading uses the 10 point bold underlined font, but still takes one 9
                    ' point slot.
                    e.Graphics.DrawString("Fisiognomonia:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' The items print in the condition's order, except the last three: 80 comes
                    ' before 86 and 85.
                    If CheckBox67.Checked = True Then
                        e.Graphics.DrawString("Região 1 com edema", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox66.Checked = True Then
                        e.Graphics.DrawString("Região 1 escura", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox65.Checked = True Then
                        e.Graphics.DrawString("Região 2 com edema ou vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox70.Checked = True Then
                        e.Graphics.DrawString("Região 2 com rugas ou sulcos", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox253.Checked = True Then
                        e.Graphics.DrawString("Região 3 com rugas profundas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox254.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) grossas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox255.Checked = True Then
                        e.Graphics.DrawString("Sobrancelhas (4) finas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox256.Checked = True Then
                        e.Graphics.DrawString("Região 5 com rugas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox69.Checked = True Then
                        e.Graphics.DrawString("Região 6 com edema ou vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox68.Checked = True Then
                        e.Graphics.DrawString("Região 6 com pontos esbranquiçados", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox73.Checked = True Then
                        e.Graphics.DrawString("Região 6 pálida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox72.Checked = True Then
                        e.Graphics.DrawString("Região 6 com rachaduras", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox71.Checked = True Then
                        e.Graphics.DrawString("Região 6 ressecada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox76.Checked = True Then
                        e.Graphics.DrawString("Região 7 com edema ou vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox75.Checked = True Then
                        e.Graphics.DrawString("Região 7 com pontos esbranquiçados", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox74.Checked = True Then
                        e.Graphics.DrawString("Região 7 pálida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox79.Checked = True Then
                        e.Graphics.DrawString("Região 7 com rachaduras", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox78.Checked = True Then
                        e.Graphics.DrawString("Região 7 ressecada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox77.Checked = True Then
                        e.Graphics.DrawString("Região 8 vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox84.Checked = True Then
                        e.Graphics.DrawString("Região 8 pálida ou acinzentada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox83.Checked = True Then
                        e.Graphics.DrawString("Região 9 vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox82.Checked = True Then
                        e.Graphics.DrawString("Região 9 pálida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox81.Checked = True Then
                        e.Graphics.DrawString("Região 10 com vasos dilatados", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox80.Checked = True Then
                        e.Graphics.DrawString("Batimento das asas do nariz", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox86.Checked = True Then
                        e.Graphics.DrawString("Orelhas vermelhas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If
                    If CheckBox85.Checked = True Then
                        e.Graphics.DrawString("Orelhas pálidas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                    End If

                    ' Raises Cont to the reserved height so the next section starts below the face
                    ' picture even when the list is short. Example: heading at slot 10 with 5
                    ' items leaves Cont at 17, which is raised to 34. A list of more than 22 items
                    ' already ends past FOTOR and keeps its own end.
                    If Cont < FOTOR Then
                        Cont = FOTOR
                    End If

                End If
            End If

            ' The tongue list limit is 3 plus 1 for each of its 47 counted boxes left unticked, so
            ' from 3 up to 50. Example: 3 ticked gives 3 + 44 = 47.
            paradiminuir = 3
            ' Example for this count: with CheckBox4 alone ticked, 46 boxes are unticked, so the
            ' limit is 49.
            If CheckBox4.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox3.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox21.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox20.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox32.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox62.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox33.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox35.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox34.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox25.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox24.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox31.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox23.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox22.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox29.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox28.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox27.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox26.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox30.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox53.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox52.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox51.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox50.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox41.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox37.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox36.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox49.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox48.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox39.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox47.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox46.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox61.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox60.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox59.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox58.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox45.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox42.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox38.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox57.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox56.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox43.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox55.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox54.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox64.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox63.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox40.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox44.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If

            ' Uses the limit from the ticked tongue boxes above. It is only reached when the face
            ' limit was met on this pass.
            If Cont < paradiminuir Then

                ' acabou(36) is set only on a pass that meets both the face limit and this limit.
                ' With k ticked, the list starts at Cont 49 - k or less, and its last item is
                ' never past slot 50.
                acabou(36) = "sim"
                ' There is no pri term here. The inner test guards the tongue list.
                If CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or _
                CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or _
                CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or _
                CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or _
                CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or _
                CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or _
                CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or _
                CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or _
                CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or _
                CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or _
                CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or _
                CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or _
                CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or _
                CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or _
                CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or _
                CheckBox64.Checked = True Or CheckBox63.Checked = True Then
                    If pri(36) <> "foi" Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        ' Two slots are taken for the heading, so one blank row sits between it
                        ' and the first tongue item.
                        Cont = Cont + 2
                        ' pri(36) is set before drawing. Nothing between reads it.
                        pri(36) = "foi"

                        ' Reserves 22 slots from the tongue heading, counting the 2 just added,
                        ' for the tongue picture drawn beside the list.
                        ICV = Cont + 20

                        ' The tongue picture is drawn at leftMargin + 240, level with the heading,
                        ' beside the list.
                        Using imgLingua As Image = My.Resources.lingua2
                            e.Graphics.DrawImage(imgLingua, leftMargin + 240, pos)
                        End Using
                        e.Graphics.DrawString("Língua:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1

                        ' The tongue items print in the same order as the condition above.
                        If CheckBox4.Checked = True Then
                            e.Graphics.DrawString("Pálida e úmida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox3.Checked = True Then
                            e.Graphics.DrawString("Pálida e seca", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox21.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox23.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox20.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua arroxeada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox24.Checked = True Then
                            e.Graphics.DrawString("Centro da língua arroxeado", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox32.Checked = True Then
                            e.Graphics.DrawString("Ponta da língua roxo-azulada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox35.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox22.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua roxo-azulada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox25.Checked = True Then
                            e.Graphics.DrawString("Centro da língua vermelho", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox62.Checked = True Then
                            e.Graphics.DrawString("Tumefação na ponta da língua", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox31.Checked = True Then
                            e.Graphics.DrawString("Centro da língua roxo-azulada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox34.Checked = True Then
                            e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox33.Checked = True Then
                            e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox29.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox28.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox27.Checked = True Then
                            e.Graphics.DrawString("Raiz da língua com mácula vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox26.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox30.Checked = True Then
                            e.Graphics.DrawString("Laterais da língua roxo-azulada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox49.Checked = True Then
                            e.Graphics.DrawString("Saburra cinza", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox50.Checked = True Then
                            e.Graphics.DrawString("Saburra seca e amarela", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox51.Checked = True Then
                            e.Graphics.DrawString("Saburra espessa no centro", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox36.Checked = True Then
                            e.Graphics.DrawString("Saburra amarela ou marrom", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox52.Checked = True Then
                            e.Graphics.DrawString("Saburra mais espessa na raiz", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox41.Checked = True Then
                            e.Graphics.DrawString("Saburra bolorentas ou gordurosas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox37.Checked = True Then
                            e.Graphics.DrawString("Saburra branca, espessa e pegajosa", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox53.Checked = True Then
                            e.Graphics.DrawString("Saburra irregular (geográfica)", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox40.Checked = True Then
                            e.Graphics.DrawString("Língua descascada, sem saburra e seca", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox48.Checked = True Then
                            e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox39.Checked = True Then
                            e.Graphics.DrawString("Saburra negra, seca e com fissuras", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox47.Checked = True Then
                            e.Graphics.DrawString("Saburra negra e gordurosa no centro", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox46.Checked = True Then
                            e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox61.Checked = True Then
                            e.Graphics.DrawString("Fissuras horizontais", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox60.Checked = True Then
                            e.Graphics.DrawString("Fissuras irregulares", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox55.Checked = True Then
                            e.Graphics.DrawString("Língua enrolada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox58.Checked = True Then
                            e.Graphics.DrawString("Língua desviada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox44.Checked = True Then
                            e.Graphics.DrawString("Língua trêmula", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox38.Checked = True Then
                            e.Graphics.DrawString("Língua rígida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox42.Checked = True Then
                            e.Graphics.DrawString("Lateral aumentada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox59.Checked = True Then
                            e.Graphics.DrawString("na área do estômago", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox57.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e pálida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox56.Checked = True Then
                            e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox43.Checked = True Then
                            e.Graphics.DrawString("Língua longa e vermelha", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox45.Checked = True Then
                            e.Graphics.DrawString("Língua com marcas de dentes", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox54.Checked = True Then
                            e.Graphics.DrawString("Língua ulcerada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox64.Checked = True Then
                            e.Graphics.DrawString("Úlceras abaixo do corpo da língua", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox63.Checked = True Then
                            e.Graphics.DrawString("Coberta por feridas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        ' Raises Cont past the tongue picture when the list is shorter than the
                        ' picture. Example: heading at slot 12 gives ICV 34, and 4 items leave
                        ' Cont at 18, which is raised to 34.
                        If Cont < ICV Then
                            Cont = ICV
                        End If

                    End If
                End If
            End If

            ' The eye list limit is 33 plus 1 for each of its 18 boxes left unticked, so from 33
            ' up to 51.
            paradiminuir = 33
            ' Example for this count: with two boxes ticked, 16 are unticked, so the limit is 49.
            If CheckBox1.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox2.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox6.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox5.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox10.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox9.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox8.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox7.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox14.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox13.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox12.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox11.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox18.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox17.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox16.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox15.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox19.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If
            If CheckBox252.Checked <> True Then
                paradiminuir = paradiminuir + 1
            End If

            ' With k ticked, the eye block starts only when Cont is 50 - k or less. Its items
            ' begin 15 slots below the heading, so the last one is never past slot 64.
            If Cont < paradiminuir Then

                ' The eye block never starts above slot 9.
                If Cont < 9 Then
                    Cont = 9
                End If

                ' The floor is applied before acabou(37) is set and before any box is read.
                acabou(37) = "sim"
                ' There is no pri term here. The inner test guards the eye block.
                If CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or _
                CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or _
                CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or _
                CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or _
                CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or _
                CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True Then
                    If pri(37) <> "foi" Then

                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        ' pri(37) is set before drawing. Nothing between reads it.
                        pri(37) = "foi"
                        IRVO = Cont + 11
                        ' The iris picture is drawn at leftMargin + 150, level with the heading.
                        Using imgIris As Image = My.Resources.iris_chinesa2
                            e.Graphics.DrawImage(imgIris, leftMargin + 150, pos)
                        End Using
                        ' The iris picture takes the 14 slots from the heading down. The heading
                        ' is drawn over its top row, and the list starts under the picture.
                        Cont = Cont + 14
                        e.Graphics.DrawString("Olho segundo a MTC:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        ' "Sinais dos olhos:" takes the first slot under the picture, and the
                        ' items follow it.
                        e.Graphics.DrawString("Sinais dos olhos:", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        Cont = Cont + 1
                        ' The items print in the same order as the condition above.
                        If CheckBox1.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox2.Checked = True Then
                            e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox6.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox5.Checked = True Then
                            e.Graphics.DrawString("Esclera esverdeada e fosca", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox10.Checked = True Then
                            e.Graphics.DrawString("Esclera escura", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox9.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox8.Checked = True Then
                            e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox7.Checked = True Then
                            e.Graphics.DrawString("Globo ocular protaído", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox14.Checked = True Then
                            e.Graphics.DrawString("Globo ocular afundado", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox13.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox12.Checked = True Then
                            e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox11.Checked = True Then
                            e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox18.Checked = True Then
                            e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox17.Checked = True Then
                            e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox16.Checked = True Then
                            e.Graphics.DrawString("Pálpebras escuras", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox15.Checked = True Then
                            e.Graphics.DrawString("Pálpebras esverdeadas", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox19.Checked = True Then
                            e.Graphics.DrawString("Secreção amarelo pegajosa", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                        If CheckBox252.Checked = True Then
                            e.Graphics.DrawString("Palpebra superior pálida e intumescida", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If

                    End If
                End If
            End If
        End If

        ' The Xi palpation limit is 56 plus 1 for each of its 12 point pairs with neither button
        ' set, so from 56 up to 68.
        paradiminuir = 56
        ' A pair counts as set when either of its buttons is checked. Two checked buttons in one
        ' pair still count only once.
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

        If Cont < paradiminuir Then

            ' With p pairs set, the Xi block starts only when Cont is 67 - p or less. Each set
            ' pair gives one row after the heading, so the last row is never past slot 67.
            acabou(38) = "sim"
            ' Any button in any pair prints the heading. The rows below depend on the pairs.
            If RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                If pri(38) <> "foi" Then
                    ' pri(38) is set before drawing. Nothing between reads it.
                    pri(38) = "foi"
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' The heading is followed directly by the points, with no blank row.
                    e.Graphics.DrawString("Palpação pontos Xi:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                    ' Example: 3 pairs set give a limit of 65. With Cont 60 the heading takes slot
                    ' 60, the points slots 61 to 63, and Cont ends at 65.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Each point pair gives at most one line. It reads superficial when the first
                    ' button is set and profundo otherwise. A pair with neither button set prints
                    ' nothing.
                    If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                        ' If both buttons of the pair were checked, this test chooses superficial,
                        ' because the first button is tested first.
                        If RadioButton86.Checked = True Then
                            e.Graphics.DrawString("P6 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("P6 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    ' The points print in the fixed order P6, PC4, C6, BP8, F6, R5, IG7, TA7, ID6,
                    ' E34, VB36, B63.
                    If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                        If RadioButton88.Checked = True Then
                            e.Graphics.DrawString("PC4 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("PC4 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                        If RadioButton90.Checked = True Then
                            e.Graphics.DrawString("C6 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("C6 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                        If RadioButton92.Checked = True Then
                            e.Graphics.DrawString("BP8 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("BP8 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                        If RadioButton94.Checked = True Then
                            e.Graphics.DrawString("F6 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("F6 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                        If RadioButton96.Checked = True Then
                            e.Graphics.DrawString("R5 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("R5 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                        If RadioButton98.Checked = True Then
                            e.Graphics.DrawString("IG7 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("IG7 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                        If RadioButton100.Checked = True Then
                            e.Graphics.DrawString("TA7 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("TA7 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                        If RadioButton102.Checked = True Then
                            e.Graphics.DrawString("ID6 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("ID6 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                        If RadioButton104.Checked = True Then
                            e.Graphics.DrawString("E34 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("E34 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                        If RadioButton106.Checked = True Then
                            e.Graphics.DrawString("VB36 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VB36 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                        If RadioButton108.Checked = True Then
                            e.Graphics.DrawString("B63 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B63 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If

                End If
            End If
        End If

        ' The Shu palpation limit is 56 plus 1 for each of its 12 pairs with neither button set,
        ' so from 56 up to 68.
        paradiminuir = 56
        ' The pairs here are not numbered in sequence: 61 goes with 63, and 62 with 64. The same
        ' pairs are used in the limit, in the condition and in the rows.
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

        If Cont < paradiminuir Then

            ' With p pairs set, the Shu block starts only when Cont is 67 - p or less, so its last
            ' row is never past slot 67.
            acabou(39) = "sim"
            If RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                If pri(39) <> "foi" Then
                    ' pri(39) is set before drawing. Nothing between reads it.
                    pri(39) = "foi"
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("Palpação pontos Shu:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' Same one line per pair rule as the Xi points.
                    If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                        If RadioButton61.Checked = True Then
                            e.Graphics.DrawString("B13 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B13 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    ' The rows follow the order B13, B14, B15, B20, B18, B23, B25, B22, B27, B21,
                    ' B19, B28, which is the order of the pairs in the limit above.
                    If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                        If RadioButton62.Checked = True Then
                            e.Graphics.DrawString("B14 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B14 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                        If RadioButton65.Checked = True Then
                            e.Graphics.DrawString("B15 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B15 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                        If RadioButton68.Checked = True Then
                            e.Graphics.DrawString("B20 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B20 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                        If RadioButton76.Checked = True Then
                            e.Graphics.DrawString("B18 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B18 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                        If RadioButton74.Checked = True Then
                            e.Graphics.DrawString("B23 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B23 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                        If RadioButton72.Checked = True Then
                            e.Graphics.DrawString("B25 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B25 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                        If RadioButton70.Checked = True Then
                            e.Graphics.DrawString("B22 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B22 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                        If RadioButton84.Checked = True Then
                            e.Graphics.DrawString("B27 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B27 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                        If RadioButton82.Checked = True Then
                            e.Graphics.DrawString("B21 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B21 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                        If RadioButton80.Checked = True Then
                            e.Graphics.DrawString("B19 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B19 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                        If RadioButton78.Checked = True Then
                            e.Graphics.DrawString("B28 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("B28 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                End If
            End If
        End If

        ' The Mo palpation limit is 56 plus 1 for each of its 12 pairs with neither button set, so
        ' from 56 up to 68.
        paradiminuir = 56
        ' Example for this count: with four pairs set, eight have neither button set, so the limit
        ' is 64.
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

        If Cont < paradiminuir Then

            ' acabou(40) is also set by the later Mo block under a limit of 55, so either block
            ' can mark the Mo section as reached.
            acabou(40) = "sim"
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                If pri(40) <> "foi" Then

                    ' pri(40) is set before drawing. The later Mo block tests the same entry.
                    pri(40) = "foi"
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                    ' The Mo rows follow the fixed order P1, VC17, VC14, F13, F14, VB25, E25, VC5,
                    ' VC4, VC12, VB24, VC3.
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                End If
            End If
        End If

        ' The left pulse limit counts only the six strength pairs, not the beat count buttons. It
        ' runs from 59 with all six set up to 65 with none.
        paradiminuir = 59
        ' The beat count buttons do not change this limit. Only a strength pair with neither
        ' button set adds 1.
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

        If Cont < paradiminuir Then

            ' With s strength pairs set, the block starts only when Cont is 64 - s or less. If
            ' each organ with a strength set also has exactly one count set, there are s rows, and
            ' the last is never past slot 65.
            acabou(41) = "sim"
            ' The heading prints if any strength or beat count button is set. When only count
            ' buttons are set, the heading prints with no organ rows under it.
            If RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True Then
                If pri(41) <> "foi" Then
                    ' pri(41) is set before drawing. Nothing between reads it.
                    pri(41) = "foi"
                    ' One blank slot comes before the pulse heading. The pulse rows compute pos
                    ' before moving Cont. That means the last pulse row is followed straight by
                    ' the next section, with no blank row as in the checkbox lists.
                    Cont = Cont + 1
                    ' Example: entering with Cont 50 puts the heading on slot 51 after a blank
                    ' slot, and the first organ row on slot 52.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)
                    linha = linha + 20
                    ' A row needs one strength button (pleno e forte or fino e fraco) and one beat
                    ' count button for the same organ. With only one of the two set, that organ
                    ' prints no row.
                    If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' Each strength button is tested against all three counts of its organ. If
                    ' more than one count button were set, each match would print a row of its
                    ' own.
                    If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The organs print in the fixed order small intestine, gallbladder, bladder,
                    ' heart, liver, kidney.
                    If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' Each organ has its own group of count buttons. The gallbladder rows pair the
                    ' strength pair 8/9 with counts 14, 15 and 13.
                    If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The bladder rows pair the strength buttons 10 and 11 with the counts 7, 12
                    ' and 3.
                    If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The heart rows pair the strength buttons 23 and 24 with the counts 29, 30
                    ' and 28.
                    If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The liver rows pair the strength buttons 21 and 22 with the counts 26, 27
                    ' and 25.
                    If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The kidney rows pair the strength buttons 19 and 20 with the counts 17, 18
                    ' and 16.
                    If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                End If
            End If
        End If

        ' The right pulse limit follows the left pulse rule: 59 plus 1 for each of its six
        ' strength pairs with neither button set.
        paradiminuir = 59
        ' As on the left, the beat count buttons of the right pulse do not change this limit.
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

        If Cont < paradiminuir Then

            ' As with the left pulse, if each organ with a strength set has exactly one count set,
            ' the last right pulse row is never past slot 65.
            acabou(42) = "sim"
            ' As with the left pulse, beat count buttons alone print the heading with no rows.
            If RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True Then
                If pri(42) <> "foi" Then
                    ' pri(42) is set before drawing. Nothing between reads it.
                    pri(42) = "foi"
                    ' Example: entering with Cont 55 puts the heading on slot 56 after a blank
                    ' slot, and the first organ row on slot 57.
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                    linha = linha + 20
                    ' Same pairing of strength with beat count as the left pulse, for the right
                    ' hand organs.
                    If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The stomach rows pair the strength buttons 36 and 37 with the counts 41, 42
                    ' and 40.
                    If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The triple burner rows pair the strength buttons 34 and 35 with the counts
                    ' 32, 33 and 31.
                    If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The lung rows pair the strength buttons 53 and 54 with the counts 59, 60 and
                    ' 58.
                    If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The spleen and pancreas rows pair the strength buttons 51 and 52 with the
                    ' counts 56, 57 and 55.
                    If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    ' The pericardium rows pair the strength buttons 49 and 50 with the counts 47,
                    ' 48 and 46.
                    If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If
                    If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                        Cont = Cont + 1
                    End If

                End If
            End If
        End If

        ' A second chance for the Mo palpation list under a fixed limit of 55.
        If Cont <= 55 Then

            acabou(40) = "sim"
            If RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                ' This uses the same pri(40) as the Mo block above, so the Mo list prints at most
                ' once in all.
                If pri(40) <> "foi" Then
                    ' pri(40) is set before drawing, as in the first Mo block.
                    pri(40) = "foi"
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("Palpação pontos Mo:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                        If RadioButton128.Checked = True Then
                            e.Graphics.DrawString("P1 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("P1 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                        If RadioButton130.Checked = True Then
                            e.Graphics.DrawString("VC17 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC17 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                        If RadioButton132.Checked = True Then
                            e.Graphics.DrawString("VC14 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC14 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                        If RadioButton152.Checked = True Then
                            e.Graphics.DrawString("F13 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("F13 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                        If RadioButton154.Checked = True Then
                            e.Graphics.DrawString("F14 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("F14 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                        If RadioButton156.Checked = True Then
                            e.Graphics.DrawString("VB25 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VB25 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                        If RadioButton158.Checked = True Then
                            e.Graphics.DrawString("E25 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("E25 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                        If RadioButton160.Checked = True Then
                            e.Graphics.DrawString("VC5 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC5 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                        If RadioButton162.Checked = True Then
                            e.Graphics.DrawString("VC4 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC4 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                        If RadioButton164.Checked = True Then
                            e.Graphics.DrawString("VC12 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC12 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                        If RadioButton166.Checked = True Then
                            e.Graphics.DrawString("VB24 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VB24 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                    If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                        If RadioButton168.Checked = True Then
                            e.Graphics.DrawString("VC3 superficial", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        Else
                            e.Graphics.DrawString("VC3 profundo", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                            Cont = Cont + 1
                        End If
                    End If
                End If
            End If
        End If
        'Agora o Diagnostico ou Conduta

        Dim tudominino As String
        ' tudominino starts as "sim" and becomes "nao" at the first section from 7 to 41 whose
        ' acabou entry is not "sim".
        tudominino = "sim"
        ' The diagnosis and treatment part waits until every section from 7 to 41 has set its
        ' acabou entry to "sim" on this or an earlier pass. A section counts as reached even when
        ' it had nothing to print.
        For i = 7 To 41
            ' The loop stops at the first unmarked entry, so a single section whose limit has
            ' failed on every pass so far holds back the whole closing part.
            If acabou(i) <> "sim" Then
                tudominino = "nao"
                Exit For
            End If
        Next

        ' The diagnosis block only starts if there is still a slot for each treatment point.
        ' Example: 5 points in pontostratado gives 44, so Cont must be below 44.
        paradiminuir = 49 - pontostratado.Items.Count

        ' acabou(44) is set only here. The ear point, chiropractic and consent parts all wait for
        ' it.
        If Cont < paradiminuir And tudominino = "sim" Then
            ' acabou(44) is set before the pri(44) test, on every pass that meets both the limit
            ' and tudominino.
            acabou(44) = "sim"
            If pri(44) <> "foi" Then

                ' pri(44) is set at the start of the block, so the ear point and chiropractic
                ' tests further down see it on the same pass. With every field filled and n
                ' points, the last point row is at most slot 69.
                pri(44) = "foi"
                ' One blank slot comes before the diagnosis.
                Cont = Cont + 1
                pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                ' The diagnosis heading needs at least one of the three fields. The objective and
                ' treatment parts below are checked either way.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    ' The heading takes the slot after the blank one, and the entries start in the
                    ' slot below it.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))

                    ' Example: with Cont 30 on entry, the heading takes slot 31, DIAG slot 32,
                    ' DIAG2 slot 35 and the yin-yang entry slot 38, and Cont ends at 40.
                    If DIAG.Text <> "" Then
                        ' Each entry wraps inside the margin width from its own row.
                        Dim rectDIAG As New RectangleF(e.MarginBounds.Left, pos, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " + DIAG.Text, fontArial, RECT, MyStringFormat, 50, 15)
                        e.Graphics.DrawString("- " + DIAG.Text, fontArial, Brushes.Black, rectDIAG, MyStringFormat)
                        linha = linha + 20
                        ' Each diagnosis entry reserves a fixed 3 slots whatever its length, and
                        ' the yin-yang entry reserves 2.
                        Cont = Cont + 3
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    End If
                    If DIAG2.Text <> "" Then
                        Dim rectDIAG2 As New RectangleF(e.MarginBounds.Left, pos, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " + DIAG2.Text, fontArial, RECT, MyStringFormat, 50, 15)
                        e.Graphics.DrawString("- " + DIAG2.Text, fontArial, Brushes.Black, rectDIAG2, MyStringFormat)
                        linha = linha + 20
                        Cont = Cont + 3
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim RECDIG As New RectangleF(e.MarginBounds.Left, pos, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " + DIAGYINYANG.Text, fontArial, RECT, MyStringFormat, 50, 15)
                        e.Graphics.DrawString("- " + DIAGYINYANG.Text, fontArial, Brushes.Black, RECDIG, MyStringFormat)
                        linha = linha + 20
                        Cont = Cont + 2
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    End If

                End If
                ' One blank slot comes before the objective heading.
                Cont = Cont + 1
                pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                ' tudominino is already "sim" inside this block, so the objective heading needs
                ' only one of its three fields.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And tudominino = "sim" Then
                    e.Graphics.DrawString("Objetivo:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    ' Example: with Cont 40 before the blank slot, the heading takes slot 41,
                    ' obje1 slot 42, obje2 slot 45 and the yin-yang entry slot 48, and Cont ends
                    ' at 50.
                    If obje1.Text <> "" Then
                        Dim rectobje1 As New RectangleF(e.MarginBounds.Left, pos, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " + obje1.Text, fontArial, RECT, MyStringFormat, 50, 15)
                        e.Graphics.DrawString("- " + obje1.Text, fontArial, Brushes.Black, rectobje1, MyStringFormat)
                        linha = linha + 20
                        ' Each objective entry reserves a fixed 3 slots whatever its length, and
                        ' the yin-yang one reserves 2.
                        Cont = Cont + 3
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then
                        Dim rectobje2 As New RectangleF(e.MarginBounds.Left, pos, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " + obje2.Text, fontArial, RECT, MyStringFormat, 50, 15)
                        e.Graphics.DrawString("- " + obje2.Text, fontArial, Brushes.Black, rectobje2, MyStringFormat)
                        linha = linha + 20
                        Cont = Cont + 3
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim rectobjeYINYANG As New RectangleF(e.MarginBounds.Left, pos, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " + objeyinyang.Text, fontArial, RECT, MyStringFormat, 50, 15)
                        e.Graphics.DrawString("- " + objeyinyang.Text, fontArial, Brushes.Black, rectobjeYINYANG, MyStringFormat)
                        linha = linha + 20
                        Cont = Cont + 2
                        pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    End If
                End If

                ' Count - 1 >= 0 means at least one treatment point is listed.
                If pontostratado.Items.Count - 1 >= 0 And tudominino = "sim" Then
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    ' The treatment heading follows one blank slot and takes its own row. The
                    ' points start in the slot below it.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", fontArial10, Brushes.Black, leftMargin, pos, New StringFormat)
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    ' One row per point, in list order.
                    For i = 0 To pontostratado.Items.Count - 1

                        ' Points with an empty first column are left out and take no slot.
                        If pontostratado.Items(i).SubItems(0).Text <> "" Then
                            ' Each point is printed as three columns joined with " - ". Every item
                            ' needs at least three subitems for this to succeed.
                            e.Graphics.DrawString(pontostratado.Items(i).SubItems(0).Text + " - " + pontostratado.Items(i).SubItems(1).Text + " - " + pontostratado.Items(i).SubItems(2).Text, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                            ' Example: 3 points with Cont 40 before the blank slot put the heading
                            ' on slot 41 and the points on slots 42 to 44, leaving Cont at 45.
                            Cont = Cont + 1
                            pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                        End If

                    Next
                End If

            End If
        End If

        ' Ear points come only after the diagnosis block has printed, on this pass or an earlier
        ' one.
        If Cont < 65 And (tudominino = "sim") And (pri(44) = "foi") Then
            ' acabou(43) is set before the pri(43) test, on any pass that meets these conditions,
            ' even after the ear points have printed.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then

                ' posy is 0, so this equals the usual row position.
                pos = Cont * fontArial.GetHeight(e.Graphics)
                pri(43) = "foi"
                Dim sql As String
                sql = ""
                ' The shared connection is closed and AbrirBanco is called before the query. The
                ' loop below then reads oDataTable after CarregarDataSet.
                oDB.Close()
                AbrirBanco()
                Dim ts As Integer

                sql = ""

                ' Single quotes in both values are doubled so they stay inside the SQL string
                ' literals. nome is matched as a prefix of TextBox1, so an empty TextBox1 matches
                ' every nome. busca must equal tud.Text exactly. Rows come back sorted by ponto.
                sql = " SELECT * FROM auricula " & _
                " WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%' " & _
                " AND busca = '" & Replace(tud.Text, "'", "''") & "'" & _
                " ORDER BY ponto "
                CarregarDataSet(sql)
                unun = ""
                ts = 1
                ' The ponto values are joined with ", ", with no comma before the first.
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then

                        If ts = 1 Then
                            ' The first row sets unun outright, replacing the empty starting
                            ' value.
                            unun = oDataRow("ponto")
                        End If
                        If ts <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If

                        ts = ts + 1

                    End If
                Next
                unir.Text = unun
                ' Nothing is drawn when no rows match, but acabou(43) is already set.
                If unun <> "" Then

                    ' Example: with Cont 50 the list starts 8 units below slot 51 and Cont is 52
                    ' before the length step. A 60-character list then adds 5, leaving Cont at 57.
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' Drawn 8 units below its slot and wrapped within the margin width.
                    Dim RECTDR As New RectangleF(e.MarginBounds.Left, pos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " + unir.Text, fontArial, RECT, MyStringFormat, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " + unir.Text, fontArial, Brushes.Black, RECTDR, MyStringFormat)
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    ' Same 90 characters per line estimate as the other lists, with 5 slots
                    ' reserved for a short list.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Example: 200 characters give Int(2.22) = 2 more slots. No extra slot is
                        ' added for the label.
                        Cont = Cont + Int(Len(unir.Text) / 90)
                    Else
                        Cont = Cont + 5
                    End If
                End If
                ' unir is cleared so the list does not carry into another section.
                unir.Text = ""
            End If
            ' Sessão inserida da Quiropraxia
        End If
        ' The chiropractic line needs Cont at most 66 and the diagnosis block already printed.
        If Cont <= 66 And (tudominino = "sim") And (pri(44) = "foi") Then
            ' unun is cleared before and after this block, so neither the ear point list nor the
            ' vertebra list carries into another part.
            unun = ""
            ' acabou(45) is set before the pri(45) test. The consent check below relies on it.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' Listquiro must have at least one item.
                If (Listquiro.Items.Count - 1) >= 0 Then
                    ' The first vertebra is taken as it is. Later empty entries are skipped, so
                    ' they add no stray commas.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For a = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(a).SubItems(0).Text <> "" Then
                            unun = unun + ", " + Listquiro.Items(a).SubItems(0).Text
                        End If
                    Next
                    ' Example: with Cont 57 the vertebra line takes slot 58 after a blank slot,
                    ' and Cont ends at 59.
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' One slot after a blank one. Drawn at a point, so the line does not wrap.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " + unun, fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                    linha = linha + 20
                End If
            End If
            unun = ""
        End If

        ' The consent block needs Cont at or below 55 and every section reached. Its own check
        ' below also covers entries 42 to 45, which hold the right pulse, the ear points, the
        ' diagnosis and the chiropractic parts.
        If Cont <= 55 And (tudominino = "sim") Then
            ' acabou(46) is set whenever this test holds, before the wider check below, even if
            ' the consent text then waits.
            acabou(46) = "sim"

            ' tudominino is recomputed over 7 to 45, so the consent block also waits for the
            ' pulse, ear point, diagnosis and chiropractic entries.
            tudominino = "sim"
            ' The loop stops at the first section from 7 to 45 that is not yet marked.
            For i = 7 To 45
                If acabou(i) <> "sim" Then
                    tudominino = "nao"
                    Exit For
                End If
            Next

            If tudominino = "sim" Then
                If pri(46) <> "foi" Then
                    pula = "nao"
                    pri(46) = "foi"
                    ' Two blank slots come before the consent text.
                    Cont = Cont + 2
                    ' Example: entering with Cont 55, the consent rows take slots 57, 58 and 59,
                    ' the place and date line slot 64, the signature line slot 70 and its caption
                    ' slot 71, and Cont ends at 72.
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    ' The consent text is split by hand into three rows, padded with spaces,
                    ' because point drawn text does not wrap.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)
                    ' Four slots are left before the place and date line.
                    Cont = Cont + 4

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    ' The place and date line takes no slot of its own. The step below leaves 6
                    ' slots before the signature line.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", fontArial, Brushes.Black, leftMargin, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 6

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))

                    ' The width is measured with the page width as the limit, so the x below
                    ' centres the text on the whole page, not between the margins. Example: a page
                    ' width of 850 and a text width of 150 give x = 350.
                    tamanhoString = e.Graphics.MeasureString("_______________________", fontArial, e.PageBounds.Width)
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    ' A centred blank line for the signature.
                    e.Graphics.DrawString("_______________________", fontArial, Brushes.Black, x, pos, New StringFormat)

                    ' The caption goes in the slot under the signature line, centred the same way.
                    Cont = Cont + 1
                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", fontArial, e.PageBounds.Width)
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", fontArial, Brushes.Black, x, pos, New StringFormat)

                    pos = posy + (Cont * fontArial.GetHeight(e.Graphics))
                    Cont = Cont + 1

                End If
            End If

        End If

        ' PaginaAtual is 2 while this page is drawn and 3 once the footer is done.
        PaginaAtual = 2

        ' A full width rule 10 units above the bottom margin edge.
        e.Graphics.DrawLine(blackPen, leftMargin, yBottom - 10, rightMargin, yBottom - 10)

        ' FormatDateTime returns text. Assigning it to this Date converts it back, and joining it
        ' with & below turns it into text again, so only the date is shown, with no time of day.
        Dim data As Date
        ' The footer shows the date of printing, not of the visit.
        data = FormatDateTime(Date.Now, DateFormat.ShortDate)

        ' The footer text starts at yBottom, inside the bottom margin and under the rule.
        e.Graphics.DrawString(rodinha + " -- Data da impressão " & data, fontArial8, Brushes.Black, leftMargin, yBottom, New StringFormat)
        ' The page label starts 50 units left of the right margin. Any part wider than 50 runs
        ' into the margin.
        e.Graphics.DrawString("Página : 2", fontArial8, Brushes.Black, rightMargin - 50, yBottom, New StringFormat)
        PaginaAtual = PaginaAtual + 1

        ' Releases the fonts, pen and string formats created at the top of the handler. The images
        ' were already released by their Using blocks.
        fontArial.Dispose()
        fontArial10.Dispose()
        fontArial15.Dispose()
        fontArial15Sub.Dispose()
        fontArial12.Dispose()
        fontArial8.Dispose()
        fontArialbold.Dispose()
        blackPen.Dispose()
        centerFormat.Dispose()
        MyStringFormat.Dispose()
        format.Dispose()

    End Sub
End Class
