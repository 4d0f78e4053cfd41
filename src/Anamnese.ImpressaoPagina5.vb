Imports System.Drawing.Printing
Imports FENLALOR.Module1
Imports System.Data.OleDb
Imports System.EventArgs
Imports System.Object
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography


Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints page 5 of the intake record. Content is placed on a row counter o, and each block is
    ''' gated by how far down the page o has reached and by form-level flags. acabou(n) = "sim"
    ''' marks that section n was reached. pri(n) = "foi" marks that it was already printed. parouno
    ''' holds the number of the last section started. None of these are local, so they keep their
    ''' values between calls of this handler.
    ''' </summary>
    Private Sub pdd5_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Word trimming is used for the long free-text blocks drawn into rectangles below. Text
        ' that overflows its rectangle is cut at a word boundary.
        Dim alinha As New StringFormat
        alinha.Trimming = StringTrimming.Word
        Dim textoRich As String = RichTextBox1.Text
        ' linespp and ok are Single because they hold positions measured from font heights, which
        ' are fractional, while o stays an Integer row count.
        Dim linespp, ok As Single
        ' o is local and starts at zero on every call. Everything that must survive to the next
        ' call of this handler lives in acabou, pri and parouno instead.
        Dim o As Integer
        linespp = 0
        ok = 0
        o = 0
        Dim descidaPaginaTexto As String
        Dim meiodapagina, esquerdoPagina, DireitoPagina, Ultimalinhadapagina, Larguradalinha As Single

        ' MarginBounds is the rectangle inside the page margins, in hundredths of an inch. Every x
        ' position on this page is taken from it or from fixed offsets added to it.
        With e.MarginBounds

            ' esquerdoPagina is the x of the left column. Nearly every DrawString below starts
            ' here. The exceptions are the second-column answers and the centred signature lines.
            esquerdoPagina = .Left
            ' With meiodapagina at 0, every row position below is o times the line height,
            ' measured from the top of the page rather than the top margin. For 9-point Arial that
            ' height is roughly 14 hundredths of an inch, so row 60 sits about 8.6 inches down.
            meiodapagina = 0
            DireitoPagina = .Right
            Ultimalinhadapagina = .Bottom
            descidaPaginaTexto = .Location.X.ToString
            ' DireitoPagina and Ultimalinhadapagina are used only for the footer rule and footer
            ' text at the end.
            Larguradalinha = .X

        End With

        '//Formato do parágrafo a ser impresso
        Dim formato As New StringFormat
        formato.Alignment = StringAlignment.Center
        '//Caneta usada para desenhar uma linha
        Dim darlinha As New Pen(Color.Black, 1)
        Dim espaco As Single
        espaco = 0

        '//Fontes a serem usadas
        Dim Arial9Bold As Font = New Font("Arial", 9, FontStyle.Bold)
        ' Bold and underlined. It is used for the picture, palpation, pulse and closing headings,
        ' while the plain section headings and every list line use Arial9Bold.
        Dim Arial10Bold2 As Font = New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim Arial15Bold As Font = New Font("Arial", 15, FontStyle.Bold)
        Dim Arial15Bold2 As Font = New Font("Arial", 15, FontStyle.Underline)
        Dim Arial12Bold As Font = New Font("Arial", 12, FontStyle.Bold)
        ' Used only for the footer text, so the footer is a point smaller than the body.
        Dim Arial8 As Font = New Font("Arial", 8)
        ' Used only to size linespp and the very first row position. Every later row comes from
        ' the bold 9-point height.
        Dim Arial9 As Font = New Font("Arial", 9)
        ' Área onde será impresso o texto.
        linha = 700
        Dim bodiginal As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        ' The same layout box is passed to every MeasureString call on this page. Its width
        ' matches the margin width, and its height is 500 units less than the margin height.
        Dim size As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim x, y, altura, Largura As Integer
        x = 0
        y = 0

        altura = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Largura = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right
        Dim area3 As New RectangleF(x, y, Largura, altura)

        ' Formato que controla o espaçamento das linhas.
        Dim format As New StringFormat(StringFormatFlags.LineLimit)
        '//Número de linhas que podem ser impressas na página
        linespp = e.MarginBounds.Height / Arial9.GetHeight(e.Graphics) - 9

        ' linha is kept outside this handler and is raised in steps of 1, 2 and 20 through the
        ' page. No y position on this page is computed from it, because every row comes from o.
        linha = linha + 2

        ' The complaint block is the first thing on this page and starts at row 1.
        o = 1
        ' This first position uses the regular 9-point height, but the complaint block recomputes
        ' ok from the bold height before drawing. Only o carries forward.
        ok = o * Arial9.GetHeight(e.Graphics)

        ' o was just set to 1, so this block always runs and acabou(7) is always marked.
        If o <= 60 Then
            acabou(7) = "sim"

            ' Or evaluates both sides. The block runs when there is at least one complaint or the
            ' where-pain text is filled.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                ' The complaint and where-pain texts print only on the first pass, since pri(7) is
                ' set before drawing.
                If pri(7) <> "foi" Then
                    ' parouno is stored as text ("7", "8" and so on). Each section overwrites it
                    ' when it starts printing, so after the handler it names the last section that
                    ' drew something.
                    parouno = "7"
                    pri(7) = "foi"

                    ' Cleared before the join so that no text left from an earlier section or an
                    ' earlier pass can leak into the complaint line.
                    unir.Text = ""

                    ' unun is a string kept outside this handler and reused by the complaint,
                    ' symptom, ear-point and spinal blocks. It is reset here so this join starts
                    ' from nothing.
                    unun = ""
                    ' AndAlso keeps Items(0) from being read when the list is empty. The outer Or
                    ' test lets an empty list through when only RichTextBox4 has text.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        ' The first complaint seeds the list with no leading separator. If that
                        ' first entry is empty, unun stays empty, and the loop below then makes
                        ' the result begin with ", ".
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If

                    ' Starts at 1 because the first entry seeds unun. With a single entry the loop
                    ' does not run.
                    For i As Integer = 1 To dorpaciente.Items.Count - 1
                        ' Every later entry is added after ", ". Entries a, b, c give "a, b, c",
                        ' and an empty middle entry still adds its separator, giving "a, , c".
                        unun = unun & ", " & dorpaciente.Items(i).SubItems(0).Text
                    Next
                    ' The joined list goes into the scratch control so that the drawing and the
                    ' row estimate below both read the same text.
                    unir.Text = unun

                    ' The label row is taken from the current o, which is 1 at this point. With
                    ' meiodapagina at 0, the row sits one bold line height below the page top.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' o moves past the label row before drawing. The wrapped text that starts
                    ' there is then covered by the row estimate below.
                    o = o + 1
                    ' The text is drawn 6 units below its row, into a rectangle as wide as the
                    ' margins, so long lists wrap instead of running off the right edge.
                    Dim area2 As New RectangleF(e.MarginBounds.Left, ok + 6, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, Arial9Bold, size, alinha, 50, 15)
                    ' A layout rectangle lets GDI+ wrap the text at word boundaries. The
                    ' rectangle's height reaches far below the rows that o reserves, so a long
                    ' list may wrap into space that later sections also use.
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, Arial9Bold, Brushes.Black, area2, alinha)
                    ' This ok is recomputed for the new o but is not used for drawing. The
                    ' where-pain block sets ok again before it draws.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' Rows for wrapped text are estimated at 90 characters per line from the
                    ' joined list, plus one row for the label and the 6-unit drop. A 250-character
                    ' list adds 3 rows, while anything under 90 characters adds a flat 6 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Exactly 90 characters gives Int(1) = 1, which adds 2 rows. 200
                        ' characters gives Int(2.22) = 2, which adds 3 rows.
                        o = o + Int(Len(unir.Text) / 90) + 1
                    Else
                        ' Int(Len / 90) is 0 for any length from 0 to 89. This includes an empty
                        ' join, which happens when the list is empty and only RichTextBox4 has
                        ' text, so that case also adds 6 rows.
                        o = o + 6
                    End If

                    ' The where-pain question is nested here, so it prints only in the same pass
                    ' as the complaint list.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"

                        ' The question's row is taken after the complaint estimate has already
                        ' advanced o. The two blocks therefore do not share a row.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                        ' Advanced once before drawing. The estimate below then adds rows for the
                        ' wrapped answer.
                        o = o + 1

                        ' Drawn 20 units below its row, a larger offset than the complaint list
                        ' above.
                        Dim archiveEx As New RectangleF(e.MarginBounds.Left, ok + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, Arial9Bold, size, alinha, 50, 15)
                        ' The long fixed question and the typed answer are drawn as one string, so
                        ' the answer wraps together with the question.
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, Arial9Bold, Brushes.Black, archiveEx, alinha)
                        ' Same 90-characters-per-row estimate; text under 90 characters adds a
                        ' flat 4 rows.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Unlike the complaint list, no extra row is added here. 180
                            ' characters gives Int(2) = 2 rows, and 90 to 179 characters gives
                            ' only 1.
                            o = o + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            ' Any answer under 90 characters gets a flat 4 rows, even though the
                            ' fixed question already fills much of a line.
                            o = o + 4
                        End If
                    End If
                End If
            End If
            ' unir is a form control used only as a scratch buffer for joined text. It is emptied
            ' after each use.
            unir.Text = ""
        End If
        ' Section 8 starts only while o is below 68. Like the sections after it, the check looks
        ' only at where o is now, so a heading that passes may still run past that row once its
        ' items are added.
        If o < 68 Then
            ' Marked whenever o is still under 68 at this point, whether or not any head box is
            ' checked. An empty section still counts as reached for the final acabou checks.
            acabou(8) = "sim"

            ' In VB, And binds tighter than Or, so the pri(8) term here applies only to
            ' CheckBox114. The inner check on pri(8) is what stops the section from printing
            ' twice.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then
                ' This is the test that actually keeps the head list from printing twice across
                ' calls, because the pri(8) term in the condition above binds only to CheckBox114.
                If pri(8) <> "foi" Then

                    ' Every printed line follows the same pattern: take the row for the current o,
                    ' then advance o by one, so the next line lands one row lower.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' This is the heading's row. After the increment, the next ok computed lands
                    ' on the line directly under the heading.
                    o = o + 1

                    ' A new default StringFormat is passed on every line, which gives
                    ' left-aligned, unwrapped text at the given point.
                    e.Graphics.DrawString("Cabeça:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)

                    ' This is the row for the first item. o now points one row further down, so
                    ' after the last item o still sits one row below the last ok.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                    ' A checked box draws at the current ok and then advances. An unchecked box
                    ' leaves both values unchanged, so checked items stack with no gaps between
                    ' them.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        ' After the last item, ok names a free row and o is one beyond it. The
                        ' next section takes its heading from o, so one empty row separates the
                        ' sections.
                        o = o + 1
                    End If

                    ' parouno and pri(8) are set only after the items are drawn.
                    parouno = "8"

                    ' Set after drawing. A later pass that reaches this section again with the
                    ' same boxes checked skips it entirely.
                    pri(8) = "foi"
                End If
            End If
        End If

        ' The limit is lower than the head list's limit because the hair list is longer. Starting
        ' at o = 65, the heading's two rows and all seven items carry o to 74.
        If o <= 65 Then
            ' Reached is recorded before the box tests, so this section counts as done for the
            ' final checks even when no hair box is checked.
            acabou(9) = "sim"

            ' Unlike the head and eye lists, this test has no pri term at all. The inner check
            ' alone keeps the hair list from printing twice.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                ' Once pri(9) is "foi", later passes skip the whole list, even if more boxes have
                ' been checked since.
                If pri(9) <> "foi" Then

                    ' This is the heading row. It is one row below the last ok of the previous
                    ' section, because o was left one row ahead.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The section headings use the same bold 9-point font as their items. Only the
                    ' spacing and the colon set them apart.
                    e.Graphics.DrawString("Cabelos:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' The first item's row is taken here, and o moves one past it.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The items print in the order of the tests below, not in the order of the
                    ' boxes on the form.
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If

                    ' Set only after every checked item is drawn. A failure partway through the
                    ' list would leave the previous section's number in parouno.
                    parouno = "9"

                    ' Marks the hair list as printed. Because this is also tested in the outer
                    ' condition of no other section, it affects only this block.
                    pri(9) = "foi"
                End If
            End If
        End If


        ' Eye signs allow up to nine items, so this section starts only while o is at most 63. At
        ' o = 63 the heading and all items carry o to 74.
        If o <= 63 Then
            ' Recorded before the box test, like the other sections.
            acabou(10) = "sim"
            ' As in section 8, And binds tighter than Or, so only CheckBox155 is tested together
            ' with pri(10). The inner check guards the rest.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then
                ' parouno is set before the duplicate check, so it becomes 10 even on a pass that
                ' prints nothing.
                parouno = "10"

                ' This is the real guard against a second print of the eye list. The pri term in
                ' the condition above only joins CheckBox155.
                If pri(10) <> "foi" Then
                    ' Unlike sections 8 and 9, the printed flag is set before anything is drawn.
                    pri(10) = "foi"
                    ' linha moves by one here. It does not affect any position on this page.
                    linha = linha + 1

                    ' This is the heading row for the eye list, taken from the o that the previous
                    ' section left one row ahead.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The eye heading shares the bold 9-point font with its items.
                    e.Graphics.DrawString("Olhos:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)

                    ' This is the first item's row. o is now one past it.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' Each item line keeps the trailing space from its source text. This has no
                    ' visible effect when drawn from a point.
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox155.Checked = True Then
                        ' This is the longest eye item. Drawn from a point, it stays on one line
                        ' whatever the margin width.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If

        End If

        ' The ear block has at most three items, so it starts while o is at most 66, and its
        ' heading and items can carry o to 71.
        If o <= 66 Then
            ' Unlike the other sections, acabou(11) is set only while pri(11) is still unset.
            If pri(11) <> "foi" Then
                ' Unlike the other sections, reached is recorded only on the pass that has not yet
                ' printed ears. The box test still decides whether anything is drawn.
                acabou(11) = "sim"
                ' The pri(11) term binds to CheckBox174 alone. The enclosing check has already
                ' ruled out a second print.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then

                    ' Set before drawing, like pri(11) on the next line.
                    parouno = "11"

                    ' Setting this flag as soon as the box test passes means a second pass skips
                    ' even the reached marker above.
                    pri(11) = "foi"

                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The ear heading is drawn on the row taken just before, and its first item
                    ' goes on the next row.
                    e.Graphics.DrawString("Orelhas:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' This is the row of the first ear item. o is now one past it.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The three ear items are tested one by one, so any mix of the three prints in
                    ' this fixed order.
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If

                End If

            End If
        End If

        ' The nose block has up to five items. At o = 66 its heading and all items carry o to 73.
        If o <= 66 Then
            ' Recorded before the box test, so an empty nose section still counts as reached.
            acabou(12) = "sim"
            ' The pri(12) term binds to CheckBox176 alone. The inner check stops a second print.
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then
                ' This is the real guard against a second print of the nose list.
                If pri(12) <> "foi" Then

                    ' parouno and pri are set before drawing here, unlike the head and hair lists,
                    ' which set them afterwards.
                    parouno = "12"

                    pri(12) = "foi"

                    ' This is the heading row for the nose list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn at the row just taken, and the items follow one row at
                    ' a time.
                    e.Graphics.DrawString("Nariz:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The items print in the order 177, 248, 176, 250, 175, which differs from the
                    ' order of the boxes in the test above.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If

        ' The trismus question takes two rows, so it is allowed while o is at most 66.
        If o <= 66 Then
            ' Recorded whether or not trism has text, so a blank answer still lets the final
            ' checks pass.
            acabou(13) = "sim"
            ' And evaluates both sides. The inner test on pri(13) repeats the second half, so it
            ' is always true when reached.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) <> "foi" Then

                    ' This section number is set only when the question is actually printed.
                    parouno = "13"

                    pri(13) = "foi"

                    ' The question's row is taken from the current o.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The answer follows its fixed question on the same line. Drawn from a point,
                    ' it stays on one line however long it is.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' linha is raised by 20 here, but no position on this page depends on it.
                    linha = linha + 20
                    ' The answer takes two rows: one advanced before drawing and one after.
                    o = o + 1
                End If
            End If
        End If

        ' The lips list has up to seven items. At o = 65 its heading and all items carry o to 74.
        If o <= 65 Then
            ' Recorded before the box test, like the other sections.
            acabou(14) = "sim"
            ' The pri(14) term binds to CheckBox178 alone. The inner check stops a second print.
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then
                ' This is the real guard against a second print of the lips list, because the pri
                ' term above only joins CheckBox178.
                If pri(14) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "14"

                    pri(14) = "foi"

                    ' This is the heading row for the lips list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and the items start on the next row.
                    e.Graphics.DrawString("Lábios:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox182.Checked = True Then
                        ' This item's text carries no noun of its own. It prints under the
                        ' "Lábios:" heading like the others.
                        e.Graphics.DrawString("vermelho escuros ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If

        ' This list has up to ten entries plus its heading, so it starts only while o <= 62.
        If o <= 62 Then
            ' Recorded before the box test, so an empty teeth section still counts as reached.
            acabou(15) = "sim"
            ' Or tests all ten boxes. There is no pri term here, so the inner check is the only
            ' guard against a second print.
            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True Then
                ' Once set, this flag skips the teeth list on every later pass.
                If pri(15) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "15"

                    pri(15) = "foi"

                    ' This is the heading row for teeth and gums.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and up to ten item rows follow.
                    e.Graphics.DrawString("Dentes e gengivas:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If

        ' The throat answer takes two rows, so it is allowed while o is at most 66.
        If o <= 66 Then
            ' Recorded even when ComboBox7 is empty, so a blank throat answer still lets the final
            ' checks pass.
            acabou(16) = "sim"
            ' And evaluates both sides, and the inner test on pri(16) repeats the second half.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then
                If pri(16) <> "foi" Then

                    parouno = "16"

                    pri(16) = "foi"

                    ' The throat line's row is taken from the current o.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The answer is joined straight after "Garganta " with no colon or question
                    ' mark.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    linha = linha + 20
                    ' The second increment leaves one empty row below the throat line.
                    o = o + 1

                End If
            End If
        End If
        ' Space check for the sweat list: start at 56 and add one for each unchecked box. The
        ' section then starts only while o < 56 + unchecked, so the more boxes are checked, the
        ' earlier on the page it must begin. With 3 of the 14 boxes checked the limit is 67; with
        ' all 14 checked it is 56.
        paradiminuir = 56
        ' This is the first of 14 tests. Each box that is clear adds one row of allowance, because
        ' an unchecked item takes no row when the list prints.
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
        ' The limit is at most 70, reached when no box is checked. With all 14 checked the section
        ' must start while o is at most 55, and its heading and items carry o to 71.
        If o < paradiminuir Then
            ' Recorded only when the limit passes, so with many boxes checked and o already low on
            ' the page, section 17 may stay unreached on this pass.
            acabou(17) = "sim"
            ' The pri(17) term binds to CheckBox103 alone. The inner check stops a second print.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then
                ' This is the guard that stops a second print, because the pri term above binds
                ' only to CheckBox103.
                If pri(17) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "17"

                    pri(17) = "foi"

                    ' This is the heading row for the sweat list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and the first item goes on the next row.
                    e.Graphics.DrawString("Transpiração:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox201.Checked = True Then
                        ' This long item is drawn from a point and is not wrapped.
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If

        ' Allowed while o is at most 68, the highest start limit on this page. The three sleep
        ' answers together can add up to six rows.
        If o <= 68 Then
            ' Recorded whether or not any sleep answer is filled, so this section always counts
            ' once the limit passes.
            acabou(18) = "sim"
            ' Or tests all three fields. If any one is filled, the block runs and prints only the
            ' fields that have text.
            If TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "" Then
                ' Once any sleep answer prints, pri(18) is set, and a later pass skips all three
                ' answers.
                If pri(18) <> "foi" Then
                    ' Each sleep answer is checked on its own. pri(18) is set by whichever one
                    ' prints first.
                    If TextBox6.Text <> "" Then
                        ' Every filled sleep answer sets parouno to the same value, so the order
                        ' of the answers does not matter to it.
                        parouno = "18"

                        ' The bedtime row is taken before the increment, so the line lands on the
                        ' current o.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1

                        pri(18) = "foi"

                        ' The answer is appended to its fixed question on one unwrapped line.
                        e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        ' The second increment leaves an empty row below the bedtime answer.
                        o = o + 1

                    End If
                    ' The falling-asleep answer takes only one row, with no empty row after it.
                    If dormerapid.Text <> "" Then
                        parouno = "18"

                        ' This is the row for the falling-asleep answer.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1

                        pri(18) = "foi"

                        ' Drawn on the row taken just before. o already points past it, so the
                        ' next answer follows directly.
                        e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20

                    End If
                    If comodorm.Text <> "" Then
                        parouno = "18"
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1

                        pri(18) = "foi"
                        ' ok is recomputed after the increment, so this line lands one row below
                        ' the slot taken at the start of the block, and that row stays empty.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                        e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        o = o + 1
                    End If
                End If
            End If
        End If

        ' Allowed while o is at most 65. The dream answers can add up to three rows, including the
        ' empty row above the first one.
        If o <= 65 Then
            ' Recorded whether or not the dream fields are filled.
            acabou(19) = "sim"
            ' Either dream field is enough to enter the block. Each field then prints only if it
            ' has text.
            If sonh.Text <> "" Or comosaosonhos.Text <> "" Then
                ' This is the single guard for both dream lines. Once either prints, neither
                ' prints again.
                If pri(19) <> "foi" Then
                    If sonh.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' o is advanced before the row is taken, leaving one empty row above this
                        ' question.
                        o = o + 1
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        ' The row was taken after the extra increment, so the dream question sits
                        ' one row lower than o was on entry.
                        e.Graphics.DrawString("Sonha? " & sonh.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        ' o moves past the dream row, so the next line needs no further step.
                        o = o + 1

                    End If
                    ' Unlike the first dream question, this one takes its row directly, with no
                    ' empty row above it.
                    If comosaosonhos.Text <> "" Then
                        parouno = "19"
                        pri(19) = "foi"
                        ' The row for how dreams are. With no first answer printed, this is the
                        ' row o held on entry.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        o = o + 1
                    End If
                End If
            End If
        End If
        ' Allowed while o is at most 67. The appetite block can add up to four rows.
        If o <= 67 Then
            ' Recorded whether or not any appetite answer is filled.
            acabou(20) = "sim"
            ' Any of the three appetite fields opens the block. Each field prints only if it has
            ' text.
            If ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "" Then
                ' This is the single guard for the three appetite answers.
                If pri(20) <> "foi" Then
                    If ComboBox14.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The increments around this line leave an empty row above and below the
                        ' appetite question.
                        o = o + 1
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                        e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        o = o + 1

                    End If
                    If ComboBox15.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"

                        ' Printed on the same row as the appetite answer, in a second column at x
                        ' = 360 page units from the page edge rather than from the margin. With no
                        ' appetite answer it takes a row of its own.
                        If ComboBox14.Text = "" Then
                            ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                            o = o + 1
                        End If
                        ' When the appetite answer printed, ok still holds that answer's row,
                        ' because ok was not recomputed after it. That puts this answer beside it.
                        e.Graphics.DrawString("Come muito? " & ComboBox15.Text, Arial9Bold, Brushes.Black, 360, ok, New StringFormat)
                        linha = linha + 20

                    End If
                    ' The digestion remark always starts in the left column, on a row of its own.
                    If ComboBox16.Text <> "" Then
                        parouno = "20"
                        pri(20) = "foi"
                        ' The row is taken from the current o, which is already past any appetite
                        ' rows.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        ' Advanced after drawing, so the next section starts directly below.
                        o = o + 1
                    End If
                End If
            End If
        End If
        ' Allowed while o is at most 66. The thirst block can add up to four rows.
        If o <= 66 Then
            ' Recorded whether or not any thirst answer is filled.
            acabou(21) = "sim"
            ' Any of the three thirst fields opens the block. ComboBox19 is not among them.
            If ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "" Then
                ' This is the single guard for the thirst answers.
                If pri(21) <> "foi" Then
                    ' The first thirst answer leaves an empty row above and below itself, like the
                    ' appetite answer.
                    If ComboBox17.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' This is the empty row above the thirst question.
                        o = o + 1
                        ' This is the row for the thirst question.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                        e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        ' This is the empty row below the thirst question.
                        o = o + 1

                    End If
                    If ComboBox18.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"

                        ' Second column on the row of the thirst answer, at x = 360 from the page
                        ' edge, or on a row of its own when that answer is empty.
                        If ComboBox17.Text = "" Then
                            ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                            o = o + 1
                        End If
                        ' Drawn at x = 360 from the page edge on the row ok still holds, which is
                        ' the thirst answer's row when that answer printed.
                        e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, Arial9Bold, Brushes.Black, 360, ok, New StringFormat)
                        linha = linha + 20

                    End If
                    ' The remark about thirst takes its own left-column row.
                    If ComboBox20.Text <> "" Then
                        parouno = "21"
                        pri(21) = "foi"
                        ' The row is taken from the current o.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        o = o + 1
                    End If
                End If
            End If
        End If

        ' Allowed while o is at most 66. The hearing block can add up to four rows.
        If o <= 66 Then
            ' Recorded whether or not any hearing answer is filled.
            acabou(22) = "sim"
            ' Any of the three hearing fields opens the block.
            If ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "" Then
                ' This is the single guard for the hearing answers.
                If pri(22) <> "foi" Then
                    ' The first hearing answer leaves an empty row above and below itself.
                    If ComboBox22.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"
                        ' This is the empty row above the hearing question.
                        o = o + 1
                        ' This is the hearing question's row.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                        e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        ' This is the empty row below the hearing question.
                        o = o + 1

                    End If
                    If senteouvidu.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"

                        ' This answer is offset 360 from the left margin, not from the page edge
                        ' like the other second-column answers.
                        If ComboBox22.Text = "" Then
                            ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                            o = o + 1
                        End If
                        e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, Arial9Bold, Brushes.Black, esquerdoPagina + 360, ok, New StringFormat)
                        linha = linha + 20

                    End If
                    ' What is felt in the ears always takes its own left-column row.
                    If quesenteouvidos.Text <> "" Then
                        parouno = "22"
                        pri(22) = "foi"

                        ' The row is taken from the current o.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        o = o + 1
                    End If
                End If
            End If
        End If
        ' Allowed while o is at most 66. The vision block can add up to four rows.
        If o <= 66 Then
            ' Recorded whether or not any vision answer is filled.
            acabou(23) = "sim"
            ' Any of the three vision fields opens the block.
            If ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "" Then
                ' This is the single guard for the vision answers.
                If pri(23) <> "foi" Then
                    ' The first vision answer leaves an empty row above and below itself.
                    If ComboBox25.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' This is the empty row above the vision question.
                        o = o + 1
                        ' This is the vision question's row.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                        e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        ' This is the empty row below the vision question.
                        o = o + 1

                    End If
                    If algoolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"

                        ' Second column at x = 360 on the row of the vision answer.
                        If ComboBox25.Text = "" Then
                            ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                            o = o + 1
                        End If
                        ' Drawn at x = 360 from the page edge, not from the margin, on the row ok
                        ' still holds.
                        e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, Arial9Bold, Brushes.Black, 360, ok, New StringFormat)
                        linha = linha + 20

                    End If
                    ' What is felt in the eyes always takes its own left-column row.
                    If sentenosolhos.Text <> "" Then
                        parouno = "23"
                        pri(23) = "foi"
                        ' The row is taken from the current o.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        linha = linha + 20
                        o = o + 1
                    End If

                End If
            End If
        End If
        ' Base 42 plus one per unchecked speech box. With 2 of the 10 checked, the section starts
        ' only while o < 50.
        paradiminuir = 42
        ' This is the first of ten tests. Each clear speech box adds one row of allowance.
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
        ' With no box checked the limit is 52. With all ten checked the section must start while o
        ' is at most 41, and its heading and items carry o to 53.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(24) = "sim"
            ' Or over all ten speech boxes. There is no pri term, so the inner check alone guards
            ' against a second print.
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True Then
                ' Once set, later passes skip the speech list.
                If pri(24) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "24"

                    pri(24) = "foi"

                    ' This is the heading row for the speech list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Fala:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox88.Checked = True Then
                        ' This long item stays on one line because it is drawn from a point.
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If
        ' Base 55 plus one per unchecked breathing box. With 4 of the 17 checked, the section
        ' starts only while o < 68.
        paradiminuir = 55
        ' This is the first of 17 tests. Each clear breathing box adds one row of allowance.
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

        ' With no box checked the limit is 72. The two-line asthma item (CheckBox206) takes two
        ' rows but is counted as one here.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(25) = "sim"
            ' Or over all 17 boxes, with no pri term. The inner check alone prevents a second
            ' print.
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then
                ' Once set, later passes skip the breathing list.
                If pri(25) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "25"

                    pri(25) = "foi"

                    ' This is the heading row for the breathing list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Respiração:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox206.Checked = True Then
                        ' This is the first half of the split asthma entry. The second half goes
                        ' on the row taken just after.
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1

                        ' DrawString from a point does not wrap, so this long entry is split by
                        ' hand over two rows.
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If
        ' Base 42 plus one per unchecked stool box. With 3 of the 11 checked, the section starts
        ' only while o < 50.
        paradiminuir = 42
        ' This is the first of eleven tests. Each clear stool box adds one row of allowance.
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
        ' With no box checked the limit is 53. With all eleven checked the section must start
        ' while o is at most 41, and its heading and items carry o to 54.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(26) = "sim"
            ' Or over all eleven stool boxes. The inner check alone guards against a second print.
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True Then
                ' Once set, later passes skip the stool list.
                If pri(26) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "26"

                    pri(26) = "foi"

                    ' This is the heading row for the stool list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Fezes:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If
        ' Base 42 plus one per unchecked urine box. With 2 of the 10 checked, the section starts
        ' only while o < 50.
        paradiminuir = 42
        ' This is the first of ten tests. Each clear urine box adds one row of allowance.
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
        ' With no box checked the limit is 52. With all ten checked the section must start while o
        ' is at most 41.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(27) = "sim"
            ' Or over all ten urine boxes. The inner check alone guards against a second print.
            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True Then
                ' Once set, later passes skip the urine list.
                If pri(27) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "27"

                    pri(27) = "foi"

                    ' This is the heading row for the urine list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Urina:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If

                End If
            End If
        End If
        ' Base 56 plus one per unchecked menstruation box. With 5 of the 15 checked, the section
        ' starts only while o < 66.
        paradiminuir = 56
        ' This is the first of 15 tests. Each clear menstruation box adds one row of allowance.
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
        ' With no box checked the limit is 71. With all 15 checked the section must start while o
        ' is at most 55, and its heading and items carry o to 72.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(28) = "sim"
            ' Or over all 15 boxes. The inner check alone guards against a second print.
            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then
                ' Once set, later passes skip the menstruation list.
                If pri(28) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "28"

                    pri(28) = "foi"

                    ' This is the heading row for the menstruation list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Menstruação:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If
        ' Base 67 plus one per unchecked discharge box. With all 5 checked, the section starts
        ' only while o < 67.
        paradiminuir = 67
        ' This is the first of five tests. Each clear discharge box adds one row of allowance.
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
        ' With no box checked the limit is 72. With one box checked it is 71, so the section
        ' starts while o is at most 70.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(29) = "sim"
            ' Or over all five discharge boxes. The inner check alone guards against a second
            ' print.
            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True Then
                ' Once set, later passes skip the discharge list.
                If pri(29) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "29"

                    pri(29) = "foi"

                    ' This is the heading row for the discharge list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Leucorréia:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If
        ' Base 63 plus one per unchecked box among the 9 hiccup, belching and vomiting signs.
        paradiminuir = 63
        ' This is the first of nine tests. Each clear box adds one row of allowance.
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
        ' With no box checked the limit is 72. With all nine checked it is 63, so the section
        ' starts while o is at most 62.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(30) = "sim"
            ' Or over all nine boxes. The inner check alone guards against a second print.
            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True Then
                ' Once set, later passes skip this list.
                If pri(30) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "30"

                    pri(30) = "foi"

                    ' This is the heading row for hiccups, belching and vomiting.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Soluço, arroto e vômito:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If

        ' Base 66 plus one per unchecked box among the 6 smell signs.
        paradiminuir = 66
        ' This is the first of six tests. Each clear smell box adds one row of allowance.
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
        ' With no box checked the limit is 72. With two checked it is 70, so the section starts
        ' while o is at most 69.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(31) = "sim"
            ' Or over all six smell boxes. The inner check alone guards against a second print.
            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True Then
                ' Once set, later passes skip the smell list.
                If pri(31) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "31"

                    pri(31) = "foi"

                    ' This is the heading row for the smell list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Olfação:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If
        ' Base 42 plus one per unchecked box among the 6 dizziness signs.
        paradiminuir = 42
        ' This is the first of six tests. Each clear dizziness box adds one row of allowance.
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
        ' With no box checked the limit is 48, which is low because one dizziness entry takes two
        ' rows and others are long. With all six checked the section must start while o is at most
        ' 41.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(32) = "sim"
            ' Or over all six dizziness boxes. The inner check alone guards against a second
            ' print.
            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True Then
                ' Once set, later passes skip the dizziness list.
                If pri(32) <> "foi" Then

                    ' Set before drawing, like the flag on the next line.
                    parouno = "32"

                    pri(32) = "foi"

                    ' This is the heading row for the dizziness list.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The heading is drawn here, and items start on the next row.
                    e.Graphics.DrawString("Vertigens:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    If CheckBox245.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1

                        ' Split by hand because a line drawn from a point does not wrap.
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If

            End If
        End If
        ' The pregnancy answer and its duration take up to four rows, so the block is allowed
        ' while o is at most 66.
        If o <= 66 Then
            ' Recorded whether or not ComboBox31 has a value.
            acabou(33) = "sim"
            ' And evaluates both sides. The inner pri(33) test repeats the second half.
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then
                If pri(33) <> "foi" Then

                    ' Set only when the pregnancy line is drawn.
                    parouno = "33"

                    pri(33) = "foi"

                    ' This is the row for the pregnancy question.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    linha = linha + 20
                    ' The pregnancy answer takes two rows: one before drawing and one after.
                    o = o + 1
                    ' The duration is nested, so it prints only when the pregnancy answer is
                    ' filled. An empty ComboBox31 hides it even if TextBox20 has text.
                    If TextBox20.Text <> "" Then
                        parouno = "33"

                        pri(33) = "foi"

                        ' ok is recomputed after o moved, so the duration takes its own row rather
                        ' than sharing the pregnancy row.
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1

                        ' Drawn at x = 300 from the page edge on its own row, not beside the
                        ' pregnancy answer.
                        e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, Arial9Bold, Brushes.Black, 300, ok, New StringFormat)
                        linha = linha + 20
                        ' This leaves one empty row below the duration.
                        o = o + 1
                    End If
                End If
            End If
        End If
        ' Other symptoms start only while o <= 64. The lines below add two rows before checking
        ' whether there is anything to print.
        If o <= 64 Then
            ' The printed flag is tested before o moves, so once the symptom list has printed,
            ' later passes also skip the two-row step below.
            If pri(34) <> "foi" Then
                Dim sintoma3 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                ' This is an empty row before the symptom block.
                o = o + 1
                ' This ok is overwritten before any drawing in this block.
                ok = o * Arial9Bold.GetHeight(e.Graphics)
                ' o now sits two rows below where it entered.
                o = o + 1
                ' Nothing in this part of the page starts above row 9. The face and eye sections
                ' apply the same floor.
                If o < 9 Then
                    o = 9
                End If
                ' acabou(34) is set after the row-9 floor, whether or not the list has entries.
                acabou(34) = "sim"
                ' An empty symptom list draws nothing, but the two rows above stay added and
                ' pri(34) stays unset, so the next pass tries again.
                If sintomaspaciente.Items.Count <> 0 Then

                    ' Set only when there are symptoms to print.
                    parouno = "34"

                    ' Marked before drawing, so the symptom line prints at most once.
                    pri(34) = "foi"

                    ' Cleared so the join cannot include text left from the complaint block.
                    unir.Text = ""

                    ' unun is reset for this join, separately from the complaint join above.
                    unun = ""
                    ' Items(0) is read only after the count check above, so an empty list never
                    ' reaches it. An empty first entry leaves unun empty, and the result then
                    ' begins with ", ".
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If

                    For i As Integer = 1 To sintomaspaciente.Items.Count - 1
                        ' Each later symptom is added after ", " with no check for empty entries.
                        unun = unun & ", " & sintomaspaciente.Items(i).SubItems(0).Text
                    Next
                    ' The joined text goes into the scratch control that the draw and the row
                    ' estimate both read.
                    unir.Text = unun
                    ' One more row is stepped over before the symptom line, so it starts three
                    ' rows below where this block entered.
                    o = o + 1
                    ' This is the row of the symptom line. The reserve below is counted from here.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' Ten rows are reserved for the wrapped text after its row is taken. The
                    ' adjustment below adds Int(length / 90) - 1 more, or 2 for text under 90
                    ' characters, so a 450-character list adds 10 + 4 rows.
                    o = o + 10

                    Dim archiveEx3 As New RectangleF(e.MarginBounds.Left, ok + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' The symptom text is drawn on its row with no extra offset.
                    Dim archiveEx2 As New RectangleF(e.MarginBounds.Left, ok, e.MarginBounds.Width, e.MarginBounds.Height)

                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, Arial9Bold, size, alinha, 50, 15)
                    ' Drawn into a rectangle as wide as the margins, so long lists wrap at word
                    ' boundaries and take the rows reserved around this call.
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, Arial9Bold, Brushes.Black, archiveEx2, alinha)
                    ' This ok is not used for drawing. The next section takes its row from o.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' 100 characters gives Int(1.11) = 1, which adds nothing beyond the ten
                        ' reserved rows. 200 characters adds 1 more.
                        o = o + (Int(Len(unir.Text) / 90) - 1)
                    Else
                        ' Text under 90 characters adds 2 rows after the ten, the same total as a
                        ' 270-character list.
                        o = o + 2
                    End If

                End If
                ' The scratch control is emptied whether or not there were symptoms.
                unir.Text = ""
            End If
        End If
        ' Base 25 plus one per unchecked face box among the 26 counted. With 10 checked, the
        ' section starts only while o < 41.
        paradiminuir = 25
        ' This is the first of 26 tests. Each clear face box adds one row of allowance, giving a
        ' limit between 25 and 51.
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
        ' The tongue and eye sections are nested inside this check, so they are considered only
        ' when the face limit passes.
        If o < paradiminuir Then
            If o < 9 Then
                o = 9
            End If
            ' Recorded once the limit passes, whether or not any face box is checked.
            acabou(35) = "sim"
            ' AndAlso skips the pri check when no box is checked. The pri(35) term is inside this
            ' single test, so there is no separate inner guard.
            If (CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True) AndAlso pri(35) <> "foi" Then
                ' ficar is local to this block and holds the row the face section must reach
                ' before the tongue section starts.
                Dim ficar As Integer
                ' The face picture beside the list needs about 24 rows. ficar records where the
                ' section must end even if only a few items are checked.
                ficar = o + 24
                ' This is the row where both the face picture and the heading start.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                ' o is now one row past the heading, which is where the first face item goes.
                o = o + 1

                ' Marked before drawing, so the face section prints at most once.
                pri(35) = "foi"

                ' DrawImage with only a position draws the resource at its own physical size. It
                ' is placed 300 units right of the margin, beside the text column.
                Using imgFace As Image = My.Resources.face
                    ' The Using block disposes the image as soon as it is drawn, so each call
                    ' loads the resource afresh.
                    e.Graphics.DrawImage(imgFace, esquerdoPagina + 300, ok)
                End Using

                ' The heading shares its row with the top of the face picture.
                e.Graphics.DrawString("Fisiognomonia:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                ' This is the first item's row, directly under the heading. The items run down the
                ' left of the picture.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' The face items print in the order of these tests. The region numbers in the text
                ' refer to the regions marked on the face picture.
                If CheckBox67.Checked = True Then
                    e.Graphics.DrawString("Região 1 com edema", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                ' The nostril-flaring item prints before the two ear items, in this fixed order.
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If
                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1
                End If

                ' Short lists are padded out so the next section starts below the picture.
                If o < ficar Then
                    o = ficar
                End If
            End If
            ' Base 3 plus one per unchecked box in the 47-entry list below. With 10 of those
            ' checked, the tongue section starts only while o < 40.
            paradiminuir = 3
            ' This is the first of 47 tests. The base is only 3, so the limit ranges from 3 with
            ' every box checked to 50 with none.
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
            ' The tongue list can take 20 or more rows plus its picture. The more boxes are
            ' checked, the higher on the page o must still be.
            If o < paradiminuir Then
                ' Recorded only when the limit passes. Because this is nested in the face check, a
                ' failed face limit also leaves section 36 unreached.
                acabou(36) = "sim"
                ' AndAlso means pri(36) is read only when at least one tongue box is checked.
                If (CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then
                    ' This row is shared by the tongue picture's top and the heading.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' The heading uses the row taken before this jump, so one empty row separates
                    ' it from the first item.
                    o = o + 2
                    ' Marked before drawing, so the tongue section prints at most once.
                    pri(36) = "foi"
                    Dim ficar As Integer
                    ' Reserves 20 rows from here for the tongue picture, drawn 240 units right of
                    ' the margin.
                    ficar = o + 20

                    ' The Using block disposes the tongue image right after it is drawn.
                    Using imgLingua As Image = My.Resources.lingua2
                        ' The picture is placed 240 units right of the margin, closer to the text
                        ' column than the face picture's 300.
                        e.Graphics.DrawImage(imgLingua, esquerdoPagina + 240, ok)
                    End Using

                    ' The heading is drawn on the picture's top row, in the underlined heading
                    ' font.
                    e.Graphics.DrawString("Língua:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' This is the first item's row, two rows below the heading because of the jump
                    ' above.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' Tongue items print in the order of these tests, which differs from the order
                    ' used in the limit count above.
                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    ' This item's text starts in lower case and carries no noun. It prints as its
                    ' own line under the tongue heading.
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If

                    ' Short lists are padded so the next section starts below the tongue picture.
                    If o < ficar Then
                        o = ficar
                    End If

                End If
            End If
            ' Base 33 plus one per unchecked eye box. With 4 of the 18 checked, the section starts
            ' only while o < 47.
            paradiminuir = 33
            ' This is the first of 18 tests. Each clear eye box adds one row of allowance, giving
            ' a limit between 33 and 51.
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
            If o < paradiminuir Then
                ' Same row-9 floor as the symptom and face sections.
                If o < 9 Then
                    o = 9
                End If
                ' Recorded once the limit passes and the row-9 floor is applied.
                acabou(37) = "sim"
                ' AndAlso means pri(37) is read only when at least one eye box is checked.
                If (CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then
                    ' This row holds the top of the iris picture and the heading.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' Marked before drawing, so the eye-sign section prints at most once.
                    pri(37) = "foi"

                    Dim ficar3 As Integer
                    ficar3 = o + 11
                    ' The iris picture is drawn 150 units right of the margin, with its top on the
                    ' current row.
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        ' The Using block disposes the iris image right after drawing. It sits 150
                        ' units right of the margin.
                        e.Graphics.DrawImage(imgIris, esquerdoPagina + 150, ok)
                    End Using

                    ' The heading stays on the picture's top row, but the list starts 14 rows
                    ' lower, below the picture rather than beside it.
                    o = o + 14

                    e.Graphics.DrawString("Olho segundo a MTC:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' This row is 14 rows below the picture's top, where the sub-heading goes.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The sub-heading is drawn in the regular bold 9-point font, below the
                    ' underlined heading.
                    e.Graphics.DrawString("Sinais dos olhos:", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' This is the first eye-sign row, directly below the sub-heading.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' Eye signs print in the order of these tests, one row each.
                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If

                End If
            End If
        End If
        ' Each superficial/deep radio pair counts as one entry: base 56 plus one per pair with
        ' neither button checked. With 5 of the 12 points marked, the section starts only while o
        ' < 63.
        paradiminuir = 56
        ' A pair adds one only when both its buttons are clear. One point marked either way counts
        ' as a used row.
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
        ' With no point marked the limit is 68. With all twelve marked it is 56, so the section
        ' must start while o is at most 55.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(38) = "sim"
            ' AndAlso means pri(38) is read only when at least one Xi button is checked.
            If (RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True) AndAlso pri(38) <> "foi" Then
                ' Marked before drawing, so the Xi list prints at most once.
                pri(38) = "foi"

                ' This is the heading row for the Xi points.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' The palpation heading uses the underlined font, unlike the symptom headings
                ' above.
                e.Graphics.DrawString("Palpação pontos Xi:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                ' This is the first point's row, directly below the heading.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' A point prints one line when either button of its pair is checked. Here the
                ' first button of the pair gives "superficial".
                If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        ' Reached only when RadioButton87 is the checked one of the pair.
                        e.Graphics.DrawString("P6 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("C6 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("F6 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("R5 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("E34 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B63 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If

        ' Same pair counting as the Xi points: base 56 plus one per unmarked pair among the 12 Shu
        ' points.
        paradiminuir = 56
        ' For the Shu points the pairs are not numbered in sequence. B13 uses 61 and 63, and B14
        ' uses 62 and 64.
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
        ' With no point marked the limit is 68. With all twelve marked it is 56.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(39) = "sim"
            ' AndAlso means pri(39) is read only when at least one Shu button is checked.
            If (RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True) AndAlso pri(39) <> "foi" Then
                ' Marked before drawing, so the Shu list prints at most once.
                pri(39) = "foi"

                ' This is the heading row for the Shu points.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' The heading is drawn here, and the first point goes on the next row.
                e.Graphics.DrawString("Palpação pontos Shu:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1
                ' For B13, RadioButton61 gives superficial and RadioButton63 gives profundo.
                If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B13 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                ' For B14, RadioButton62 gives superficial and RadioButton64 gives profundo.
                If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B14 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B15 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B20 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                ' The points print in the fixed order B13, B14, B15, B20, B18, B23, B25, B22, B27,
                ' B21, B19, B28, not in numeric order.
                If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B18 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B23 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B25 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B22 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B27 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B21 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B19 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("B28 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If
        ' Same pair counting for the 12 Mo points, base 56.
        paradiminuir = 56
        ' The Mo pairs run 128/129, 130/131, 132/133, then 152/153 up to 168/169. The first button
        ' of each pair gives superficial.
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
        ' With no point marked the limit is 68. With all twelve marked it is 56.
        If o < paradiminuir Then
            ' This is the same flag that the second Mo block further down also sets.
            acabou(40) = "sim"
            ' AndAlso means pri(40) is read only when at least one Mo button is checked. Once this
            ' block prints, the second Mo block is skipped.
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                ' Marked before drawing, so neither Mo block prints again.
                pri(40) = "foi"

                ' This is the heading row for the Mo points.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' The heading is drawn here, and the first point goes on the next row.
                e.Graphics.DrawString("Palpação pontos Mo:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If
        ' Only the six strength pairs (pleno/fino) count toward this limit; the beat-count buttons
        ' do not. With all six pairs set, the section starts only while o < 59.
        paradiminuir = 59
        ' The left-pulse strength pairs are 1/2, 8/9, 10/11, 23/24, 21/22 and 19/20.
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
        ' With no strength pair set the limit is 65. Each set pair lowers it by one.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(41) = "sim"
            ' The heading prints if any strength or beat-count button is checked, even when no
            ' organ has both.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True) AndAlso pri(41) <> "foi" Then
                ' Marked before drawing, so the left pulse prints at most once.
                pri(41) = "foi"

                ' This is an empty row above the pulse heading.
                o = o + 1

                ' This is the heading row.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' o was already moved past the heading row before drawing, so the first organ line
                ' goes directly below it.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                linha = linha + 20

                ' An organ line prints only when both its strength button and one of its three
                ' beat-count buttons are checked. Either one alone prints nothing.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    ' Unlike the checkbox lists, each organ line takes its row before drawing and
                    ' advances after, so no empty row follows the last line.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                ' For the gallbladder the strength buttons are 8 and 9, and the beat buttons are
                ' 14, 15 and 13 in the order more than five, four to five, fewer than four.
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                ' bexiga
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' coração
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' fígado
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' rim
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

            End If
        End If
        ' Same scheme as the left pulse. Only the six strength pairs count, so with all six set
        ' the section starts only while o < 59.
        paradiminuir = 59
        ' The right-pulse strength pairs are 38/39, 36/37, 34/35, 53/54, 51/52 and 49/50.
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
        ' With no strength pair set the limit is 65, the same as the left pulse.
        If o < paradiminuir Then
            ' Recorded only when the limit passes.
            acabou(42) = "sim"
            ' As with the left pulse, any strength or beat button opens the section, even if no
            ' organ has both set.
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True) AndAlso pri(42) <> "foi" Then
                ' Marked before drawing, so the right pulse prints at most once.
                pri(42) = "foi"

                ' This is an empty row above the right-pulse heading.
                o = o + 1

                ' This is the heading row.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' o already points one row below, so the first organ line goes directly under the
                ' heading.
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                linha = linha + 20

                ' For the large intestine the strength buttons are 38 and 39, and the beat buttons
                ' are 44, 45 and 43.
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' estômago
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' triplo aquecedor
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' pulmão
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' baço
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If

                ' pericárdio
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    o = o + 1
                End If
            End If
        End If
        ' Prints the Mo palpation list again with a lower limit of o <= 55. It shares pri(40) with
        ' the earlier Mo block, so it draws only when that block has not.
        If o <= 55 Then
            ' Setting reached again keeps section 40 counted as done when the earlier Mo limit
            ' failed but this one passes.
            acabou(40) = "sim"
            ' The earlier block's pri(40) is read here. With it already "foi", AndAlso still
            ' evaluates it, the whole test fails and nothing is redrawn.
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                ' Marked before drawing, so the earlier Mo block is skipped on later passes too.
                pri(40) = "foi"

                ' This is the heading row for this second Mo list.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                ' The heading and items match the earlier Mo block line for line.
                e.Graphics.DrawString("Palpação pontos Mo:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                o = o + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        o = o + 1
                    End If
                End If
            End If
        End If


        ' soma is local, so every call rebuilds it from the acabou flags.
        Dim soma As String

        ' Assumed true until a missing section is found.
        soma = "sim"
        ' soma becomes "sim" only when every section from 7 to 41 has been reached on a page.
        ' Diagnosis, goals, treatment, ear points and spinal techniques wait for that.
        For indice As Integer = 7 To 41
            ' One unreached section is enough to stop the scan. In that case the diagnosis, ear
            ' and consent blocks all wait for a later pass.
            If acabou(indice) <> "sim" Then
                soma = "nao"
                Exit For
            End If
        Next

        ' The treatment limit shrinks by one row per treatment entry. With 5 entries the block
        ' starts only while o < 44.
        paradiminuir = 49 - pontostratado.Items.Count
        ' And evaluates both sides. With no treatment entries the diagnosis block starts while o
        ' is at most 48.
        If o < paradiminuir And soma = "sim" Then
            ' This leaves an empty row before the diagnosis heading.
            o = o + 1
            ' This is the diagnosis heading's row.
            ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
            ' Recorded before the pri test, so it stays set on later passes too.
            acabou(44) = "sim"
            ' The diagnosis, goals and treatment list share this one flag, so they print together
            ' on a single pass.
            If pri(44) <> "foi" Then

                ' Set before drawing. The ear-point and spinal blocks below test this flag to know
                ' the diagnosis pass has happened.
                pri(44) = "foi"

                ' The diagnosis heading and its texts print only if at least one diagnosis field
                ' is filled. pri(44) is set either way.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then

                    ' The heading is drawn at the row taken on entry.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' o and ok move together here, so the first diagnosis text starts on the next
                    ' row with no empty row between.
                    o = o + 1
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' Each diagnosis text gets a fixed 3 rows whatever its length; the yin-yang
                    ' text gets 2.
                    If DIAG.Text <> "" Then

                        ' The rectangle starts at the current row and wraps at the margin width,
                        ' while o reserves only a fixed number of rows for it.
                        Dim archiveEx8 As New RectangleF(e.MarginBounds.Left, ok, e.MarginBounds.Width, e.MarginBounds.Height)

                        e.Graphics.MeasureString("- " & DIAG.Text, Arial9Bold, size, alinha, 50, 15)
                        ' Each diagnosis text is preceded by "- " and wraps inside the rectangle.
                        e.Graphics.DrawString("- " & DIAG.Text, Arial9Bold, Brushes.Black, archiveEx8, alinha)

                        linha = linha + 20
                        ' A fixed 3 rows whatever the length. Text that wraps to a fourth line
                        ' overlaps whatever comes next.
                        o = o + 3
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    End If

                    If DIAG2.Text <> "" Then

                        ' This is a layout rectangle for the second diagnosis text, starting at
                        ' the current row.
                        Dim archiveEx7 As New RectangleF(e.MarginBounds.Left, ok, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, Arial9Bold, size, alinha, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, Arial9Bold, Brushes.Black, archiveEx7, alinha)

                        linha = linha + 20
                        ' This text also gets a fixed 3 rows.
                        o = o + 3
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    End If
                    If DIAGYINYANG.Text <> "" Then

                        ' This is a layout rectangle for the yin-yang diagnosis.
                        Dim archiveEx6 As New RectangleF(e.MarginBounds.Left, ok, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, Arial9Bold, size, alinha, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, Arial9Bold, Brushes.Black, archiveEx6, alinha)

                        linha = linha + 20
                        ' Only 2 rows are reserved for the yin-yang diagnosis.
                        o = o + 2
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    End If
                End If

                ' One empty row is always left before the goals, even when nothing follows.
                o = o + 1
                ' This is the row for the goals heading, one row below the last diagnosis text or
                ' heading.
                ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                ' And binds tighter than Or, so soma is tested only with objeyinyang. soma is
                ' already "sim" inside this block anyway.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And soma = "sim" Then
                    ' The goals heading is drawn at the row just taken.
                    e.Graphics.DrawString("Objetivo:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' The first goal starts on the next row, with no empty row after the heading.
                    o = o + 1
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    If obje1.Text <> "" Then

                        ' This is a layout rectangle for the first goal, wrapping at the margin
                        ' width.
                        Dim archiveEx4 As New RectangleF(e.MarginBounds.Left, ok, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, Arial9Bold, size, alinha, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, Arial9Bold, Brushes.Black, archiveEx4, alinha)

                        linha = linha + 20

                        ' Each goal text gets a fixed 3 rows whatever its length; the yin-yang
                        ' goal gets 2.
                        o = o + 3
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    End If
                    If obje2.Text <> "" Then

                        ' This is a layout rectangle for the second goal.
                        Dim archiveEx3O As New RectangleF(e.MarginBounds.Left, ok, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, Arial9Bold, size, alinha, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, Arial9Bold, Brushes.Black, archiveEx3O, alinha)

                        linha = linha + 20

                        o = o + 3
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    End If
                    If objeyinyang.Text <> "" Then

                        ' This is a layout rectangle for the yin-yang goal.
                        Dim archiveEx2O As New RectangleF(e.MarginBounds.Left, ok, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, Arial9Bold, size, alinha, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, Arial9Bold, Brushes.Black, archiveEx2O, alinha)

                        linha = linha + 20

                        ' Only 2 rows are reserved for the yin-yang goal.
                        o = o + 2
                        ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    End If
                End If
                ' True when the treatment list has at least one row.
                If pontostratado.Items.Count - 1 >= 0 And soma = "sim" Then

                    ' This is an empty row above the treatment heading.
                    o = o + 1
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' The treatment heading uses the underlined heading font.
                    e.Graphics.DrawString("Conduta definida pelo profissional:", Arial10Bold2, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' The first treatment row goes directly under the heading.
                    o = o + 1
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' Entries print in list order, one row each.
                    For i As Integer = 0 To pontostratado.Items.Count - 1

                        If pontostratado.Items(i).SubItems(0).Text <> "" Then

                            ' Each treatment row must carry at least three subitems; SubItems(1)
                            ' and (2) are read without a count check. Rows with an empty first
                            ' column are skipped and take no row.
                            e.Graphics.DrawString(pontostratado.Items(i).SubItems(0).Text & " - " & pontostratado.Items(i).SubItems(1).Text & " - " & pontostratado.Items(i).SubItems(2).Text, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                            ' Each printed entry takes exactly one row, even when its three joined
                            ' columns run past the right margin.
                            o = o + 1
                            ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                        End If
                    Next

                End If
            End If
        End If

        ' Ear points need pri(44) = "foi", so they print only after the diagnosis block has run,
        ' on this pass or an earlier one.
        If o < 65 And soma = "sim" And pri(44) = "foi" Then

            ' meiodapagina is 0, so this matches the usual row formula. This ok is replaced before
            ' anything is drawn.
            ok = o * Arial9Bold.GetHeight(e.Graphics)
            ' Recorded before the pri test, so section 43 counts as reached on every pass that
            ' gets here.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then

                ' Marked before the query, so the database is queried at most once for this page.
                pri(43) = "foi"

                ' texto is local and holds the SQL text for this query only.
                Dim texto As String
                texto = ""
                ' The shared connection is closed and reopened before the ear-point query.
                oDB.Close()
                AbrirBanco()
                texto = ""
                ' Selects ear points whose nome starts with the TextBox1 text and whose busca
                ' equals the tud text, sorted by ponto. Single quotes are doubled so each value
                ' stays inside its SQL literal. A % or _ in the name still acts as a LIKE
                ' wildcard.
                texto = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                CarregarDataSet(texto)
                ' unun is reset before the join so that text left from the symptom join is not
                ' included.
                unun = ""
                Dim conta As Integer
                ' conta = 1 marks the first row, which is taken without a leading comma.
                conta = 1
                ' Rows arrive in the order set by ORDER BY ponto, so the joined list is sorted by
                ' that column.
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If conta = 1 Then
                            ' The first row's ponto seeds the list with no leading separator.
                            unun = oDataRow("ponto")
                        End If
                        If conta <> 1 Then
                            ' + on strings concatenates. Three rows A, B and C give "A, B, C".
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        ' conta counts rows only to pick out the first one.
                        conta = conta + 1
                    End If
                Next
                ' The joined points go into the scratch control that the draw and the estimate
                ' below both read.
                unir.Text = unun
                ' Nothing is drawn and o is not moved when the query returns no points.
                If unun <> "" Then
                    ' This leaves an empty row before the ear-point line.
                    o = o + 1
                    ' This is the ear-point line's row. The rectangle below is placed 8 units
                    ' below it.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' o moves past the line's first row, and the estimate below adds rows for the
                    ' wrap.
                    o = o + 1

                    Dim archiveEx As New RectangleF(e.MarginBounds.Left, ok + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, Arial9Bold, size, alinha, 50, 15)
                    ' Drawn into a margin-wide rectangle, so long point lists wrap at word
                    ' boundaries.
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, Arial9Bold, Brushes.Black, archiveEx, alinha)
                    ' This ok is not used for drawing. The next block takes its row from o.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' Same 90-characters-per-row estimate; text under 90 characters adds a flat 5
                    ' rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' 200 characters gives Int(2.22) = 2 more rows. 90 to 179 characters gives
                        ' 1.
                        o = o + Int(Len(unir.Text) / 90)
                    Else
                        o = o + 5
                    End If

                End If
                ' The scratch control is emptied whether or not any points were found.
                unir.Text = ""

            End If

        End If

        ' Spinal techniques also wait for pri(44), so they follow the diagnosis block.
        If o <= 66 And soma = "sim" And pri(44) = "foi" Then
            ' unun is reset before the vertebra join so no ear-point text remains.
            unun = ""
            ' Recorded before the pri test, so section 45 counts as reached on every pass that
            ' gets here.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then

                ' Marked before drawing. An empty vertebra list leaves this set with nothing
                ' drawn.
                pri(45) = "foi"

                ' True when the list has any entry. With none, no row is taken and nothing prints.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first entry is taken even if empty. Later entries are skipped when
                    ' empty.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For i As Integer = 1 To Listquiro.Items.Count - 1

                        ' An empty later entry adds no separator. Entries a, empty, c give "a, c".
                        If Listquiro.Items(i).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items(i).SubItems(0).Text
                        End If

                    Next
                    ' This leaves an empty row before the spinal line.
                    o = o + 1
                    ' This is the spinal line's row.
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' o moves past that row, so the next block starts directly below.
                    o = o + 1
                    ' Drawn from a point, so a long vertebra list is not wrapped.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ' linha is raised but not read on this page.
                    linha = linha + 20

                End If

            End If
            ' unun is emptied again so the next use of the shared string starts clean.
            unun = ""
        End If

        ' The consent text and signature lines print only while o <= 55 and once every section
        ' from 7 to 45 has been reached.
        If o <= 55 And soma = "sim" Then
            ' Recorded before the full check below. The loop's range ends at 45, so this flag is
            ' not part of it.
            acabou(46) = "sim"
            ' somatot is local and covers sections 7 to 45, a wider range than soma.
            Dim somatot As String
            ' Assumed true until an unreached section is found.
            somatot = "sim"
            ' The range runs to 45, so ear points (43), diagnosis (44) and spinal techniques (45)
            ' must all have been reached too.
            For indice As Integer = 7 To 45
                ' Any unreached section from 7 to 45 makes somatot "nao", and the consent block
                ' then waits.
                If acabou(indice) <> "sim" Then
                    somatot = "nao"
                    Exit For
                End If
            Next

            ' Only when every section up to 45 has been reached does the consent block print.
            If somatot = "sim" Then

                ' The consent block prints at most once.
                If pri(46) <> "foi" Then

                    ' pula is a flag kept outside this handler. It is set to "nao" only on the
                    ' pass that prints the consent text.
                    pula = "nao"

                    ' Marked before drawing.
                    pri(46) = "foi"

                    ' This leaves two empty rows above the consent text.
                    o = o + 2

                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' o moves past the first consent line before it is drawn.
                    o = o + 1

                    ' The consent statement is split by hand into three unwrapped lines, drawn
                    ' from the left margin.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    ' The extra spaces in this line widen it so that it lines up roughly with the
                    ' lines above and below.
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)

                    ' Leaves three empty rows between the statement and the place-and-date line.
                    o = o + 4
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' This is the blank line for place and date, drawn on its own row.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", Arial9Bold, Brushes.Black, esquerdoPagina, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' Leaves five empty rows above the signature line.
                    o = o + 6

                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))

                    ' MeasureString returns the width of the underline string, limited to the page
                    ' width. The width is stored in the non-local tamanhoString.
                    tamanhoString = e.Graphics.MeasureString("_______________________", Arial9Bold, e.PageBounds.Width)

                    ' Centers the line: x = (page width - text width) / 2. With a page 850 units
                    ' wide and text 150 wide, x is 350. Me.x reaches the form's field; a plain x
                    ' here would be the local Integer declared at the top of this handler.
                    Me.x = (e.PageBounds.Width - tamanhoString.Width) / 2

                    ' The signature underline is drawn centred, on the row taken after the
                    ' five-row gap.
                    e.Graphics.DrawString("_______________________", Arial9Bold, Brushes.Black, Me.x, ok, New StringFormat)
                    ' This moves to the row directly under the signature underline.
                    o = o + 1
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    ' The caption is measured so that it can be centred separately from the
                    ' underline.
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", Arial9Bold, e.PageBounds.Width)

                    ' This uses the same centering formula, now with the caption's own width.
                    Me.x = (e.PageBounds.Width - tamanhoString.Width) / 2

                    ' The caption is drawn centred under the underline.
                    e.Graphics.DrawString("Assinatura do cliente", Arial9Bold, Brushes.Black, Me.x, ok, New StringFormat)
                    ok = meiodapagina + (o * Arial9Bold.GetHeight(e.Graphics))
                    o = o + 1

                End If
            End If

        End If
        ' This handler always draws page 5. PaginaAtual is left at 6 afterwards. e.HasMorePages is
        ' never set here, so with its default of False the print job ends after this page.
        PaginaAtual = 5

        ' The footer rule sits 10 units above the bottom margin, and the footer text starts at the
        ' margin itself.
        e.Graphics.DrawLine(darlinha, esquerdoPagina, (Ultimalinhadapagina - 10), DireitoPagina, (Ultimalinhadapagina - 10))
        ' FormatDateTime returns a short-date string that is turned back into a Date at midnight.
        ' When joined to text, VB leaves out a midnight time, so only the date prints, in the
        ' current culture's format.
        Dim data As Date = FormatDateTime(Now, DateFormat.ShortDate)
        ' rodinha is text kept outside this handler. It is printed first on the footer, at the
        ' bottom margin and in the smaller font.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & data, Arial8, Brushes.Black, esquerdoPagina, Ultimalinhadapagina, New StringFormat)

        ' The page number is fixed text and does not read PaginaAtual.
        e.Graphics.DrawString(("Página : 5"), Arial8, Brushes.Black, (DireitoPagina - 50), Ultimalinhadapagina, New StringFormat)

        PaginaAtual = PaginaAtual + 1
        ' The pen, fonts and StringFormat objects created at the top are disposed here, because
        ' every call of this handler creates them afresh.
        darlinha.Dispose()
        Arial9Bold.Dispose()
        Arial10Bold2.Dispose()
        Arial15Bold.Dispose()
        Arial15Bold2.Dispose()
        Arial12Bold.Dispose()
        Arial8.Dispose()
        Arial9.Dispose()
        alinha.Dispose()
        formato.Dispose()
        format.Dispose()

    End Sub


End Class
