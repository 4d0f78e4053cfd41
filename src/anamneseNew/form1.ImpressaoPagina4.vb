Imports FENLALOR.Module1

Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Draws one printed page of the anamnesis record from the form's current control values.
    ''' Layout runs top to bottom on a row counter, c. Before each section starts, a gate compares c
    ''' with a limit. The arrays pri and acabou are not local and persist across calls: pri stops a
    ''' section from printing twice, and acabou records which gates were reached. The diagnosis,
    ''' auricular, chiropraxis and consent blocks wait on those entries. A fixed footer is drawn
    ''' last.
    ''' </summary>
    Private Sub pdd4_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' leftMargin is the x for almost every left-aligned string below. It comes from
        ' MarginBounds.Left, so changing the page's left margin moves all of that text together.
        Dim leftMargin As Single
        Dim linhaX As Single
        Dim rightMargin As Single
        Dim Fundo As Single
        Dim LeftTopMargin As String
        Dim frente As Single
        Dim posX As Integer
        Dim posY As Integer
        ' gf is shared by every block that draws wrapped text into a rectangle, so changing it
        ' changes all of them.
        Dim gf As New System.Drawing.StringFormat()
        ' Word trimming cuts overflowing text at a word boundary instead of mid-word.
        gf.Trimming = StringTrimming.Word
        ' c is the row counter that drives the whole layout. Every section reads c for its first
        ' row, advances it once per row it uses, and tests it against a gate before starting. c is
        ' local, so every call of this handler begins again near the top of the page.
        Dim c As Integer
        ' sal1 is rebuilt before every wrapped block. Its left edge and width always match the
        ' margins; only its top edge changes from block to block.
        Dim sal1 As RectangleF
        Dim sal2 As RectangleF
        ' sa1 is the layout size passed to every MeasureString call below. It is set once, from
        ' the margin box, and is never changed afterwards.
        Dim sa1 As SizeF
        Dim sa2 As SizeF
        Dim codigo As String = RichTextBox1.Text
        Dim MaxLinesPerPage As Single = 0
        ' contalinha holds the y, in page units, of the row a block is about to draw on. It is
        ' always derived from c and never advanced on its own, so changing any c step shifts every
        ' row after it.
        Dim contalinha As Single = 0
        c = 0
        With e.MarginBounds
            leftMargin = .Left
        End With
        linhaX = 0
        With e.MarginBounds
            ' rightMargin is read only by the footer: it gives the right end of the footer rule
            ' and the x of the page label.
            rightMargin = .Right
        End With
        With e.MarginBounds
            ' Fundo is the bottom of the margin box. The footer rule is placed just above it and
            ' the footer text just below it.
            Fundo = .Bottom
        End With
        With e.MarginBounds
            LeftTopMargin = .Location.X.ToString
        End With
        'OBTENHO O LADO ESQUEDO DO INICIO DA MARGEM
        With e.MarginBounds
            frente = .X
        End With
        Dim sf As New StringFormat()
        ' DEFINO QUE SERÁ O TEXTO SERÁ ALINHADO A ESQUERDA,DIREITA,CENTRALIZADO.
        sf.Alignment = StringAlignment.Center
        'DEFINO A CANETA
        Dim g As New Pen(Color.Black, 1.0F) 'THIS WILL GIVE U A SOLID BLACK COLOR LINE WITH WIDTH OF 1
        'DEFINO O TAMANHO
        Dim tamanhoMaior As Single = 0
        ' Visual Basic names are not case-sensitive, so every "Prim" below is this same 9-point
        ' bold Arial. Each row's height is Prim.GetHeight, so changing this font's size or style
        ' respaces the whole page, not only the text drawn with it.
        Dim prim As New Font("Arial", 9, FontStyle.Bold)
        ' subtitu, 10-point bold and underlined, is used for the larger headings: face, tongue,
        ' eye, palpation, pulse, diagnosis, goals and treatment. Those headings still sit on rows
        ' sized for Prim's 9-point height.
        Dim subtitu As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim titu As New Font("Arial", 15, FontStyle.Bold)
        Dim tituu As New Font("Arial", 15, FontStyle.Underline)
        Dim segu As New Font("Arial", 12, FontStyle.Bold)
        ' 8-point font used only for the footer.
        Dim Crys As New Font("Arial", 8)
        ' Mid is read only for the first contalinha value and for MaxLinesPerPage. No row below is
        ' spaced by Mid's height.
        Dim Mid As New Font("Arial", 9)
        linha = 700
        'definir a posição

        sal1 = New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        sa1 = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim AlturaDisponivel As Integer = ((e.MarginBounds.Height - e.MarginBounds.Top) - e.MarginBounds.Bottom)
        Dim LarguraReal As Integer = ((e.MarginBounds.Width - e.MarginBounds.Left) - e.MarginBounds.Right)
        sal2 = New RectangleF(posX, posY, LarguraReal, AlturaDisponivel)
        'DEFINO AS COISAS.
        Dim format1 As New StringFormat(StringFormatFlags.LineLimit)
        MaxLinesPerPage = e.MarginBounds.Height / Mid.GetHeight(e.Graphics) - 9

        linha += 2
        ' Rows are counted from 1, so the first row drawn sits one row height below the top of the
        ' page graphics, not at y 0.
        c = 1
        ' This first value uses Mid's height. Every block recomputes contalinha from Prim's height
        ' before drawing, so this value is overwritten before any text depends on it.
        contalinha = c * Mid.GetHeight(e.Graphics)

        ' c is 1 at this point, so this gate always passes and section 7 is the first thing on the
        ' page.
        If Not c > 60 Then
            ' acabou(n) = "sim" records that section n's row gate was passed, whether or not the
            ' section had anything to print. The loop before section 44 needs entries 7 through 41
            ' all set. A section whose gate fails therefore holds back the diagnosis, goals,
            ' treatment, auricular, chiropraxis and consent blocks.
            acabou(7) = "sim"

            ' Section 7 runs when the pain list has items or the pain-detail box has text. With an
            ' empty list and only detail text, the label "Dores do cliente:" still prints with
            ' nothing after it. c then advances by the 6 rows of the short-text branch before the
            ' detail text is placed.
            If (dorpaciente.Items.Count <> 0) Or (RichTextBox4.Text <> "") Then


                ' pri(n) = "foi" marks section n as printed. pri is not local and nothing in this
                ' handler clears it, so a section printed in an earlier call of this handler is
                ' skipped in later ones. This check is the only thing that keeps section 7 from
                ' printing twice.
                If pri(7) <> "foi" Then
                    ' parouno holds, as text, the number of the most recent section that began
                    ' drawing. Sections 7 to 34 update it the same way; the palpation and pulse
                    ' sections do not touch it.
                    parouno = "7"
                    ' pri(7) is set as soon as drawing begins. A later call therefore skips both
                    ' the list and the detail text, even if only one of them had content this
                    ' time.
                    pri(7) = "foi"
                    ' unir's Text serves only as a holder for the joined text that is drawn. unun
                    ' is the string being built. Both are reset here so that text left by another
                    ' block is never carried into this one.
                    unir.Text = ""
                    unun = ""

                    ' AndAlso keeps Items(0) from being read when the list is empty. The outer
                    ' test allows an empty list when only the detail box has text.
                    If dorpaciente.Items.Count <> 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If
                    ' Items after the first are appended with ", " even when their text is empty.
                    ' An empty first item therefore leaves the string starting with ", ".
                    For i As Integer = 1 To dorpaciente.Items.Count - 1


                        ' With a single item the loop bounds are 1 To 0, so it runs zero times and
                        ' the string is just that item. Example: items "a", "b", "c" give "a, b,
                        ' c".
                        unun = unun + ", " + dorpaciente.Items(i).SubItems(0).Text

                    Next

                    unir.Text = unun

                    ' Layout is counted in rows: y = linhaX + c * Prim's line height. linhaX is 0,
                    ' so row c is measured from the top of the page graphics, not from
                    ' MarginBounds.Top. At the default print unit of a hundredth of an inch, a
                    ' 9-point row is about 14 units high, so the first rows sit above a one-inch
                    ' top margin.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    ' c always names the next free row. The pattern throughout is: take y from c,
                    ' advance c, then draw at the y just taken. Swapping the first two steps
                    ' shifts the text down by one row and leaves a gap.
                    c = c + 1
                    ' The list is drawn 6 units below its row. The rectangle is as tall as the
                    ' whole margin box, so wrapping is never cut short at a fixed number of rows.
                    sal1 = New RectangleF(e.MarginBounds.Left, contalinha + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Dores do cliente: " + unir.Text, Prim, sa1, gf, 50, 15)
                    ' Drawing into a rectangle as wide as the margins lets a long list wrap. gf
                    ' trims at a word boundary if the text outruns the rectangle. The rows it
                    ' wraps onto are not measured; they are estimated below.
                    e.Graphics.DrawString("Dores do cliente: " + unir.Text, Prim, Brushes.Black, sal1, gf)

                    ' This y is not drawn on. c is advanced by the length estimate next, and the
                    ' detail text takes a fresh y from the new c.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    ' Rows for the wrapped list are estimated at 90 characters per printed line,
                    ' plus one row for the label and the 6-unit drop. Example: a 200-character
                    ' list adds Int(200 / 90) + 1 = 3 rows. Anything under 90 characters takes the
                    ' Else branch and adds 6.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' The two branches make the reserved space jump at 90 characters. A list
                        ' of 89 characters takes the Else and reserves 6 rows. A list of exactly
                        ' 90 gives Int(1) + 1 = 2 rows.
                        c = c + Int(Len(unir.Text) / 90) + 1
                    Else
                        c = c + 6
                    End If

                    ' Inside the pri(7) block these two values are already set. The detail text
                    ' itself draws only when its box has text.
                    If RichTextBox4.Text <> "" Then
                        parouno = "7"
                        pri(7) = "foi"

                        ' The detail text takes the first row after the rows reserved for the
                        ' list, plus the extra 20-unit drop applied below.
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                        c = c + 1

                        ' The pain-detail text starts 20 units below its row, a larger nudge than
                        ' the 6 used for the list above.
                        sal1 = New RectangleF(e.MarginBounds.Left, contalinha + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, Prim, sa1, gf, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, Prim, Brushes.Black, sal1, gf)
                        'DEFINO CONTALINHA = AO VALOR DA LINHA
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' No extra row is added here, unlike the list estimate above. Example:
                            ' 180 characters add Int(2) = 2 rows, and anything under 90 characters
                            ' adds 4.
                            c = c + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            c = c + 4
                        End If
                    End If
                End If
            End If
            ' Cleared whether or not section 7 drew anything.
            unir.Text = ""
        End If
        '1
        If Not c >= 68 Then
            ' This gate uses >= where the others use >, so section 8 starts only while c is at
            ' most 67. It prints at most 4 findings (6 rows), so it ends by row 73.
            acabou(8) = "sim"
            If (CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And Not pri(8) = "foi") Then

                ' The pri test that takes effect is this one. And binds tighter than Or, so the
                ' pri term in the line above joins only its last alternative.
                If pri(8) <> "foi" Then

                    ' A heading takes one row and the first finding goes on the next. Every
                    ' heading in this handler follows this two-step advance.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    'DEFINO CONTALINHA = AO VALOR DA LINHA
                    e.Graphics.DrawString("Cabeça:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    ' The first finding goes on the row right after the heading, with no blank row
                    ' between them.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    ' Each ticked box takes exactly one row and unticked boxes take none. A
                    ' section is therefore 2 + ticked rows high.
                    If CheckBox117.Checked = True Then
                        ' Each finding is drawn at the y already computed for it, and only then is
                        ' the next row's y taken. After a finding, contalinha therefore always
                        ' points at row c − 1.
                        e.Graphics.DrawString("Oligofrenia", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        ' After the last finding this y, row c − 1, is never drawn on. That unused
                        ' row is the gap left between this section and the next.
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    ' Here parouno and pri(8) are set after the findings, while most sections set
                    ' them before drawing. Within one call the result is the same, because nothing
                    ' in between can leave the block early.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If
        End If
        '2
        If Not c > 65 Then
            ' Fixed gate: section 9 starts only while c is at most 65. The limit does not shrink
            ' with the number of boxes ticked. With all 7 ticked it uses 9 rows and ends by row
            ' 74.
            acabou(9) = "sim"
            ' AndAlso stops evaluation at the first false term, so pri(9) is read only when at
            ' least one box is ticked.
            If (CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True) AndAlso pri(9) <> "foi" Then

                ' Unlike sections 8 and 10, this section has no separate inner pri check. The
                ' AndAlso term in the condition is the only thing that stops a second print.
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                'DEFINO CONTALINHA = AO VALOR DA LINHA
                e.Graphics.DrawString("Cabelos:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Findings print in the order of these If blocks, which here matches the order of
                ' the condition: 121, 120, 119, 118, 134, 138, 139.
                If CheckBox121.Checked = True Then
                    e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox120.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos repentina", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox119.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos em jovens", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox118.Checked = True Then
                    e.Graphics.DrawString("Cabelos brancos", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox134.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox138.Checked = True Then
                    e.Graphics.DrawString("Cabelos secos e quebradiços", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox139.Checked = True Then
                    e.Graphics.DrawString("Caspa", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                ' parouno and pri(9) are set only after every ticked finding has been drawn.
                parouno = "9"
                pri(9) = "foi"
            End If
        End If
        '3
        If Not c > 63 Then
            ' Section 10 starts only while c is at most 63. With all 9 findings it uses 11 rows
            ' and ends by row 74.
            acabou(10) = "sim"
            ' Every alternative but CheckBox155's passes without consulting pri(10). This test can
            ' therefore succeed on a later call after the section has already printed.
            If (CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And Not pri(10) = "foi") Then
                ' parouno is set before the pri check. On such a later call it becomes "10" even
                ' though the inner check then prints nothing.
                parouno = "10"

                If pri(10) <> "foi" Then

                    ' pri(10) is marked before the heading is drawn, so a second call never
                    ' redraws any part of the eye list.
                    pri(10) = "foi"

                    'DEFINO CONTALINHA = AO VALOR DA LINHA
                    linha += 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    ' "Olhos:" goes on the row taken before the first advance, and the findings
                    ' start on the row below it.
                    e.Graphics.DrawString("Olhos:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    ' Eye findings print in the order 153, 145, 144, 143, 142, 141, 140, 154, 155,
                    ' which matches the condition's order.
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox155.Checked = True Then
                        ' This is the longest eye finding. It is drawn at a point, so it is not
                        ' wrapped and always takes exactly one row.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If

        End If

        'DEFINO CONTALINHA = AO VALOR DA LINHA

        '4
        If Not c > 66 Then
            ' Section 11 starts only while c is at most 66. Three findings at most (5 rows), so it
            ' ends by row 71.
            If pri(11) <> "foi" Then
                ' Here the pri check comes before acabou(11) is set. Once section 11 has printed,
                ' this block no longer sets its acabou entry; any earlier "sim" simply remains.
                acabou(11) = "sim"
                If (CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And Not pri(11) = "foi") Then

                    ' parouno and pri(11) are set as soon as the condition passes, before the
                    ' heading or any finding is drawn.
                    parouno = "11"
                    pri(11) = "foi"

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    'DEFINO CONTALINHA = AO VALOR DA LINHA
                    e.Graphics.DrawString("Orelhas:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' Ear findings print in the order 156, 157, 174.
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                End If

            End If
        End If
        '5
        If Not c > 66 Then
            ' Section 12 starts only while c is at most 66. Five findings at most (7 rows), so it
            ' ends by row 73.
            acabou(12) = "sim"
            ' Only CheckBox176's alternative carries the pri term. When any of the other four
            ' boxes is ticked, the inner check below is what stops a repeat.
            If (CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And Not pri(12) = "foi") Then

                If pri(12) <> "foi" Then
                    parouno = "12"

                    pri(12) = "foi"

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    'DEFINO CONTALINHA = AO VALOR DA LINHA
                    e.Graphics.DrawString("Nariz:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' Nose findings print in the order 177, 248, 176, 250, 175. This differs from
                    ' the condition's order, so reordering one list does not reorder the other.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If
        End If
        '6
        If Not c > 66 Then
            ' Section 13 starts only while c is at most 66. Its single answer takes two rows, so
            ' it ends by row 68.
            acabou(13) = "sim"
            ' And evaluates both sides. The section prints when the trism answer has text and
            ' pri(13) is not yet "foi"; the inner check below repeats the second test.
            If trism.Text <> "" And Not pri(13) = "foi" Then

                If pri(13) <> "foi" Then
                    parouno = "13"

                    pri(13) = "foi"

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' The answer fills the row taken above, and the c = c + 1 below leaves one
                    ' blank row under it.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " + trism.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If
        '7

        If Not c > 65 Then
            ' Section 14 starts only while c is at most 65. Seven findings at most (9 rows), so it
            ' ends by row 74.
            acabou(14) = "sim"
            ' As in sections 8, 10 and 12, only the last alternative, CheckBox178, is tied to
            ' pri(14). For the other six boxes the inner check is the guard.
            If (CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And Not pri(14) = "foi") Then

                If pri(14) <> "foi" Then
                    parouno = "14"

                    pri(14) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    'DEFINO CONTALINHA = AO VALOR DA LINHA
                    e.Graphics.DrawString("Lábios:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' Lip findings print in the same order as the condition: 184, 183, 182, 181,
                    ' 180, 179, 178.
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If
        End If
        '8


        If Not c > 62 Then
            ' Section 15 has the lowest fixed gate, c at most 62, because it can print ten
            ' findings (12 rows). It ends by row 74.
            acabou(15) = "sim"
            ' Unlike the sections around it, this condition has no pri term; the inner check below
            ' is the only thing that keeps section 15 from repeating.
            If (CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True) Then

                If pri(15) <> "foi" Then
                    parouno = "15"
                    ' pri(15) is set before the heading, so on a later call no part of the teeth
                    ' and gums list is redrawn.
                    pri(15) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    'DEFINO CONTALINHA = AO VALOR DA LINHA
                    e.Graphics.DrawString("Dentes e gengivas:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' The ten findings print in the order 191, 190, 189, 188, 246, 187, 186, 185,
                    ' 112, 247. Each ticked box takes one row.
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If

        End If
        '9
        If Not c > 66 Then
            ' Section 16 starts only while c is at most 66. One answer plus one blank row, so it
            ' ends by row 68.
            acabou(16) = "sim"
            ' Whatever text ComboBox7 holds is printed after "Garganta ". An empty text skips the
            ' section but still sets acabou(16).
            If ComboBox7.Text <> "" And Not pri(16) = "foi" Then

                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    'DEFINO CONTALINHA = AO VALOR DA LINHA
                    e.Graphics.DrawString("Garganta " + ComboBox7.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If
        '10
        paradiminuir = 56

        ' Each unticked box raises the gate by one. So each ticked box pulls the latest start row
        ' up by exactly the row that box will use once printed.
        If CheckBox198.Checked = False Then
            ' Fourteen boxes are counted, the same fourteen the condition below tests, so each box
            ' moves the gate exactly once.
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
        ' This is a counted gate. paradiminuir starts at 56 and gains one for each unticked box,
        ' so it equals 56 + 14 − ticked. A list of k findings uses k + 2 rows: the heading, then
        ' one row each. It may start only below row 70 − k, so it always ends by row 71. Example:
        ' 3 ticked gives a gate of 67, the latest start is row 66, and the last finding is on row
        ' 70.
        If c < paradiminuir Then
            ' acabou(17) is set whenever the gate passes, even with no box ticked and nothing
            ' printed.
            acabou(17) = "sim"
            ' Precedence ties pri(17) only to CheckBox103. With any of the other thirteen boxes
            ' ticked, the outer test passes regardless and the inner check decides.
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And Not pri(17) = "foi" Then

                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    e.Graphics.DrawString("Transpiração:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' Perspiration findings print in the order 198, 197, 196, 195, 194, 193, 104,
                    ' 203, 202, 201, 200, 199, 192, 103.
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If


                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox201.Checked = True Then
                        ' This long finding is drawn at a point, so it is not wrapped and always
                        ' takes a single row.
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If
        End If
        '11
        If Not c > 68 Then
            ' Section 18 starts only while c is at most 68. Its three answers use 5 rows in all,
            ' so it ends by row 73.
            acabou(18) = "sim"
            ' The section runs if any of the three sleep answers has text. Each answer that prints
            ' sets pri(18) itself, so pri(18) is always "foi" once this block has run.
            If (TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "") AndAlso pri(18) <> "foi" Then

                ' With only the bedtime answer filled, the section takes two rows: the answer and
                ' the blank row after it.
                If TextBox6.Text <> "" Then
                    parouno = "18"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    pri(18) = "foi"

                    ' Bedtime answer: its own row plus one blank row below.
                    e.Graphics.DrawString("A que horas costuma se deitar? " + TextBox6.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20

                    c = c + 1
                End If
                ' If the bedtime answer was empty, this answer goes on the section's first row.
                If dormerapid.Text <> "" Then
                    parouno = "18"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    pri(18) = "foi"
                    ' No blank row follows this answer: c advances only once.
                    e.Graphics.DrawString("Dorme rapidamente? " + dormerapid.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                End If
                ' With all three answers filled and a start at row 30, they land on rows 30, 32
                ' and 34, with rows 31 and 33 blank, and c ends at 35.
                If comodorm.Text <> "" Then
                    parouno = "18"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    pri(18) = "foi"
                    ' The row is taken again after c moved, so this answer is drawn one row lower
                    ' and leaves a blank row above it.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Como é teu sono? " + comodorm.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If
        '12
        If Not c > 65 Then
            ' Section 19 starts only while c is at most 65. It uses up to 3 rows, so it ends by
            ' row 68.
            acabou(19) = "sim"
            If (sonh.Text <> "" Or comosaosonhos.Text <> "") AndAlso pri(19) <> "foi" Then

                ' With both answers filled and a start at row 30: row 30 is blank, "Sonha?" goes
                ' on row 31, the dream description on row 32, and c ends at 33.
                If sonh.Text <> "" Then
                    parouno = "19"

                    pri(19) = "foi"
                    ' c is advanced before the row is taken, so a blank row precedes this answer.
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Sonha? " + sonh.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
                ' If the first answer was empty, this one goes on the section's first row, with no
                ' blank row before it, and c advances by one.
                If comosaosonhos.Text <> "" Then
                    parouno = "19"

                    pri(19) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Como são seus sonhos? " + comosaosonhos.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If
        '13

        If Not c > 67 Then
            ' Section 20 starts only while c is at most 67. It uses up to 4 rows, so it ends by
            ' row 71.
            acabou(20) = "sim"
            If (ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "") AndAlso pri(20) <> "foi" Then

                ' When this answer has text, the next answer shares its row, placed further right.
                If ComboBox14.Text <> "" Then
                    parouno = "20"

                    pri(20) = "foi"
                    ' Two advances around taking the row: the answer sits one row below a blank
                    ' row. The third advance after drawing leaves row c + 2 free.
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    e.Graphics.DrawString("Tem um bom apetite? " + ComboBox14.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If

                If ComboBox15.Text <> "" Then
                    parouno = "20"

                    pri(20) = "foi"
                    ' Drawn at page x 360 on the same row as the appetite answer, or on a row
                    ' of its own when that answer is empty. The 360 is measured from the page's
                    ' left edge, not from leftMargin.
                    If ComboBox14.Text = "" Then
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    ' c is not advanced here. When the appetite answer printed, its advances
                    ' already moved c past this shared row. When it did not, c moved just above.
                    e.Graphics.DrawString("Come muito? " + ComboBox15.Text, prim, Brushes.Black, 360, contalinha, New StringFormat())
                    linha += 20

                End If

                ' Example with all three answers and a start at row 30: the appetite answer and
                ' "Come muito?" share row 31, row 32 is blank, the digestion note is on row 33,
                ' and c ends at 34.
                If ComboBox16.Text <> "" Then
                    parouno = "20"

                    pri(20) = "foi"
                    ' This answer goes on the row after the one left free above.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Sobre apetite e digestão: " + ComboBox16.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If
        '14


        If Not c > 66 Then
            ' Section 21 starts only while c is at most 66. Same 4-row pattern as section 20, so
            ' it ends by row 70.
            acabou(21) = "sim"
            If (ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "") AndAlso pri(21) <> "foi" Then

                ' Same layout as the appetite section. The thirst answer and "Bebe muito líquido?"
                ' share a row, one blank row follows, then the note on thirst.
                If ComboBox17.Text <> "" Then
                    parouno = "21"

                    pri(21) = "foi"
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    e.Graphics.DrawString("Sente muita sede? " + ComboBox17.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If

                If ComboBox18.Text <> "" Then
                    parouno = "21"

                    pri(21) = "foi"
                    ' Page x 360, on the row of the thirst answer, or on its own row when that
                    ' answer is empty.
                    If ComboBox17.Text = "" Then
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    e.Graphics.DrawString("Bebe muito líquido? " + ComboBox18.Text, prim, Brushes.Black, 360, contalinha, New StringFormat())
                    linha += 20

                End If

                If ComboBox20.Text <> "" Then
                    parouno = "21"

                    pri(21) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Sobre a sede: " + ComboBox20.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If
        '15
        If Not c > 66 Then
            ' Section 22 starts only while c is at most 66. It uses up to 4 rows, so it ends by
            ' row 70.
            acabou(22) = "sim"
            If (ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "") AndAlso pri(22) <> "foi" Then

                ' Hearing uses the same three-part layout. Only the x of the second answer differs
                ' from sections 20, 21 and 23.
                If ComboBox22.Text <> "" Then
                    parouno = "22"

                    pri(22) = "foi"
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    e.Graphics.DrawString("Ouve bem? " + ComboBox22.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
                If senteouvidu.Text <> "" Then
                    parouno = "22"

                    pri(22) = "foi"
                    ' Offset is leftMargin + 360, so this answer sits further right than the x 360
                    ' used in sections 20, 21 and 23 by the width of the left margin.
                    If ComboBox22.Text = "" Then
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    e.Graphics.DrawString("Sente algo nos ouvidos? " + senteouvidu.Text, prim, Brushes.Black, leftMargin + 360, contalinha, New StringFormat())
                    linha += 20
                End If

                ' With only this third answer filled, it goes on the section's first row and c
                ' advances by one.
                If quesenteouvidos.Text <> "" Then
                    parouno = "22"

                    pri(22) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("O que sente nos ouvidos? " + quesenteouvidos.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If

        'DEFINO CONTALINHA = AO VALOR DA LINHA
        '16
        If Not c > 66 Then
            ' Section 23 starts only while c is at most 66. It uses up to 4 rows, so it ends by
            ' row 70.
            acabou(23) = "sim"
            If (ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "") AndAlso pri(23) <> "foi" Then

                ' Vision uses the same three-part layout as sections 20 and 21, with its second
                ' answer at page x 360.
                If ComboBox25.Text <> "" Then
                    parouno = "23"

                    pri(23) = "foi"
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    e.Graphics.DrawString("Enxerga bem? " + ComboBox25.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If

                If algoolhos.Text <> "" Then
                    parouno = "23"

                    pri(23) = "foi"
                    ' Page x 360, on the row of the vision answer, or on its own row when that
                    ' answer is empty.
                    If ComboBox25.Text = "" Then
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    e.Graphics.DrawString("Sente algo nos olhos? " + algoolhos.Text, prim, Brushes.Black, 360, contalinha, New StringFormat())
                    linha += 20
                End If

                If sentenosolhos.Text <> "" Then
                    parouno = "23"

                    pri(23) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("O que sente nos olhos? " + sentenosolhos.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1
                End If
            End If
        End If
        '17
        paradiminuir = 42
        ' Ten boxes are counted, the same ten tested in the condition below.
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
        ' Counted gate 42 + 10 − ticked, so speech findings end by row 53. Example: 2 ticked gives
        ' a gate of 50, a start at row 49 at the latest, and a last finding on row 52.
        If c < paradiminuir Then
            ' acabou(24) is set whenever the gate passes. With no box ticked nothing prints, but
            ' the entry still counts as reached for the completeness checks further down.
            acabou(24) = "sim"
            If (CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True) AndAlso pri(24) <> "foi" Then

                ' From here down to section 32 there is no inner pri check. The AndAlso term in
                ' the condition above is what prevents a second print.
                parouno = "24"

                pri(24) = "foi"
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Standard two-step layout: one row for the heading, then one row per ticked box,
                ' then one unused row.
                e.Graphics.DrawString("Fala:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Speech findings print in the order 87, 88, 90, 89, 91, 99, 100, 105, 102, 101.
                If CheckBox87.Checked = True Then
                    e.Graphics.DrawString("Fala incoerente", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox88.Checked = True Then
                    e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox90.Checked = True Then
                    e.Graphics.DrawString("Afonia súbita", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox89.Checked = True Then
                    e.Graphics.DrawString("Rouquidão", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox91.Checked = True Then
                    e.Graphics.DrawString("Chorosa, gemência", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox99.Checked = True Then
                    e.Graphics.DrawString("Fala muito e em voz alta ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox100.Checked = True Then
                    e.Graphics.DrawString("Fala pouco e em voz baixa", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox105.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz alta e forte ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox102.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz baixa e fraca ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox101.Checked = True Then
                    e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '18

        paradiminuir = 55
        ' Seventeen boxes are counted, one each, including CheckBox206, whose finding is split
        ' over two rows.
        If Me.CheckBox96.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox148.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox147.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox93.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox94.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox98.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox97.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox146.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox92.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox205.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox206.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox95.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox151.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox150.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox149.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox208.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox207.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        ' Counted gate 55 + 17 − ticked, so breathing findings end by row 73. CheckBox206 prints
        ' two rows but is counted once, so with it ticked the end can be row 74.
        If c < paradiminuir Then
            ' acabou(25) is set whenever the gate passes, whether or not any breathing box is
            ' ticked.
            acabou(25) = "sim"
            If (Me.CheckBox96.Checked = True Or Me.CheckBox148.Checked = True Or Me.CheckBox147.Checked = True Or Me.CheckBox93.Checked = True Or Me.CheckBox94.Checked = True Or Me.CheckBox98.Checked = True Or Me.CheckBox97.Checked = True Or Me.CheckBox146.Checked = True Or Me.CheckBox92.Checked = True Or Me.CheckBox205.Checked = True Or Me.CheckBox95.Checked = True Or Me.CheckBox151.Checked = True Or Me.CheckBox150.Checked = True Or Me.CheckBox149.Checked = True Or Me.CheckBox208.Checked = True Or Me.CheckBox207.Checked = True Or Me.CheckBox206.Checked = True) AndAlso pri(25) <> "foi" Then
                parouno = "25"

                pri(25) = "foi"
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1


                e.Graphics.DrawString("Respiração:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Breathing findings print in the order 96, 148, 147, 93, 94, 98, 97, 146, 92,
                ' 205, 206, 95, 151, 150, 149, 208, 207. This differs from the condition, where
                ' 206 comes last.
                If Me.CheckBox96.Checked = True Then
                    e.Graphics.DrawString("Respiração fraca", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox148.Checked = True Then
                    e.Graphics.DrawString("Respiração ruidosa ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox147.Checked = True Then
                    e.Graphics.DrawString("Respiração forte e ruidosa ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox93.Checked = True Then
                    e.Graphics.DrawString("Respiração forçada ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox94.Checked = True Then
                    e.Graphics.DrawString("Tosse seca ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox98.Checked = True Then
                    e.Graphics.DrawString("Tosse rouca ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox97.Checked = True Then
                    e.Graphics.DrawString("Tosse clara ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox146.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox92.Checked = True Then
                    e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox205.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                ' Example with CheckBox206 ticked alone: the heading is on row 40, the two halves
                ' of the finding are on rows 41 and 42, and c ends at 44.
                If Me.CheckBox206.Checked = True Then
                    e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                    ' DrawString at a point does not wrap; it lays text out on one line. This
                    ' finding is therefore split into two calls, and it takes two rows instead of
                    ' one.
                    e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox95.Checked = True Then
                    e.Graphics.DrawString("Falta de ar ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox151.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção fluida ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox150.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção branca ou amarela ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox149.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção esverdeada ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox208.Checked = True Then
                    e.Graphics.DrawString("Bronquite 'em crise'", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox207.Checked = True Then
                    e.Graphics.DrawString("Bronquite crônica", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '19
        paradiminuir = 42

        ' Eleven boxes are counted, matching the eleven in the condition below.
        If Me.CheckBox209.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox111.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox110.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox109.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox108.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox107.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox214.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox213.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox212.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox106.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox210.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Counted gate 42 + 11 − ticked, so stool findings end by row 54.
        If c < paradiminuir Then
            ' Example: 4 ticked boxes give a gate of 42 + 7 = 49. Starting at row 48, the heading
            ' is on 48, the findings on 49 to 52, and c ends at 54.
            acabou(26) = "sim"
            If (Me.CheckBox209.Checked = True Or Me.CheckBox111.Checked = True Or Me.CheckBox110.Checked = True Or Me.CheckBox109.Checked = True Or Me.CheckBox108.Checked = True Or Me.CheckBox107.Checked = True Or Me.CheckBox214.Checked = True Or Me.CheckBox213.Checked = True Or Me.CheckBox212.Checked = True Or Me.CheckBox106.Checked = True Or Me.CheckBox210.Checked = True) AndAlso pri(26) <> "foi" Then

                parouno = "26"

                pri(26) = "foi"

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Fezes:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Stool findings print in the order 209, 111, 110, 109, 108, 107, 214, 213, 212,
                ' 106, 210.
                If Me.CheckBox209.Checked = True Then
                    e.Graphics.DrawString("Fezes finas e consistentes ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox111.Checked = True Then
                    e.Graphics.DrawString("Diarréia com alimentos não digeridos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox110.Checked = True Then
                    e.Graphics.DrawString("Fezes retidas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox109.Checked = True Then
                    e.Graphics.DrawString("Fezes finas com água ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox108.Checked = True Then
                    e.Graphics.DrawString("Fezes com muco ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox107.Checked = True Then
                    e.Graphics.DrawString("Fezes secas e duras", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox214.Checked = True Then
                    e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox213.Checked = True Then
                    e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox212.Checked = True Then
                    e.Graphics.DrawString("Fezes pegajosas como gelatina ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox106.Checked = True Then
                    e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox210.Checked = True Then
                    e.Graphics.DrawString("Fezes vermelhas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '20
        paradiminuir = 42

        ' Ten boxes are counted, matching the ten in the condition below.
        If Me.CheckBox129.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox128.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox127.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox126.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox113.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox125.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox124.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox123.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox122.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox215.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Counted gate 42 + 10 − ticked, so urine findings end by row 53.
        If c < paradiminuir Then
            ' acabou(27) is set whenever the gate passes, even with no urine box ticked.
            acabou(27) = "sim"
            If (Me.CheckBox129.Checked = True Or Me.CheckBox128.Checked = True Or Me.CheckBox127.Checked = True Or Me.CheckBox126.Checked = True Or Me.CheckBox113.Checked = True Or Me.CheckBox125.Checked = True Or Me.CheckBox124.Checked = True Or Me.CheckBox123.Checked = True Or Me.CheckBox122.Checked = True Or Me.CheckBox215.Checked = True) AndAlso pri(27) <> "foi" Then

                parouno = "27"

                pri(27) = "foi"

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Urina:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Urine findings print in the order 129, 128, 127, 126, 113, 125, 124, 123, 122,
                ' 215.
                If Me.CheckBox129.Checked = True Then
                    e.Graphics.DrawString("Escura", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox128.Checked = True Then
                    e.Graphics.DrawString("Clara e abundante", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox127.Checked = True Then
                    e.Graphics.DrawString("Muita urina", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox126.Checked = True Then
                    e.Graphics.DrawString("Pouca urina", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox113.Checked = True Then
                    e.Graphics.DrawString("Urina escassa e amarela ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox125.Checked = True Then
                    e.Graphics.DrawString("Incontinência/solta ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox124.Checked = True Then
                    e.Graphics.DrawString("Com  sangue /retenção ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox123.Checked = True Then
                    e.Graphics.DrawString("Enurese noturna ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox122.Checked = True Then
                    e.Graphics.DrawString("Noctúria", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox215.Checked = True Then
                    e.Graphics.DrawString("Hematúria", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '21
        paradiminuir = 56

        ' Fifteen boxes are counted, matching the fifteen tested in the condition below.
        If Me.CheckBox137.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox136.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox249.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox130.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox132.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox133.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox218.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox135.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox221.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox220.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox219.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox223.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox224.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox225.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox211.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Counted gate 56 + 15 − ticked, so menstruation findings end by row 72.
        If c < paradiminuir Then
            ' acabou(28) is set whenever the gate passes, whether or not a menstruation box is
            ' ticked.
            acabou(28) = "sim"
            If (Me.CheckBox137.Checked = True Or Me.CheckBox136.Checked = True Or Me.CheckBox249.Checked = True Or Me.CheckBox130.Checked = True Or Me.CheckBox132.Checked = True Or Me.CheckBox133.Checked = True Or Me.CheckBox218.Checked = True Or Me.CheckBox135.Checked = True Or Me.CheckBox221.Checked = True Or Me.CheckBox220.Checked = True Or Me.CheckBox219.Checked = True Or Me.CheckBox223.Checked = True Or Me.CheckBox224.Checked = True Or Me.CheckBox225.Checked = True Or Me.CheckBox211.Checked = True) AndAlso pri(28) <> "foi" Then
                parouno = "28"

                pri(28) = "foi"

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Menstruação:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Menstruation findings print in the order 137, 136, 249, 130, 132, 133, 218, 135,
                ' 221, 220, 219, 223, 224, 225, 211.
                If Me.CheckBox137.Checked = True Then
                    e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox136.Checked = True Then
                    e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox249.Checked = True Then
                    e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox130.Checked = True Then
                    e.Graphics.DrawString("Hipomenorréia", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox132.Checked = True Then
                    e.Graphics.DrawString("Amenorréia ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If


                If Me.CheckBox133.Checked = True Then
                    e.Graphics.DrawString("Dismenorréia 'cólicas'", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox218.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox135.Checked = True Then
                    e.Graphics.DrawString("Metrorragia, irregular ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox221.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox220.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox219.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox223.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox224.Checked = True Then
                    e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox225.Checked = True Then
                    e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox211.Checked = True Then
                    e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '22
        paradiminuir = 67
        ' Five boxes are counted, so the gate runs from 67 with all five ticked to 72 with none
        ' ticked.
        If Me.CheckBox227.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox226.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox228.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox222.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox131.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Counted gate 67 + 5 − ticked, so leucorrhea findings end by row 73.
        If c < paradiminuir Then
            ' Example: 2 ticked boxes give a gate of 70. A start at row 69 puts the heading on 69
            ' and the findings on 70 and 71, and c ends at 73.
            acabou(29) = "sim"
            If (Me.CheckBox227.Checked = True Or Me.CheckBox226.Checked = True Or Me.CheckBox228.Checked = True Or Me.CheckBox222.Checked = True Or Me.CheckBox131.Checked = True) AndAlso pri(29) <> "foi" Then
                parouno = "29"

                pri(29) = "foi"
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Leucorréia:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Leucorrhea findings print in the order 227, 226, 228, 222, 131.
                If Me.CheckBox227.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox226.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox228.Checked = True Then
                    e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox222.Checked = True Then
                    e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox131.Checked = True Then
                    e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '23
        paradiminuir = 63
        ' Nine boxes are counted, matching the nine tested in the condition below.
        If Me.CheckBox232.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox231.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox230.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox229.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox216.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox235.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox234.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox233.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox217.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Counted gate 63 + 9 − ticked, so hiccup, belching and vomit findings end by row 73.
        If c < paradiminuir Then
            ' acabou(30) is set whenever the gate passes, even with nothing to print.
            acabou(30) = "sim"
            If (Me.CheckBox232.Checked = True Or Me.CheckBox231.Checked = True Or Me.CheckBox230.Checked = True Or Me.CheckBox229.Checked = True Or Me.CheckBox216.Checked = True Or Me.CheckBox235.Checked = True Or Me.CheckBox234.Checked = True Or Me.CheckBox233.Checked = True Or Me.CheckBox217.Checked = True) AndAlso pri(30) <> "foi" Then
                parouno = "30"

                pri(30) = "foi"
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Soluço, arroto e vômito:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Findings print in the order 232, 231, 230, 229, 216, 235, 234, 233, 217:
                ' hiccups, then belching, then vomit.
                If Me.CheckBox232.Checked = True Then
                    e.Graphics.DrawString("Soluço ruidoso e forte ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox231.Checked = True Then
                    e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox230.Checked = True Then
                    e.Graphics.DrawString("Arroto com cheiro ácido ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox229.Checked = True Then
                    e.Graphics.DrawString("Arroto com som alto ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox216.Checked = True Then
                    e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox235.Checked = True Then
                    e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox234.Checked = True Then
                    e.Graphics.DrawString("Vômito amarelo de sabor amargo ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox233.Checked = True Then
                    e.Graphics.DrawString("Vômito ácido e fétido ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox217.Checked = True Then
                    e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '24
        paradiminuir = 66

        ' Six boxes are counted, so the gate runs from 66 with all ticked to 72 with none ticked.
        If Me.CheckBox241.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox240.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox239.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox238.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox237.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox236.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Counted gate 66 + 6 − ticked, so smell findings end by row 73.
        If c < paradiminuir Then
            ' Example: 1 ticked box gives a gate of 71. A start at row 70 puts the heading on 70
            ' and the finding on 71, and c ends at 73.
            acabou(31) = "sim"
            If (Me.CheckBox241.Checked = True Or Me.CheckBox240.Checked = True Or Me.CheckBox239.Checked = True Or Me.CheckBox238.Checked = True Or Me.CheckBox237.Checked = True Or Me.CheckBox236.Checked = True) AndAlso pri(31) <> "foi" Then

                parouno = "31"

                pri(31) = "foi"

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1
                e.Graphics.DrawString("Olfação:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Smell findings print in the order 241, 240, 239, 238, 237, 236.
                If Me.CheckBox241.Checked = True Then
                    e.Graphics.DrawString("Hálito fétido na boca", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox240.Checked = True Then
                    e.Graphics.DrawString("Hálito ácido ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If Me.CheckBox239.Checked = True Then
                    e.Graphics.DrawString("Cheiro de peixe ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox238.Checked = True Then
                    e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox237.Checked = True Then
                    e.Graphics.DrawString("Flatulência fétida ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox236.Checked = True Then
                    e.Graphics.DrawString("Catarro com sangue com cheiro fétido", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If
        '25
        paradiminuir = 42
        ' Six boxes are counted, so this gate runs from 42 with all ticked to 48 with none ticked.
        If Me.CheckBox245.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox242.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox204.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox243.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox244.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox251.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Counted gate 42 + 6 − ticked, so vertigo findings end by row 49. CheckBox245 prints two
        ' rows but is counted once, so with it ticked the end can be row 50.
        If c < paradiminuir Then
            ' acabou(32) is set whenever the gate passes, whether or not a vertigo box is ticked.
            acabou(32) = "sim"
            If (Me.CheckBox245.Checked = True Or Me.CheckBox242.Checked = True Or Me.CheckBox204.Checked = True Or Me.CheckBox243.Checked = True Or Me.CheckBox244.Checked = True Or Me.CheckBox251.Checked = True) AndAlso pri(32) <> "foi" Then

                parouno = "32"

                pri(32) = "foi"

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Vertigens:", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Example with CheckBox245 ticked alone: the heading is on row 40, the two halves
                ' on rows 41 and 42, and c ends at 44.
                If Me.CheckBox245.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                    ' Second half of the CheckBox245 text on its own row, for the same no-wrap
                    ' reason as the split breathing finding.
                    e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox242.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If


                If Me.CheckBox204.Checked = True Then
                    e.Graphics.DrawString("Tontura crônica com inicio gradual", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox243.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox244.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If Me.CheckBox251.Checked = True Then
                    e.Graphics.DrawString("Tontura aguda e forte com inicio subito", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
            End If
        End If

        '26
        If Not c > 66 Then
            ' Section 33 starts only while c is at most 66. Answer plus blank row, and the same
            ' for the duration, so it ends by row 70.
            acabou(33) = "sim"
            ' And evaluates both sides; the inner check below repeats the pri(33) test.
            If ComboBox31.Text <> "" And Not pri(33) = "foi" Then

                If pri(33) <> "foi" Then
                    parouno = "33"

                    pri(33) = "foi"
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' The pregnancy answer takes its row plus one blank row.
                    e.Graphics.DrawString("Está grávida? " + ComboBox31.Text, prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                    c = c + 1

                    ' The duration prints only inside the pregnancy block, so it needs a pregnancy
                    ' answer as well as text of its own.
                    If TextBox20.Text <> "" Then
                        parouno = "33"

                        pri(33) = "foi"
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                        c = c + 1

                        ' The duration is drawn at page x 300, measured from the page edge, not
                        ' from leftMargin. It sits on its own row below a blank one, and another
                        ' blank row follows it.
                        e.Graphics.DrawString("Quanto tempo? " + TextBox20.Text, prim, Brushes.Black, 300, contalinha, New StringFormat())
                        linha += 20
                        c = c + 1
                    End If
                End If

            End If
        End If
        '27
        'sintomas
        If Not c > 64 Then
            ' Once the symptoms have printed, later calls skip this whole block, including its two
            ' advances of c and the row-9 floor.
            If Not pri(34) = "foi" Then

                sa2 = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
                ' Section 34 starts only while c is at most 64 and only if it has not printed yet.
                ' The row for the symptoms text is taken between two advances of c.
                c += 1
                ' linhaX is left out of this y. While linhaX is 0, that gives the same value as
                ' the other rows.
                contalinha = c * Prim.GetHeight(e.Graphics)
                c += 1
                ' If little has printed so far, c jumps to row 9. Rows claimed after this point
                ' are never above row 9, but the symptoms text uses the row taken before the jump.
                If c < 9 Then
                    c = 9
                End If
                ' As with section 11, acabou(34) is set only inside the pri check. After the
                ' symptoms print once, later calls leave this entry as it was.
                acabou(34) = "sim"
                ' With an empty symptoms list nothing is drawn and pri(34) stays unset, but the
                ' two advances and the row-9 floor above still apply.
                If sintomaspaciente.Items.Count <> 0 Then

                    parouno = "34"

                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""
                    ' An empty first item leaves the string starting with ", ", as in section 7.
                    ' Items(0) is read only after the count was checked above.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If
                    For i As Integer = 1 To sintomaspaciente.Items.Count - 1

                        unun = unun + ", " + sintomaspaciente.Items(i).SubItems(0).Text

                    Next

                    unir.Text = unun
                    ' Example: starting from c at 30, the text goes on row 31, the two advances
                    ' bring c to 32, and here c reaches 43 before the length estimate is added.
                    c = c + 1
                    ' Eleven rows are claimed below the start of the symptoms text before the
                    ' length estimate is added.
                    c = c + 10
                    ' Unlike the pain list, the symptoms text gets no extra drop below its row.
                    sal1 = New RectangleF(e.MarginBounds.Left, contalinha, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Outros sintomas: " + unir.Text, Prim, sa1, gf, 50, 15)
                    e.Graphics.DrawString("Outros sintomas: " + unir.Text, Prim, Brushes.Black, sal1, gf)
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    ' Here the estimate is one row less than Int(length / 90), or 2 rows for lists
                    ' under 90 characters. Example: 300 characters add Int(300 / 90) − 1 = 2.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Lists of 90 to 179 characters add Int(1) − 1 = 0 rows, fewer than the 2
                        ' rows added for shorter lists.
                        c = c + Int(Len(unir.Text) / 90) - 1
                    Else
                        c = c + 2
                    End If
                End If
                ' Cleared whether or not a symptoms list was drawn.
                unir.Text = ""
            End If
        End If
        '28
        paradiminuir = 25
        ' Twenty-six boxes are counted, so the face gate is 25 + 26 − ticked = 51 − ticked.
        ' Example: 5 ticked gives a gate of 46, so the face block can start no later than row 45.
        If Me.CheckBox67.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox66.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox65.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox70.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox69.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox68.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox73.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox72.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox71.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox76.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox75.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox74.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox79.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox78.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox77.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox84.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox83.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox82.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox81.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox86.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox85.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox256.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.CheckBox255.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox254.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox253.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.CheckBox80.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Sections 35, 36 and 37 (face, tongue and eye) all sit inside this gate. When the face
        ' gate fails, the tongue and eye gates are never evaluated and acabou(36) and acabou(37)
        ' stay as they were. That in turn keeps ar at "nao" below.
        If c < paradiminuir Then

            ' Same row-9 floor as the symptoms section. The face block never starts higher than
            ' row 9 even on a nearly empty page.
            If c < 9 Then
                c = 9
            End If
            ' acabou(35) is set whenever the face gate passes, before the tongue and eye gates are
            ' reached.
            acabou(35) = "sim"
            ' The condition lists the same 26 boxes as the count above. Example: with 5 face
            ' findings and a heading on row 45, soma pads c to 69. That is past both the tongue
            ' gate, at most 50, and the eye gate, at most 51, so neither prints on this call.
            If (Me.CheckBox67.Checked = True Or Me.CheckBox66.Checked = True Or Me.CheckBox65.Checked = True Or Me.CheckBox70.Checked = True Or Me.CheckBox253.Checked = True Or Me.CheckBox254.Checked = True Or Me.CheckBox255.Checked = True Or Me.CheckBox256.Checked = True Or Me.CheckBox69.Checked = True Or Me.CheckBox68.Checked = True Or Me.CheckBox73.Checked = True Or Me.CheckBox72.Checked = True Or Me.CheckBox71.Checked = True Or Me.CheckBox76.Checked = True Or Me.CheckBox75.Checked = True Or Me.CheckBox74.Checked = True Or Me.CheckBox79.Checked = True Or Me.CheckBox78.Checked = True Or Me.CheckBox77.Checked = True Or Me.CheckBox84.Checked = True Or Me.CheckBox83.Checked = True Or Me.CheckBox82.Checked = True Or Me.CheckBox81.Checked = True Or Me.CheckBox86.Checked = True Or Me.CheckBox85.Checked = True Or Me.CheckBox80.Checked = True) AndAlso pri(35) <> "foi" Then
                ' soma reserves 24 rows from the face heading for the picture drawn beside the
                ' list. A short list is padded to that height, so the next section starts below
                ' the picture. Example: heading at row 20 with 5 findings ends at row 27 and c is
                ' raised to 44.
                Dim soma As Integer = c + 24
                ' The heading row is the one taken before the first advance, so the face picture
                ' and "Fisiognomonia:" share it.
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1
                pri(35) = "foi"
                ' The picture's top edge is on the heading's row, 300 units right of the margin.
                ' The heading and findings are drawn to its left on the same rows.
                Using imgFace As Image = My.Resources.face
                    ' Using disposes the picture right after it is drawn. The resource is fetched
                    ' again on each call.
                    e.Graphics.DrawImage(imgFace, leftMargin + 300, contalinha)
                End Using

                ' The heading uses the 10-point underlined font, but the row height stays Prim's
                ' 9-point height.
                e.Graphics.DrawString("Fisiognomonia:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Face findings are listed under the heading at the left margin, on the rows
                ' beside the picture.
                If CheckBox67.Checked = True Then
                    e.Graphics.DrawString("Região 1 com edema", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                ' Printing order differs from the counting order. The four boxes 253 to 256 print
                ' right after CheckBox70 and before the region 6 findings.
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If

                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If


                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                ' CheckBox80 prints between the region 10 finding and the two ear findings.
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    c = c + 1
                End If
                ' Padding to soma keeps the face picture from being overlapped when few findings
                ' are ticked.
                If c < soma Then
                    c = soma
                End If

            End If
            ' paradiminuir is reused for the tongue gate. The face gate has already been tested,
            ' so its value is no longer needed.
            paradiminuir = 3
            ' Forty-seven boxes are counted, so the tongue gate is 50 − ticked. If the face block
            ' printed, c is at least 9 + 24 = 33, so the tongue can follow on the same call only
            ' when 16 or fewer tongue boxes are ticked.
            If Me.CheckBox4.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox3.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox21.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox20.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox32.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox62.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox33.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox35.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox34.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox25.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox24.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox31.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox23.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox22.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox29.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox28.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox27.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox26.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox30.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox53.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox52.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox51.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox50.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox41.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox37.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox36.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox49.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox48.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox39.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox47.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox46.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox61.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox60.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox59.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox58.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox45.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox42.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox38.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox57.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox56.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox43.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox55.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox54.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If

            If Me.CheckBox64.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox63.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox40.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox44.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            ' Tongue gate: 3 plus one per unticked box in the list above, so the base of 3 is
            ' offset by the long list. It is evaluated only when the face gate passed.
            If c < paradiminuir Then

                ' acabou(36) is set whenever the tongue gate passes, even with no tongue box
                ' ticked.
                acabou(36) = "sim"
                ' The condition tests the same 47 boxes as the count above, in a different order.
                If (Me.CheckBox4.Checked = True Or Me.CheckBox3.Checked = True Or Me.CheckBox21.Checked = True Or Me.CheckBox23.Checked = True Or Me.CheckBox20.Checked = True Or Me.CheckBox24.Checked = True Or Me.CheckBox32.Checked = True Or Me.CheckBox35.Checked = True Or Me.CheckBox22.Checked = True Or Me.CheckBox25.Checked = True Or Me.CheckBox62.Checked = True Or Me.CheckBox31.Checked = True Or Me.CheckBox34.Checked = True Or Me.CheckBox33.Checked = True Or Me.CheckBox29.Checked = True Or Me.CheckBox28.Checked = True Or Me.CheckBox27.Checked = True Or Me.CheckBox26.Checked = True Or Me.CheckBox30.Checked = True Or Me.CheckBox49.Checked = True Or Me.CheckBox50.Checked = True Or Me.CheckBox51.Checked = True Or Me.CheckBox36.Checked = True Or Me.CheckBox52.Checked = True Or Me.CheckBox41.Checked = True Or Me.CheckBox37.Checked = True Or Me.CheckBox53.Checked = True Or Me.CheckBox40.Checked = True Or Me.CheckBox48.Checked = True Or Me.CheckBox39.Checked = True Or Me.CheckBox47.Checked = True Or Me.CheckBox46.Checked = True Or Me.CheckBox61.Checked = True Or Me.CheckBox60.Checked = True Or Me.CheckBox55.Checked = True Or Me.CheckBox58.Checked = True Or Me.CheckBox44.Checked = True Or Me.CheckBox38.Checked = True Or Me.CheckBox42.Checked = True Or Me.CheckBox59.Checked = True Or Me.CheckBox57.Checked = True Or Me.CheckBox56.Checked = True Or Me.CheckBox43.Checked = True Or Me.CheckBox45.Checked = True Or Me.CheckBox54.Checked = True Or Me.CheckBox64.Checked = True Or Me.CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then

                    ' The heading and the picture share this row. The first finding goes two rows
                    ' lower.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    ' The heading claims two rows, one more than other headings, and sm is taken
                    ' after that. The tongue block therefore reserves 22 rows from its heading,
                    ' and a blank row separates the heading from the first finding.
                    c = c + 2
                    pri(36) = "foi"
                    Dim sm As Integer = c + 20
                    ' Tongue picture on the heading's row, 240 units right of the margin.
                    Using imgLingua As Image = My.Resources.lingua2
                        ' The tongue picture is placed at leftMargin + 240, closer to the text
                        ' than the face picture's 300.
                        e.Graphics.DrawImage(imgLingua, leftMargin + 240, contalinha)
                    End Using
                    ' Example: a heading on row 40 with 6 findings puts them on rows 42 to 47, and
                    ' c is then padded from 49 up to sm = 62.
                    e.Graphics.DrawString("Língua:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If


                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    ' Same padding rule as the face block, so the tongue picture is not overlapped
                    ' by the next section.
                    If c < sm Then
                        c = sm
                    End If
                End If
            End If
            '29
            paradiminuir = 33

            ' The eye gate is evaluated even when the tongue gate failed, as long as the face gate
            ' passed.
            If Me.CheckBox1.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox2.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox6.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox5.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox10.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox9.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox8.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox7.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox14.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox13.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox12.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox11.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox18.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox17.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox16.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox15.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If

            If Me.CheckBox19.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If
            If Me.CheckBox252.Checked = False Then
                paradiminuir = paradiminuir + 1
            End If

            ' Eye gate: 33 plus one per unticked box among the 18 listed, so 51 − ticked. It is
            ' evaluated only inside the face gate.
            If c < paradiminuir Then

                ' Row-9 floor again, so the eye picture never starts near the top of the page.
                If c < 9 Then
                    c = 9
                End If
                ' acabou(37) is set whenever the eye gate passes, with or without ticked boxes.
                acabou(37) = "sim"
                If (Me.CheckBox1.Checked = True Or Me.CheckBox2.Checked = True Or Me.CheckBox6.Checked = True Or Me.CheckBox5.Checked = True Or Me.CheckBox10.Checked = True Or Me.CheckBox9.Checked = True Or Me.CheckBox8.Checked = True Or Me.CheckBox7.Checked = True Or Me.CheckBox14.Checked = True Or Me.CheckBox13.Checked = True Or Me.CheckBox12.Checked = True Or Me.CheckBox11.Checked = True Or Me.CheckBox18.Checked = True Or Me.CheckBox17.Checked = True Or Me.CheckBox16.Checked = True Or Me.CheckBox15.Checked = True Or Me.CheckBox19.Checked = True Or Me.CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then

                    ' The heading row is taken before c jumps ahead, so the picture and the
                    ' heading sit on the same row.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    pri(37) = "foi"
                    Dim olho2 As Integer = c + 11
                    ' Eye picture on the heading's row, 150 units right of the margin. The heading
                    ' is drawn on that same row.
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        e.Graphics.DrawImage(imgIris, leftMargin + 150, contalinha)
                    End Using
                    ' c jumps 14 rows so that the "Sinais dos olhos" line and the findings start
                    ' below the eye picture, not beside it.
                    c = c + 14

                    ' The heading is drawn at the left margin on the picture's row, after c has
                    ' already moved past the picture.
                    e.Graphics.DrawString("Olho segundo a MTC:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' Example: a heading on row 20 puts "Sinais dos olhos:" on row 34 and the
                    ' first sign on row 35; with 4 signs, c ends at 40.
                    e.Graphics.DrawString("Sinais dos olhos:", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' Eye signs print in the order 1, 2, 6, 5, 10, 9, 8, 7, 14, 13, 12, 11, 18,
                    ' 17, 16, 15, 19, 252.
                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If

                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If
        End If

        paradiminuir = 56

        ' Each point is a pair of buttons, the first printed as "superficial" and the second as
        ' "profundo". A pair counts as answered when either button is checked.
        If Me.RadioButton86.Checked = False And Me.RadioButton87.Checked = False Then
            ' Twelve pairs are counted, so the gate runs from 56 with every pair answered to 68
            ' with none answered.
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton88.Checked = False And Me.RadioButton89.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton90.Checked = False And Me.RadioButton91.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton92.Checked = False And Me.RadioButton93.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton94.Checked = False And Me.RadioButton95.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton96.Checked = False And Me.RadioButton97.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton98.Checked = False And Me.RadioButton99.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton100.Checked = False And Me.RadioButton101.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton102.Checked = False And Me.RadioButton103.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton104.Checked = False And Me.RadioButton105.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton106.Checked = False And Me.RadioButton107.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton108.Checked = False And Me.RadioButton109.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Palpation gate: 56 plus one per point pair with neither button chosen, so 68 − pairs
        ' answered. Each answered pair prints one row after a two-row heading, so the block ends
        ' by row 69.
        If c < paradiminuir Then
            ' acabou(38) is set whenever the gate passes, even when no button is checked.
            acabou(38) = "sim"
            ' The condition tests all 24 buttons separately, so any single checked button is
            ' enough for the heading to print.
            If (Me.RadioButton86.Checked = True Or Me.RadioButton87.Checked = True Or Me.RadioButton88.Checked = True Or Me.RadioButton89.Checked = True Or Me.RadioButton90.Checked = True Or Me.RadioButton91.Checked = True Or Me.RadioButton92.Checked = True Or Me.RadioButton93.Checked = True Or Me.RadioButton94.Checked = True Or Me.RadioButton95.Checked = True Or Me.RadioButton96.Checked = True Or Me.RadioButton97.Checked = True Or Me.RadioButton98.Checked = True Or Me.RadioButton99.Checked = True Or Me.RadioButton100.Checked = True Or Me.RadioButton101.Checked = True Or Me.RadioButton102.Checked = True Or Me.RadioButton103.Checked = True Or Me.RadioButton104.Checked = True Or Me.RadioButton105.Checked = True Or Me.RadioButton106.Checked = True Or Me.RadioButton107.Checked = True Or Me.RadioButton108.Checked = True Or Me.RadioButton109.Checked = True) AndAlso pri(38) <> "foi" Then
                pri(38) = "foi"
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' The heading uses subtitu, and the first point goes on the very next row with no
                ' blank row between them.
                e.Graphics.DrawString("Palpação pontos Xi:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' The Else prints "profundo". It is reached only when the pair test passed and the
                ' first button is clear, so the second button is the checked one.
                If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("P6 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                ' Points print in the fixed order P6, PC4, C6, BP8, F6, R5, IG7, TA7, ID6, E34,
                ' VB36, B63; each answered pair adds exactly one row.
                If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("C6 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("F6 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If


                If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("R5 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("E34 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B63 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                        c = c + 1
                    End If
                End If
            End If
        End If


        paradiminuir = 56

        ' Pairs are not in numeric button order. Each pair is tested as the same two buttons in
        ' the count, the condition and the print blocks.
        If Me.RadioButton61.Checked = False And Me.RadioButton63.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton62.Checked = False And Me.RadioButton64.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton65.Checked = False And Me.RadioButton66.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton68.Checked = False And Me.RadioButton69.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton76.Checked = False And Me.RadioButton77.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton74.Checked = False And Me.RadioButton75.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton72.Checked = False And Me.RadioButton73.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton70.Checked = False And Me.RadioButton71.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton84.Checked = False And Me.RadioButton85.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton82.Checked = False And Me.RadioButton83.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton80.Checked = False And Me.RadioButton81.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton78.Checked = False And Me.RadioButton79.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Same counted gate as the Xi palpation: 68 − pairs answered, ending by row 69.
        If c < paradiminuir Then
            ' acabou(39) is set whenever the gate passes, with or without a checked button.
            acabou(39) = "sim"
            If (Me.RadioButton61.Checked = True Or Me.RadioButton63.Checked = True Or Me.RadioButton62.Checked = True Or Me.RadioButton64.Checked = True Or Me.RadioButton65.Checked = True Or Me.RadioButton66.Checked = True Or Me.RadioButton68.Checked = True Or Me.RadioButton69.Checked = True Or Me.RadioButton76.Checked = True Or Me.RadioButton77.Checked = True Or Me.RadioButton74.Checked = True Or Me.RadioButton75.Checked = True Or Me.RadioButton72.Checked = True Or Me.RadioButton73.Checked = True Or Me.RadioButton70.Checked = True Or Me.RadioButton71.Checked = True Or Me.RadioButton84.Checked = True Or Me.RadioButton85.Checked = True Or Me.RadioButton82.Checked = True Or Me.RadioButton83.Checked = True Or Me.RadioButton80.Checked = True Or Me.RadioButton81.Checked = True Or Me.RadioButton78.Checked = True Or Me.RadioButton79.Checked = True) AndAlso pri(39) <> "foi" Then
                pri(39) = "foi"
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Palpação pontos Shu:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Shu points print in the order B13, B14, B15, B20, B18, B23, B25, B22, B27, B21,
                ' B19, B28.
                If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B13 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B14 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B15 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B20 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B18 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B23 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B25 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B22 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B27 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B21 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B19 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("B28 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If
        End If
        paradiminuir = 56

        ' Twelve Mo pairs are counted, giving a gate from 56 to 68 as for the Xi and Shu points.
        If Me.RadioButton128.Checked = False And Me.RadioButton129.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton130.Checked = False And Me.RadioButton131.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton132.Checked = False And Me.RadioButton133.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton152.Checked = False And Me.RadioButton153.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If


        If Me.RadioButton154.Checked = False And Me.RadioButton155.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton156.Checked = False And Me.RadioButton157.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton158.Checked = False And Me.RadioButton159.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton160.Checked = False And Me.RadioButton161.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton162.Checked = False And Me.RadioButton163.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton164.Checked = False And Me.RadioButton165.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton166.Checked = False And Me.RadioButton167.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton168.Checked = False And Me.RadioButton169.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Same counted gate for the Mo points: 68 − pairs answered, ending by row 69.
        If c < paradiminuir Then
            ' acabou(40) is set whenever this gate passes, even when no Mo button is checked.
            acabou(40) = "sim"
            If (Me.RadioButton128.Checked = True Or Me.RadioButton129.Checked = True Or Me.RadioButton130.Checked = True Or Me.RadioButton131.Checked = True Or Me.RadioButton132.Checked = True Or Me.RadioButton133.Checked = True Or Me.RadioButton152.Checked = True Or Me.RadioButton153.Checked = True Or Me.RadioButton154.Checked = True Or Me.RadioButton155.Checked = True Or Me.RadioButton156.Checked = True Or Me.RadioButton157.Checked = True Or Me.RadioButton158.Checked = True Or Me.RadioButton159.Checked = True Or Me.RadioButton160.Checked = True Or Me.RadioButton161.Checked = True Or Me.RadioButton162.Checked = True Or Me.RadioButton163.Checked = True Or Me.RadioButton164.Checked = True Or Me.RadioButton165.Checked = True Or Me.RadioButton166.Checked = True Or Me.RadioButton167.Checked = True Or Me.RadioButton168.Checked = True Or Me.RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                pri(40) = "foi"

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Palpação pontos Mo:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                ' Mo points print in the order P1, VC17, VC14, F13, F14, VB25, E25, VC5, VC4,
                ' VC12, VB24, VC3.
                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                        c = c + 1
                    End If
                End If
            End If
        End If

        '30
        paradiminuir = 59

        ' Six strength pairs are counted, one per organ, so the gate runs from 59 with all six
        ' chosen to 65 with none chosen.
        If Me.RadioButton1.Checked = False And Me.RadioButton2.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton8.Checked = False And Me.RadioButton9.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton10.Checked = False And Me.RadioButton11.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton23.Checked = False And Me.RadioButton24.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If


        If Me.RadioButton21.Checked = False And Me.RadioButton22.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton19.Checked = False And Me.RadioButton20.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Only the six strength pairs are counted: 59 + 6 − pairs with a strength chosen. The
        ' beat-count buttons do not move the gate.
        If c < paradiminuir Then
            ' acabou(41) is set whenever the gate passes, even when no pulse button is checked.
            acabou(41) = "sim"
            ' The condition also accepts the beat-count buttons alone. With only a count button
            ' checked, the heading prints but no organ row follows, because every row needs a
            ' strength as well.
            If (Me.RadioButton1.Checked = True Or Me.RadioButton2.Checked = True Or Me.RadioButton4.Checked = True Or Me.RadioButton5.Checked = True Or Me.RadioButton6.Checked = True Or Me.RadioButton8.Checked = True Or Me.RadioButton9.Checked = True Or Me.RadioButton14.Checked = True Or Me.RadioButton15.Checked = True Or Me.RadioButton13.Checked = True Or Me.RadioButton10.Checked = True Or Me.RadioButton11.Checked = True Or Me.RadioButton7.Checked = True Or Me.RadioButton12.Checked = True Or Me.RadioButton3.Checked = True Or Me.RadioButton23.Checked = True Or Me.RadioButton24.Checked = True Or Me.RadioButton29.Checked = True Or Me.RadioButton30.Checked = True Or Me.RadioButton28.Checked = True Or Me.RadioButton21.Checked = True Or Me.RadioButton22.Checked = True Or Me.RadioButton26.Checked = True Or Me.RadioButton27.Checked = True Or Me.RadioButton25.Checked = True Or Me.RadioButton19.Checked = True Or Me.RadioButton20.Checked = True Or Me.RadioButton17.Checked = True Or Me.RadioButton18.Checked = True Or Me.RadioButton16.Checked = True) AndAlso pri(41) <> "foi" Then
                pri(41) = "foi"
                ' A blank row precedes the pulse heading, because c is advanced both before and
                ' after its row is taken.
                c = c + 1
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1
                ' The heading is drawn at a point in subtitu, so it stays on one line and is not
                ' wrapped.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                linha += 20

                ' Each organ row needs both a strength (pleno/forte or fino/fraco) and one of
                ' three beat-count buttons. Every ticked combination prints its own row at c
                ' before c advances.
                If Me.RadioButton1.Checked = True And Me.RadioButton4.Checked = True Then
                    ' Organ rows take their y straight from c and advance after drawing, so no
                    ' unused row is left after the last one. Example: a start at row 50 with three
                    ' organ rows gives row 50 blank, the heading on 51, organs on 52 to 54, and c
                    ' ending at 55.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton1.Checked = True And Me.RadioButton5.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton1.Checked = True And Me.RadioButton6.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                If Me.RadioButton2.Checked = True And Me.RadioButton4.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton2.Checked = True And Me.RadioButton5.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton2.Checked = True And Me.RadioButton6.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                ' Gallbladder pairs strength buttons 8 and 9 with count buttons 14, 15 and 13, in
                ' that order of more than five, four to five, and fewer than four beats.
                If Me.RadioButton8.Checked = True And Me.RadioButton14.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton8.Checked = True And Me.RadioButton15.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton8.Checked = True And Me.RadioButton13.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton9.Checked = True And Me.RadioButton14.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton9.Checked = True And Me.RadioButton15.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton9.Checked = True And Me.RadioButton13.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                ' Bladder pairs strength buttons 10 and 11 with count buttons 7, 12 and 3.
                If Me.RadioButton10.Checked = True And Me.RadioButton7.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton10.Checked = True And Me.RadioButton12.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton10.Checked = True And Me.RadioButton3.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton11.Checked = True And Me.RadioButton7.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton11.Checked = True And Me.RadioButton12.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton11.Checked = True And Me.RadioButton3.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                ' Heart pairs strength buttons 23 and 24 with count buttons 29, 30 and 28.
                If Me.RadioButton23.Checked = True And Me.RadioButton29.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton23.Checked = True And Me.RadioButton30.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton23.Checked = True And Me.RadioButton28.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton24.Checked = True And Me.RadioButton29.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton24.Checked = True And Me.RadioButton30.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton24.Checked = True And Me.RadioButton28.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                ' Liver pairs strength buttons 21 and 22 with count buttons 26, 27 and 25.
                If Me.RadioButton21.Checked = True And Me.RadioButton26.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton21.Checked = True And Me.RadioButton27.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton21.Checked = True And Me.RadioButton25.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton22.Checked = True And Me.RadioButton26.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton22.Checked = True And Me.RadioButton27.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton22.Checked = True And Me.RadioButton25.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                ' Kidney pairs strength buttons 19 and 20 with count buttons 17, 18 and 16.
                If Me.RadioButton19.Checked = True And Me.RadioButton17.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton19.Checked = True And Me.RadioButton18.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton19.Checked = True And Me.RadioButton16.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton20.Checked = True And Me.RadioButton17.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton20.Checked = True And Me.RadioButton18.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton20.Checked = True And Me.RadioButton16.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
            End If
        End If

        paradiminuir = 59

        ' Six strength pairs are counted for the right-hand pulse, one per organ, giving the same
        ' 59 to 65 range as the left.
        If Me.RadioButton38.Checked = False And Me.RadioButton39.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton36.Checked = False And Me.RadioButton37.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton34.Checked = False And Me.RadioButton35.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton53.Checked = False And Me.RadioButton54.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If

        If Me.RadioButton51.Checked = False And Me.RadioButton52.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        If Me.RadioButton49.Checked = False And Me.RadioButton50.Checked = False Then
            paradiminuir = paradiminuir + 1
        End If
        ' Right-hand pulse uses the same gate as the left: 59 + 6 − strength pairs chosen.
        If c < paradiminuir Then
            ' acabou(42) is set whenever the gate passes, with or without checked buttons.
            acabou(42) = "sim"
            ' As on the left, a count button alone passes this test, but without a strength no
            ' organ row prints under the heading.
            If (Me.RadioButton38.Checked = True Or Me.RadioButton39.Checked = True Or Me.RadioButton44.Checked = True Or Me.RadioButton45.Checked = True Or Me.RadioButton43.Checked = True Or Me.RadioButton36.Checked = True Or Me.RadioButton37.Checked = True Or Me.RadioButton41.Checked = True Or Me.RadioButton42.Checked = True Or Me.RadioButton40.Checked = True Or Me.RadioButton34.Checked = True Or Me.RadioButton35.Checked = True Or Me.RadioButton32.Checked = True Or Me.RadioButton33.Checked = True Or Me.RadioButton31.Checked = True Or Me.RadioButton53.Checked = True Or Me.RadioButton54.Checked = True Or Me.RadioButton59.Checked = True Or Me.RadioButton60.Checked = True Or Me.RadioButton58.Checked = True Or Me.RadioButton51.Checked = True Or Me.RadioButton52.Checked = True Or Me.RadioButton56.Checked = True Or Me.RadioButton57.Checked = True Or Me.RadioButton55.Checked = True Or Me.RadioButton49.Checked = True Or Me.RadioButton50.Checked = True Or Me.RadioButton47.Checked = True Or Me.RadioButton48.Checked = True Or Me.RadioButton46.Checked = True) AndAlso pri(42) <> "foi" Then
                pri(42) = "foi"
                ' Blank row before the heading, as on the left-hand pulse.
                c = c + 1
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                linha += 20

                ' Large intestine pairs strength buttons 38 and 39 with count buttons 44, 45 and
                ' 43; the other organs follow the same three-count pattern with their own buttons.
                If Me.RadioButton38.Checked = True And Me.RadioButton44.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton38.Checked = True And Me.RadioButton45.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton38.Checked = True And Me.RadioButton43.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton39.Checked = True And Me.RadioButton44.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton39.Checked = True And Me.RadioButton45.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton39.Checked = True And Me.RadioButton43.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                If Me.RadioButton36.Checked = True And Me.RadioButton41.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton36.Checked = True And Me.RadioButton42.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton36.Checked = True And Me.RadioButton40.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton37.Checked = True And Me.RadioButton41.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton37.Checked = True And Me.RadioButton42.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton37.Checked = True And Me.RadioButton40.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                If Me.RadioButton34.Checked = True And Me.RadioButton32.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton34.Checked = True And Me.RadioButton33.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton34.Checked = True And Me.RadioButton31.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                If Me.RadioButton35.Checked = True And Me.RadioButton32.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton35.Checked = True And Me.RadioButton33.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton35.Checked = True And Me.RadioButton31.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                If Me.RadioButton53.Checked = True And Me.RadioButton59.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton53.Checked = True And Me.RadioButton60.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton53.Checked = True And Me.RadioButton58.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton54.Checked = True And Me.RadioButton59.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton54.Checked = True And Me.RadioButton60.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton54.Checked = True And Me.RadioButton58.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If

                If Me.RadioButton51.Checked = True And Me.RadioButton56.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton51.Checked = True And Me.RadioButton57.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton51.Checked = True And Me.RadioButton55.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton52.Checked = True And Me.RadioButton56.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton52.Checked = True And Me.RadioButton57.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton52.Checked = True And Me.RadioButton55.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton49.Checked = True And Me.RadioButton47.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton49.Checked = True And Me.RadioButton48.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton49.Checked = True And Me.RadioButton46.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If


                If Me.RadioButton50.Checked = True And Me.RadioButton47.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton50.Checked = True And Me.RadioButton48.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
                If Me.RadioButton50.Checked = True And Me.RadioButton46.Checked = True Then
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                End If
            End If
        End If

        ' A second place where the Mo palpation can print. It draws the same list only while
        ' pri(40) is still unset, and only while c is at most 55.
        If c <= 55 Then
            acabou(40) = "sim"
            If (Me.RadioButton128.Checked = True Or Me.RadioButton129.Checked = True Or Me.RadioButton130.Checked = True Or Me.RadioButton131.Checked = True Or Me.RadioButton132.Checked = True Or Me.RadioButton133.Checked = True Or Me.RadioButton152.Checked = True Or Me.RadioButton153.Checked = True Or Me.RadioButton154.Checked = True Or Me.RadioButton155.Checked = True Or Me.RadioButton156.Checked = True Or Me.RadioButton157.Checked = True Or Me.RadioButton158.Checked = True Or Me.RadioButton159.Checked = True Or Me.RadioButton160.Checked = True Or Me.RadioButton161.Checked = True Or Me.RadioButton162.Checked = True Or Me.RadioButton163.Checked = True Or Me.RadioButton164.Checked = True Or Me.RadioButton165.Checked = True Or Me.RadioButton166.Checked = True Or Me.RadioButton167.Checked = True Or Me.RadioButton168.Checked = True Or Me.RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                pri(40) = "foi"

                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                e.Graphics.DrawString("Palpação pontos Mo:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                c = c + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If

                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        c = c + 1
                    End If
                End If
            End If
        End If

        ' ar becomes "nao" at the first section from 7 to 41 whose acabou entry is not "sim".
        ' Everything from the diagnosis block onward requires ar = "sim". acabou is not local, so
        ' entries set by earlier calls also count.
        Dim ar As String = "sim", z As Integer
        ' ar starts as "sim", and the loop stops at the first entry not set. The range ends at 41,
        ' so the right-hand pulse's entry 42 does not hold back the diagnosis; the consent loop
        ' further down does include it.
        For z = 7 To 41
            If acabou(z) <> "sim" Then
                ar = "nao"
                Exit For
            End If
        Next

        '31

        paradiminuir = 49 - pontostratado.Items.Count
        ' The gate is 49 minus the number of treatment points, one row per point. Example: with 5
        ' points the closing block must start before row 44. The diagnosis and goal entries above
        ' the points are not counted in this gate.
        If c < paradiminuir And ar = "sim" Then

            ' acabou(44) is set whenever this gate passes, including on calls after the diagnosis
            ' has already printed.
            acabou(44) = "sim"
            ' Diagnosis, goals and planned treatment print together, once. Setting pri(44) is also
            ' what allows the auricular and chiropraxis blocks below to run.
            If pri(44) <> "foi" Then
                ' A blank row precedes the diagnosis block.
                c = c + 1
                ' A blank row is claimed first, so the diagnosis heading sits one row below
                ' wherever the previous section left c.
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                pri(44) = "foi"
                ' The diagnosis heading prints only if at least one of the three diagnosis fields
                ' has text. The goals and treatment below still run when all three are empty.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    ' The heading goes on the row just taken, and the first entry goes on the row
                    ' after it.
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    If DIAG.Text <> "" Then
                        ' Each entry is drawn into a margin-wide rectangle, so long text wraps.
                        sal1 = New RectangleF(e.MarginBounds.Left, contalinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG.Text, Prim, sa1, gf, 50, 15)
                        e.Graphics.DrawString("- " + DIAG.Text, Prim, Brushes.Black, sal1, gf)
                        linha += 20
                        ' Each of DIAG and DIAG2 gets a fixed 3 rows whatever its length;
                        ' DIAGYINYANG gets 2. Text that wraps past its rows runs into the next
                        ' entry.
                        c = c + 3
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    End If
                    If DIAG2.Text <> "" Then
                        sal1 = New RectangleF(e.MarginBounds.Left, contalinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG2.Text, Prim, sa1, gf, 50, 15)
                        e.Graphics.DrawString("- " + DIAG2.Text, Prim, Brushes.Black, sal1, gf)
                        linha += 20
                        c = c + 3
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        sal1 = New RectangleF(e.MarginBounds.Left, contalinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAGYINYANG.Text, Prim, sa1, gf, 50, 15)
                        e.Graphics.DrawString("- " + DIAGYINYANG.Text, Prim, Brushes.Black, sal1, gf)
                        linha += 20
                        ' Example: with all three diagnosis fields filled and the heading on row
                        ' 40, the entries land on rows 41, 44 and 47, and c ends at 49.
                        c = c + 2
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    End If
                End If
                ' A blank row separates the goals from the diagnosis, whether or not the diagnosis
                ' printed.
                c = c + 1
                contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                ' With the precedence shown, this reads obje1 or obje2 or (objeyinyang and ar). ar
                ' is already "sim" inside this block, so any non-empty goal prints the "Objetivo:"
                ' heading.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And ar = "sim" Then
                    e.Graphics.DrawString("Objetivo:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    If obje1.Text <> "" Then
                        sal1 = New RectangleF(e.MarginBounds.Left, contalinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje1.Text, Prim, sa1, gf, 50, 15)
                        e.Graphics.DrawString("- " + obje1.Text, Prim, Brushes.Black, sal1, gf)
                        linha += 20
                        ' Same fixed 3-row allowance per goal as for the diagnosis entries;
                        ' objeyinyang gets 2.
                        c = c + 3
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    End If
                    If obje2.Text <> "" Then
                        sal1 = New RectangleF(e.MarginBounds.Left, contalinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje2.Text, Prim, sa1, gf, 50, 15)
                        e.Graphics.DrawString("- " + obje2.Text, Prim, Brushes.Black, sal1, gf)
                        linha += 20
                        c = c + 3
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    End If
                    If objeyinyang.Text <> "" Then
                        sal1 = New RectangleF(e.MarginBounds.Left, contalinha, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + objeyinyang.Text, Prim, sa1, gf, 50, 15)
                        e.Graphics.DrawString("- " + objeyinyang.Text, Prim, Brushes.Black, sal1, gf)
                        linha += 20
                        c = c + 2
                        contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    End If
                End If
                ' pos is the loop index over the treatment list.
                Dim pos As Integer = 0
                ' Count - 1 >= 0 holds for any non-empty list.
                If pontostratado.Items.Count - 1 >= 0 And ar = "sim" Then
                    ' A blank row goes before the treatment heading, and the points start on the
                    ' row right after it.
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("Conduta definida pelo profissional:", subtitu, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    ' Each listed item must carry at least three subitems, because SubItems(1) and
                    ' SubItems(2) are read without a check. Each printed item takes exactly the
                    ' one row counted by the gate above.
                    For pos = 0 To pontostratado.Items.Count - 1
                        ' Items with an empty first column are skipped and take no row.
                        If pontostratado.Items(pos).SubItems(0).Text <> "" Then
                            ' The three columns are joined with " - " and drawn at a point, so a
                            ' long entry stays on one line.
                            e.Graphics.DrawString(pontostratado.Items(pos).SubItems(0).Text & " - " & pontostratado.Items(pos).SubItems(1).Text & " - " & pontostratado.Items(pos).SubItems(2).Text, Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                            c = c + 1
                            contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                        End If

                    Next
                End If
            End If
        End If

        '32
        If c < 65 And ar = "sim" And pri(44) = "foi" Then
            ' Auricular points come only after the diagnosis block has printed (pri(44) = "foi")
            ' and while c is below 65.
            contalinha = c * Prim.GetHeight(e.Graphics)

            ' acabou(43) is set whenever this gate passes, even on calls after the auricular
            ' points have printed.
            acabou(43) = "sim"
            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim se As String = ""
                ' oDB is closed and AbrirBanco is called before the query is built.
                oDB.Close()
                AbrirBanco()
                se = ""
                ' Single quotes in TextBox1 and tud are doubled so that a name with an apostrophe
                ' stays inside its literal. nome is matched as a prefix and busca exactly. Rows
                ' come back ordered by ponto.
                se = " SELECT * FROM auricula " & _
                     " WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%' " & _
                     " AND busca = '" & Replace(tud.Text, "'", "''") & "'" & _
                     " ORDER BY ponto "

                ' The loop below reads the result rows from oDataTable.
                CarregarDataSet(se)

                unun = ""
                ' LinhaAtual counts the rows read so far, starting at 1, and only tells the first
                ' row apart from the rest.
                Dim LinhaAtual As Integer = 1

                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then

                        ' Only LinhaAtual = 1 matters: the first row starts the list and every
                        ' later row is appended after ", ".
                        If LinhaAtual = 1 Then
                            ' The point name is taken from the "ponto" column. Because the query
                            ' orders by that column, the joined list is in the same order.
                            unun = oDataRow("ponto")
                        End If
                        If LinhaAtual <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        LinhaAtual = LinhaAtual + 1
                    End If
                Next oDataRow
                ' The joined points go into unir's Text so that they can be drawn and measured the
                ' same way as the other wrapped lists.
                unir.Text = unun
                ' Nothing is drawn when the query returns no points, but pri(43) is already set.
                If unun <> "" Then
                    ' One blank row, then the list row. c is advanced again so that the list row
                    ' is claimed.
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    ' The list starts 8 units below its row and wraps inside the margins.
                    sal1 = New RectangleF(e.MarginBounds.Left, contalinha + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " + unir.Text, Prim, sa1, gf, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " + unir.Text, Prim, Brushes.Black, sal1, gf)
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)
                    ' Same 90-characters-per-line estimate. A list under 90 characters adds 5
                    ' rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Example: a 270-character list adds 3 rows; a 60-character list takes the
                        ' Else and adds 5.
                        c = c + Int(Len(unir.Text) / 90)
                    Else
                        c = c + 5
                    End If
                End If
                ' unir's Text is cleared whether or not anything was drawn.
                unir.Text = ""
            End If
        End If
        '33
        If c <= 66 And ar = "sim" And pri(44) = "foi" Then
            ' Chiropraxis comes after the diagnosis block and only while c is at most 66.
            unun = ""
            ' acabou(45) is set whenever this gate passes, even after the chiropraxis line has
            ' printed.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' Count - 1 >= 0 holds for any non-empty list, so an empty list prints nothing yet
                ' still leaves pri(45) set.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first item is taken as it is; later items with empty text are left out
                    ' of the list.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    ' Example: items "C1", "", "C3" give "C1, C3", because later empty items are
                    ' left out.
                    For i As Integer = 1 To Listquiro.Items.Count - 1

                        If Listquiro.Items(i).SubItems(0).Text <> "" Then
                            unun = unun + ", " + Listquiro.Items(i).SubItems(0).Text
                        End If
                    Next
                    ' One blank row, then the chiropraxis line on the next row. c then stands on
                    ' the row right after it, with no unused row after the line.
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1
                    ' Drawn at a point, so a long vertebra list stays on one line and does not
                    ' wrap.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " + unun, Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    linha += 20
                End If

            End If
            ' unun is cleared whether or not the list printed, so no later use starts from
            ' leftover text.
            unun = ""
        End If
        '34
        If c <= 55 And ar = "sim" Then
            ' Consent starts only while c is at most 55. It uses 17 rows, ending with the caption
            ' at row c + 16. So from row 55 the caption lands on row 71.
            acabou(46) = "sim"
            ' Consent needs every acabou entry from 7 through 45. Entries 43, 44 and 45 are set
            ' only when the auricular, diagnosis and chiropraxis gates pass, so consent waits for
            ' all of them.
            Dim ql As String = "sim", xa As Integer
            ' This loop also covers entry 42, the right-hand pulse, which the ar loop leaves out.
            For xa = 7 To 45
                If acabou(xa) <> "sim" Then
                    ql = "nao"
                    Exit For
                End If
            Next
            ' Consent prints only when every entry from 7 through 45 is "sim", which on most pages
            ' means every earlier gate has been passed on this call or an earlier one.
            If ql = "sim" Then


                If pri(46) <> "foi" Then
                    ' pula is set to "nao" only on the call that actually draws the consent.
                    pula = "nao"
                    pri(46) = "foi"

                    ' Two rows of space separate the consent from whatever printed above.
                    c = c + 2
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    ' The consent sentences are fixed text broken across rows by hand, because
                    ' DrawString at a point does not wrap.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    c = c + 1

                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    ' Three blank rows before the place-and-date line.
                    c = c + 4
                    ' Example: starting at row 40, the sentences fill rows 42 to 44 and the
                    ' place-and-date line is on row 49.
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", Prim, Brushes.Black, leftMargin, contalinha, New StringFormat())
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    ' Five blank rows leave room to sign above the underline.
                    c = c + 6
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    ' tamanhoString and x are not declared in this handler. The page width passed
                    ' here only caps the measurement; the underline is much narrower, so its own
                    ' width is returned.
                    tamanhoString = e.Graphics.MeasureString("_______________________", Prim, e.PageBounds.Width)
                    ' Centred on the full page width, not between the margins. Example: with
                    ' PageBounds.Width 850 and a 150-wide string, x = (850 − 150) / 2 = 350.
                    x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)
                    e.Graphics.DrawString("_______________________", Prim, Brushes.Black, x, contalinha, New StringFormat())

                    ' The caption goes on the row directly below the signature line.
                    c = c + 1
                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", Prim, e.PageBounds.Width)
                    ' The caption is centred on its own measured width, independently of the
                    ' underline above it.
                    x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)
                    e.Graphics.DrawString("Assinatura do cliente", Prim, Brushes.Black, x, contalinha, New StringFormat())

                    contalinha = linhaX + c * Prim.GetHeight(e.Graphics)

                    ' c is advanced past the caption. Only the footer draws after this, and it is
                    ' placed from Fundo, not from c.
                    c = c + 1
                End If
            End If
        End If

        ' PaginaAtual is set to 4 before the footer and moved on to 5 at the end of the handler.
        PaginaAtual = 4

        ' The footer rule sits 10 units above MarginBounds.Bottom, and the footer text below it is
        ' drawn inside the bottom margin.
        e.Graphics.DrawLine(g, leftMargin, Fundo - 10, rightMargin, Fundo - 10)
        Dim arrer As Date
        ' Assigning the formatted short date back to a Date drops the time of day. Visual Basic
        ' prints a midnight Date without a time part, so the footer shows the date only.
        arrer = FormatDateTime((Date.Now), vbShortDate)
        ' The footer text starts at leftMargin on the Fundo line. rodinha's value is printed as it
        ' is, before the date.
        e.Graphics.DrawString(rodinha & " -- " & "Data da impressão " & arrer, Crys, Brushes.Black, leftMargin, Fundo, New StringFormat())
        ' The page label is fixed at 4 and starts 50 units left of the right margin.
        e.Graphics.DrawString("Página : 4", Crys, Brushes.Black, rightMargin - 50, Fundo, New StringFormat())

        ' PaginaAtual ends at 5. e.HasMorePages is never set in this handler, so it keeps its
        ' default of False and the print job ends after this page.
        PaginaAtual = PaginaAtual + 1
        ' Disposes the pen, fonts and string formats created at the top of the handler. The
        ' brushes come from the shared Brushes class and are not disposed here.
        g.Dispose()
        prim.Dispose()
        subtitu.Dispose()
        titu.Dispose()
        tituu.Dispose()
        segu.Dispose()
        Crys.Dispose()
        Mid.Dispose()
        gf.Dispose()
        sf.Dispose()
        format1.Dispose()
    End Sub

End Class
End Namespace
