Imports ComponentFactory.Krypton.Toolkit

Namespace anamneseNew
Partial Public Class form1
    Inherits KryptonForm


    ''' <summary>
    ''' Prints page three of the intake record. Every body row is placed by a row index, numero,
    ''' which starts at 0 on each call. Its y position, valor, is numero times the height of the
    ''' 9-point bold Arial font, measured from the page's top edge because no top margin is added.
    ''' If that height were 14, row 10 would sit at y = 140. Each section is drawn only while numero
    ''' is under that section's own limit, so a long record stops adding sections once the page
    ''' fills. pri(n) = "foi" marks section n as printed, and acabou(n) = "sim" marks it as reached.
    ''' Neither array is declared here, so both keep their values after this call returns. Every
    ''' section tests pri before drawing, so a section already printed is not drawn again.
    ''' </summary>
    Private Sub pdd3_PrintPage(ByVal sender As System.Object, _
         ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Word trimming applies to the wrapped free-text blocks drawn into rectangles below. A
        ' block longer than its rectangle is cut at a word boundary.
        Dim formato As New StringFormat()
        formato.Trimming = StringTrimming.Word

        ' Inicializar algumas variáves para impressão por página
        '*******************************************************

        Dim auxy As Integer
        Dim auxx As Integer
        Dim texto1 As String = RichTextBox1.Text

        Dim linesPerPage As Single = 0
        Dim valor As Single = 0
        ' numero is local and starts at 0, so the first section below is entered on every call.
        Dim numero As Integer = 0
        ' ai stays unset until the scan of acabou near the end gives it "sim" or "nao". The
        ' diagnosis, ear-point, chiropractic and consent blocks at the end each test it, so none
        ' of them can print while any section from 7 to 41 is still unreached.
        Dim ai As String
        '*******************************************************

        Dim leftMargin As Single = e.MarginBounds.Left()
        Dim topMargin As Single = 0
        ' rightMargin and bottomMargin are read only by the footer at the end. The rule runs from
        ' leftMargin to rightMargin, and both footer strings sit on bottomMargin.
        Dim rightMargin As Single = e.MarginBounds.Right()
        Dim bottomMargin As Single = e.MarginBounds.Bottom()

        Dim margem As Point = e.MarginBounds.Location
        Dim margem1 As String
        margem1 = margem.X.ToString
        Dim nome As Single = e.MarginBounds.X

        Dim centro As New StringFormat
        centro.Alignment = StringAlignment.Center
        ' caneta is a 1-unit black pen that draws only the footer rule. It is disposed with the
        ' fonts at the end of the call.
        Dim caneta As Pen
        caneta = New Pen(Color.Black, 1)

        Dim valorInicial As Single = 0.0
        ' All body text and every row step use this 9-point bold font. Changing its size moves
        ' every row and changes how many sections fit under the row limits.
        Dim fonteNomeEmpresa As New Font("Arial", 9, FontStyle.Bold)
        ' Block headings use this 10-point underlined font. A heading still advances numero by one
        ' body row, not by its own taller height.
        Dim fonte12 As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fonte As New Font("Arial", 15, FontStyle.Bold)
        Dim fonte1 As New Font("Arial", 15, FontStyle.Underline)
        Dim fonte11 As New Font("Arial", 12, FontStyle.Bold)
        ' fonteRodape, 8-point Arial without bold, is the font of both footer strings: the print
        ' date on the left and the page label on the right.
        Dim fonteRodape As Font = New Font("Arial", 8)
        ' fonteCabeçalho's height enters only linesPerPage and the first valor, which is computed
        ' while numero is still 0. Every row position after that is numero times the height of
        ' fonteNomeEmpresa.
        Dim fonteCabeçalho As Font = New Font("Arial", 9)
        linha = 700
        Dim rectOc As New RectangleF(e.MarginBounds.Left(), 310, e.MarginBounds.Width(), e.MarginBounds.Height())
        ' tamanhoMaximo, the margin width by the margin height less 500, is the layout size passed
        ' to each MeasureString call made on the wrapped free-text blocks.
        Dim tamanhoMaximo As New SizeF(e.MarginBounds.Width(), e.MarginBounds.Height() - 500)

        Dim tamanhoPágina As Integer = e.MarginBounds.Height() - e.MarginBounds.Top() - e.MarginBounds.Bottom()
        Dim larguraPágina As Integer = e.MarginBounds.Width() - e.MarginBounds.Left() - e.MarginBounds.Right()
        Dim largura, altura As Single
        largura = auxx
        altura = auxy
        Dim área As New RectangleF(largura, altura, larguraPágina, tamanhoPágina)

        ' Definir o formato do Texto

        Dim formatoTexto As New StringFormat(StringFormatFlags.LineLimit)

        linesPerPage = (e.MarginBounds.Height() / fonteCabeçalho.GetHeight(e.Graphics)) - 9
        linha = linha + 2
        ' numero is still 0 here, so valor starts at 0.
        valor = numero * (fonteCabeçalho.GetHeight(e.Graphics))

        'Para cada linha percorremos todos os itens e vamos escrevendo 
        '*************************************************************
        If numero <= 60 Then
            ' Section 7 covers the pain list and the pain situation text. It is entered on every
            ' call because numero starts at 0, and pri(7) stops it from printing twice.
            acabou(7) = "sim"
            ' The section is entered when the pain list has items or the situation box has text.
            ' With both empty nothing is drawn and pri(7) stays unset. acabou(7) is already "sim",
            ' though, so the section still counts as reached in the final scan.
            If dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "" Then
                If pri(7) <> "foi" Then
                    ' parouno holds, as text, the number of the latest section printed. Sections 7
                    ' to 34 set it; the later sections leave it unchanged.
                    parouno = "7"
                    pri(7) = "foi"
                    ' unir is a control whose Text serves as a scratch buffer. The joined list is
                    ' built in unun and copied into unir.Text only for the draw call, and the
                    ' control is cleared again once the section is done.
                    unir.Text = ""
                    ' unun is not declared in this method, so it is shared form state. Each block
                    ' that builds a joined list (here, and in the symptoms, ear-point and
                    ' chiropractic blocks) sets it to an empty string before building.
                    unun = ""
                    ' The Count test comes before Items(0) because the outer condition also admits
                    ' an empty list when only RichTextBox4 has text. An empty first item is left
                    ' out of the joined text, but later items are joined with ", " even when they
                    ' are empty.
                    If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = dorpaciente.Items(0).SubItems(0).Text
                    End If

                    ' For a list of one item the loop body never runs.
                    For i As Integer = 1 To dorpaciente.Items.Count - 1
                        ' Items are joined in list order. For the items "A", "" and "B" the text
                        ' is "A, , B". When only the first item is empty, as with "" and "B", the
                        ' text begins with the separator and reads ", B".
                        unun += ", " & dorpaciente.Items(i).SubItems(0).Text
                    Next

                    unir.Text = unun

                    ' This is the first section tried and numero starts at 0. So whenever the pain
                    ' list is drawn, its label sits on row 0, lowered only by the 6-unit offset of
                    ' the rectangle below.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    ' numero moves past the label row here, so the length-based estimate below is
                    ' added on top of the one row already spent.
                    numero = numero + 1

                    ' The rectangle spans the full margin width and height, so DrawString wraps
                    ' the joined list inside the margins. The + 6 lowers it 6 units below its row.
                    Dim unidade2 As New RectangleF(e.MarginBounds.Left(), valor + 6, e.MarginBounds.Width(), e.MarginBounds.Height())
                    e.Graphics.MeasureString("Dores do cliente: " & unir.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                    e.Graphics.DrawString("Dores do cliente: " & unir.Text, fonteNomeEmpresa, Brushes.Black, unidade2, formato)
                    valor = numero * (fonteNomeEmpresa.GetHeight(e.Graphics))

                    ' The wrapped height is estimated from the text length at about 90 characters
                    ' per row rather than measured, plus one row for the label and the 6-unit
                    ' drop. A 200-character list adds Int(200 / 90) + 1 = 3 rows. Any text under
                    ' 90 characters reserves a fixed 6 rows instead.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        numero = numero + Int(Len(unir.Text) / 90) + 1
                    Else
                        numero = numero + 6
                    End If

                    ' The situation text prints only within section 7's first printing and shares
                    ' pri(7) with the pain list.
                    If RichTextBox4.Text <> "" Then

                        parouno = "7"
                        pri(7) = "foi"

                        ' After a 200-character list numero stands at 4. The situation text is
                        ' then placed on row 4, lowered 20 units, and numero moves to 5 before the
                        ' text's own estimate is added.
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                        numero = numero + 1

                        ' This block is drawn 20 units below its row, further down than the list's
                        ' 6-unit offset.
                        Dim unidade4 As New RectangleF(e.MarginBounds.Left(), valor + 20, e.MarginBounds.Width(), e.MarginBounds.Height())

                        e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                        e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fonteNomeEmpresa, Brushes.Black, unidade4, formato)

                        ' Same 90-characters-per-row estimate as the pain list; text under 90
                        ' characters reserves 4 rows.
                        If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                            ' Here the label gets no extra row: a 200-character text adds Int(200
                            ' / 90) = 2 rows. From 5, numero ends at 7, and section 8's test of
                            ' under 68 is made at that value.
                            numero = numero + Int(Len(RichTextBox4.Text) / 90)
                        Else
                            numero = numero + 4
                        End If

                    End If

                End If

            End If

            ' unir only holds the joined text while it is drawn. It is cleared so the text does
            ' not carry into the next section that joins a list.
            unir.Text = ""
        End If

        ' Section 8, head signs, needs numero under 68.
        If numero < 68 Then
            ' acabou is set as soon as the limit test passes, before any box is looked at, so a
            ' section with nothing checked still counts as reached. In most sections, only a
            ' failed limit leaves it unset on this call.
            acabou(8) = "sim"
            ' And binds tighter than Or in VB, so the pri(8) test in this condition applies only
            ' to the last CheckBox114 term. The inner pri(8) test below is the one that keeps the
            ' section from printing a second time. Sections 10, 11, 12, 14 and 17 use the same
            ' outer form and rely on their inner test in the same way.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And pri(8) <> "foi" Then

                If pri(8) <> "foi" Then

                    ' Every list below follows one pattern. valor takes the current row, numero
                    ' moves on, and the heading is drawn at valor; each item line then repeats
                    ' that pair. With a heading on row r and n items on rows r+1 to r+n, numero
                    ' ends at r+n+2, so one blank row separates this section from the next.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Cabeça:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    ' From row 12 with all four boxes checked, the heading lands on row 12 and the
                    ' items on rows 13 to 16. numero ends at 18 for the hair section's test.
                    If CheckBox117.Checked = True Then
                        e.Graphics.DrawString("Oligofrenia", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    parouno = "8"
                    pri(8) = "foi"
                End If

            End If
        End If

        ' Section 9, hair, needs numero of 65 or less. Here the boxes are in parentheses before
        ' AndAlso, so the pri test covers every box.
        If numero <= 65 Then
            acabou(9) = "sim"
            If (CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True) AndAlso pri(9) <> "foi" Then

                ' The limit is tested only on entry, so a list can run past it. From row 65 with
                ' all seven boxes checked, the heading lands on row 65, the items on rows 66 to
                ' 72, and numero ends at 74.
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Cabelos:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1

                If CheckBox121.Checked = True Then
                    e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox120.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos repentina", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox119.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos em jovens", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox118.Checked = True Then
                    e.Graphics.DrawString("Cabelos brancos", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox134.Checked = True Then
                    e.Graphics.DrawString("Queda de cabelos", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox138.Checked = True Then
                    e.Graphics.DrawString("Cabelos secos e quebradiços", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox139.Checked = True Then
                    e.Graphics.DrawString("Caspa", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                parouno = "9"
                pri(9) = "foi"

            End If
        End If

        ' Section 10, eyes, needs numero of 63 or less.
        If numero <= 63 Then
            acabou(10) = "sim"
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And pri(10) <> "foi" Then
                parouno = "10"
                If pri(10) <> "foi" Then
                    pri(10) = "foi"
                    linha = linha + 1
                    ' From row 40 with all nine boxes checked, the heading is on row 40 and the
                    ' items fill rows 41 to 49. numero ends at 51.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    e.Graphics.DrawString("Olhos:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox155.Checked = True Then
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                End If
            End If
        End If

        ' Section 11, ears, needs numero of 66 or less. acabou(11) is set only while pri(11) is
        ' still unset.
        If numero <= 66 Then
            If pri(11) <> "foi" Then
                acabou(11) = "sim"
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And pri(11) <> "foi" Then
                    parouno = "11"
                    pri(11) = "foi"
                    ' Starting at row 66, the highest this section accepts, the heading takes row
                    ' 66 and the three possible ear lines take rows 67 to 69. numero ends at 71.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    e.Graphics.DrawString("Orelhas:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                End If
            End If

        End If

        ' Section 12, nose. The lines print in the order written below (177, 248, 176, 250, 175),
        ' not the order the boxes appear in the condition.
        If numero <= 66 Then
            acabou(12) = "sim"
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And pri(12) <> "foi" Then

                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    ' From row 66 with all five nose boxes checked, the heading is on row 66 and
                    ' the last item on row 71. numero ends at 73, past the 66 tested by the
                    ' sections that follow.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Nariz:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
            End If
        End If

        ' Section 13 is a single answer line. numero advances twice, which leaves a blank row
        ' after it.
        If numero <= 66 Then
            acabou(13) = "sim"
            ' Any non-empty answer prints, even a single space, because the text is compared only
            ' with the empty string.
            If trism.Text <> "" And pri(13) <> "foi" Then
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    ' The question and the answer are joined into one string and drawn at a point,
                    ' not into a rectangle, so a long answer runs on to the right instead of
                    ' wrapping. The other one-line answers in this method are drawn the same way.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20
                    ' From row 20 the answer sits on row 20 and numero ends at 22.
                    numero = numero + 1
                End If
            End If

        End If

        ' Section 14, lips, needs numero of 65 or less.
        If numero <= 65 Then
            acabou(14) = "sim"
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And pri(14) <> "foi" Then

                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"
                    ' From row 65 with all seven lip boxes checked, the heading is on row 65 and
                    ' the items on rows 66 to 72. numero ends at 74.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Lábios:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
            End If
        End If

        ' Section 15, teeth and gums, needs numero of 62 or less. The boxes are in parentheses
        ' before AndAlso, so the pri test covers every box.
        If numero <= 62 Then
            acabou(15) = "sim"
            If (CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True) AndAlso pri(15) <> "foi" Then

                parouno = "15"
                pri(15) = "foi"

                ' From row 62, the highest this section accepts, checking all ten boxes puts the
                ' heading on row 62 and the items on rows 63 to 72. numero ends at 74.
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Dentes e gengivas:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox191.Checked = True Then
                    e.Graphics.DrawString("Dentes secos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox190.Checked = True Then
                    e.Graphics.DrawString("Dente seco como osso morto ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox189.Checked = True Then
                    e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox188.Checked = True Then
                    e.Graphics.DrawString("Mastigar durante o sono ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox246.Checked = True Then
                    e.Graphics.DrawString("Gengivite", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox187.Checked = True Then
                    e.Graphics.DrawString("Gengiva pálida ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox186.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox185.Checked = True Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox112.Checked = True Then
                    e.Graphics.DrawString("Dor das gengivas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox247.Checked = True Then
                    e.Graphics.DrawString("Gengiva com hemorragia", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
            End If
        End If


        ' Section 16 is one throat line followed by a blank row.
        If numero <= 66 Then
            acabou(16) = "sim"
            ' ComboBox7.Text is whatever is typed or chosen in the box. When it is empty the
            ' throat line is skipped, though acabou(16) has already been set.
            If ComboBox7.Text <> "" And pri(16) <> "foi" Then

                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    ' The answer follows "Garganta " directly, with no question mark or colon
                    ' between label and answer.
                    e.Graphics.DrawString("Garganta " & ComboBox7.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20
                    numero = numero + 1

                End If
            End If

        End If

        ' Limit for section 17. It starts at 55 and gains one for each of the section's 14 boxes
        ' left unchecked, so with none checked it is 69. Each checked box lowers it by one, which
        ' is the row that box's line will take. With 4 boxes checked, numero must be under 65.
        paradiminuir = 55
        ' paradiminuir is not declared in this method. It is one shared value reused for every
        ' counted limit below, and each time it is reset to a new base before its checks. The
        ' checks must name the same boxes the section draws, because each checked box lowers the
        ' limit by the one row its line will take.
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

        ' The counted limit keeps the last item at row 69 or above. With n boxes checked the
        ' highest start is 68 - n. The extra step then puts the heading on 69 - n and the n items
        ' on rows 70 - n to 69.
        If numero < paradiminuir Then
            acabou(17) = "sim"
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And pri(17) <> "foi" Then

                If pri(17) <> "foi" Then
                    parouno = "17"
                    pri(17) = "foi"

                    ' This extra step adds a blank row above the heading, on top of the one left
                    ' by the previous section.
                    numero = numero + 1

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Transpiração:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
            End If

        End If

        ' Section 18, sleep. Each filled answer gets its own row, and pri(18) is set by whichever
        ' answer prints.
        If numero <= 66 Then
            acabou(18) = "sim"
            If (TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "") AndAlso pri(18) <> "foi" Then

                ' From row 30 with all three answers, bedtime is on row 30 and the falls-asleep
                ' answer on row 32. The sleep description goes on row 34 after a blank row 33, and
                ' numero ends at 35.
                If TextBox6.Text <> "" Then
                    parouno = "18"
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    pri(18) = "foi"
                    e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1
                End If

                ' This answer takes the current row and advances numero only once, so no blank row
                ' follows it.
                If dormerapid.Text <> "" Then
                    parouno = "18"

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    pri(18) = "foi"

                    e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                End If

                If comodorm.Text <> "" Then
                    parouno = "18"
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    pri(18) = "foi"
                    ' valor is taken again after the step, so this answer lands one row lower,
                    ' leaving a blank row above it.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1
                End If
            End If
        End If

        ' Section 19, dreams, needs numero of 65 or less.
        If numero <= 65 Then
            acabou(19) = "sim"
            If (sonh.Text <> "" Or comosaosonhos.Text <> "") AndAlso pri(19) <> "foi" Then

                ' From row 40 with both answers, the dream answer lands on row 41 and the
                ' description right under it on row 42; numero ends at 43. With only the
                ' description filled, it takes row 40 itself.
                If sonh.Text <> "" Then
                    parouno = "19"
                    pri(19) = "foi"

                    ' numero steps before valor is taken, so a blank row comes before the first
                    ' dream answer.
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Sonha? " & sonh.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1
                End If

                If comosaosonhos.Text <> "" Then

                    parouno = "19"
                    pri(19) = "foi"

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1
                End If
            End If
        End If

        ' Section 20, appetite, needs numero of 67 or less.
        If numero <= 67 Then
            acabou(20) = "sim"
            If (ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "") AndAlso pri(20) <> "foi" Then

                ' From row 50 with all three answers, the appetite answer and the eating answer
                ' share row 51. The note lands on row 53 after a blank row 52, and numero ends at
                ' 54.
                If ComboBox14.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' A blank row is left before the first appetite answer.
                    numero = numero + 1

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1

                End If

                If ComboBox15.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' This answer is drawn at the fixed x = 360 with the valor left by the
                    ' appetite answer, so the two share one row. With no appetite answer it
                    ' takes a row of its own.
                    If ComboBox14.Text = "" Then
                        ' With the appetite answer empty, this answer takes the section's first
                        ' row itself. From row 50 it is drawn on row 50 at x = 360, with nothing
                        ' at the margin on that row, and numero moves to 51.
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    e.Graphics.DrawString("Come muito? " & ComboBox15.Text, fonteNomeEmpresa, Brushes.Black, 360, valor, New StringFormat())
                    linha = linha + 20

                End If

                If ComboBox16.Text <> "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    ' valor is taken again from numero, so the note goes below whatever came
                    ' before. After a printed appetite answer there is a blank row between them.
                    ' After the eating answer alone the note follows on the next row, and on its
                    ' own it takes the section's first row.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1

                End If
            End If
        End If

        '------------------------------------------------------------

        If numero <= 66 Then
            ' Section 21, thirst, uses the same layout as section 20.
            acabou(21) = "sim"
            If (ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "") AndAlso pri(21) <> "foi" Then

                ' Thirst follows the appetite layout with its own boxes. From row 40 with all
                ' three answers, the two first answers share row 41, the note is on row 43, and
                ' numero ends at 44.
                If ComboBox17.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())

                    linha = linha + 20
                    numero = numero + 1
                End If

                If ComboBox18.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    ' This answer shares the row of the previous answer, at the fixed x = 360.
                    If ComboBox17.Text = "" Then
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, fonteNomeEmpresa, Brushes.Black, 360, valor, New StringFormat())
                    linha = linha + 20

                End If

                If ComboBox20.Text <> "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1

                End If
            End If

        End If

        '-------------------------------------------------------------------

        If numero <= 66 Then
            ' Section 22, hearing, uses the same layout as section 20.
            acabou(22) = "sim"
            If (ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "") AndAlso pri(22) <> "foi" Then

                If ComboBox22.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())

                    linha = linha + 20
                    numero = numero + 1
                End If

                If senteouvidu.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    ' Unlike sections 20 and 21, this x is measured from the left margin, 360
                    ' units in.
                    If ComboBox22.Text = "" Then
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    ' With a left margin of 100, this answer starts at x = 460. The matching
                    ' second answers of sections 20, 21 and 23 start at x = 360.
                    e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, fonteNomeEmpresa, Brushes.Black, leftMargin + 360, valor, New StringFormat())
                    linha = linha + 20

                End If

                ' This note prints even when the other two hearing answers are empty. In that case
                ' it takes the section's first row, with no blank row above it.
                If quesenteouvidos.Text <> "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1

                End If
            End If
        End If

        ' Section 23, sight, uses the same layout as section 20.
        If numero <= 66 Then
            acabou(23) = "sim"
            If (ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "") AndAlso pri(23) <> "foi" Then

                ' From row 30 with only the sight answer and the note filled, the answer is on row
                ' 31 and the note on row 33. numero ends at 34.
                If ComboBox25.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())

                    linha = linha + 20
                    numero = numero + 1

                End If

                If algoolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    ' This answer shares the row of the previous answer, at the fixed x = 360.
                    If ComboBox25.Text = "" Then
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    ' This x of 360 is counted from the drawing origin, not from leftMargin. With
                    ' a left margin of 100, the answer begins 260 units to the right of the margin
                    ' line.
                    e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, fonteNomeEmpresa, Brushes.Black, 360, valor, New StringFormat())
                    linha = linha + 20

                End If

                If sentenosolhos.Text <> "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20

                    numero = numero + 1

                End If

            End If
        End If

        '----------------------------------

        paradiminuir = 42
        ' Limit for section 24, speech: 42 plus one for each of its 10 boxes left unchecked, at
        ' most 52.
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

        ' The counted limit keeps the speech list within row 51. From the highest start, 51 - n
        ' with n boxes checked, the heading takes that row and the items fill rows 52 - n to 51.
        If numero < paradiminuir Then
            acabou(24) = "sim"

            If (CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True) AndAlso pri(24) <> "foi" Then

                parouno = "24"
                pri(24) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Fala:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox87.Checked = True Then
                    e.Graphics.DrawString("Fala incoerente", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox88.Checked = True Then
                    e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox90.Checked = True Then
                    e.Graphics.DrawString("Afonia súbita", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox89.Checked = True Then
                    e.Graphics.DrawString("Rouquidão", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox91.Checked = True Then
                    e.Graphics.DrawString("Chorosa, gemência", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox99.Checked = True Then
                    e.Graphics.DrawString("Fala muito e em voz alta ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox100.Checked = True Then
                    e.Graphics.DrawString("Fala pouco e em voz baixa", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox105.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz alta e forte ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox102.Checked = True Then
                    e.Graphics.DrawString("Delírio em voz baixa e fraca ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox101.Checked = True Then
                    e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

            End If
        End If

        paradiminuir = 55
        ' Limit for section 25, breathing: 55 plus one for each of its 17 boxes left unchecked, at
        ' most 72.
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

        ' From the highest start, 71 - n with n boxes checked, the last breathing item reaches row
        ' 71. It reaches row 72 when CheckBox206's two-row item is among them.
        If numero < paradiminuir Then
            acabou(25) = "sim"
            If (CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True) AndAlso pri(25) <> "foi" Then

                parouno = "25"
                pri(25) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Respiração:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox96.Checked = True Then
                    e.Graphics.DrawString("Respiração fraca", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox148.Checked = True Then
                    e.Graphics.DrawString("Respiração ruidosa ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox147.Checked = True Then
                    e.Graphics.DrawString("Respiração forte e ruidosa ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox93.Checked = True Then
                    e.Graphics.DrawString("Respiração forçada ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox94.Checked = True Then
                    e.Graphics.DrawString("Tosse seca ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox98.Checked = True Then
                    e.Graphics.DrawString("Tosse rouca ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox97.Checked = True Then
                    e.Graphics.DrawString("Tosse clara ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox146.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox92.Checked = True Then
                    e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox205.Checked = True Then
                    e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                ' This item is split over two draws and takes two rows, while its box lowers the
                ' limit by only one.
                If CheckBox206.Checked = True Then
                    e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    ' The continuation has no label of its own and starts with "ou", so it reads
                    ' on from the line above it on the next row.
                    e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox95.Checked = True Then
                    e.Graphics.DrawString("Falta de ar ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox151.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção fluida ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox150.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção branca ou amarela ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox149.Checked = True Then
                    e.Graphics.DrawString("Tosse com secreção esverdeada ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox208.Checked = True Then
                    e.Graphics.DrawString("Bronquite 'em crise'", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox207.Checked = True Then
                    e.Graphics.DrawString("Bronquite crônica", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

            End If
        End If

        paradiminuir = 42
        ' Limit for section 26, stools: 42 plus one for each of its 11 boxes left unchecked, at
        ' most 53.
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

        ' From the highest start, 52 - n with n boxes checked, the heading takes that row and the
        ' last stool item lands on row 52.
        If numero < paradiminuir Then
            acabou(26) = "sim"
            If (CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True) AndAlso pri(26) <> "foi" Then

                parouno = "26"
                pri(26) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Fezes:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox209.Checked = True Then
                    e.Graphics.DrawString("Fezes finas e consistentes ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox111.Checked = True Then
                    e.Graphics.DrawString("Diarréia com alimentos não digeridos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox110.Checked = True Then
                    e.Graphics.DrawString("Fezes retidas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox109.Checked = True Then
                    e.Graphics.DrawString("Fezes finas com água ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox108.Checked = True Then
                    e.Graphics.DrawString("Fezes com muco ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox107.Checked = True Then
                    e.Graphics.DrawString("Fezes secas e duras", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox214.Checked = True Then
                    e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox213.Checked = True Then
                    e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox212.Checked = True Then
                    e.Graphics.DrawString("Fezes pegajosas como gelatina ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox106.Checked = True Then
                    e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox210.Checked = True Then
                    e.Graphics.DrawString("Fezes vermelhas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

            End If
        End If

        paradiminuir = 42
        ' Limit for section 27, urine: 42 plus one for each of its 10 boxes left unchecked, at
        ' most 52.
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

        ' From the highest start, 51 - n with n boxes checked, the last urine item lands on row
        ' 51. With all ten checked the limit is 42, so the heading must start at row 41 or above.
        If numero < paradiminuir Then
            acabou(27) = "sim"
            If (CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True) AndAlso pri(27) <> "foi" Then

                parouno = "27"
                pri(27) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Urina:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox129.Checked = True Then
                    e.Graphics.DrawString("Escura", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox128.Checked = True Then
                    e.Graphics.DrawString("Clara e abundante", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox127.Checked = True Then
                    e.Graphics.DrawString("Muita urina", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox126.Checked = True Then
                    e.Graphics.DrawString("Pouca urina", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox113.Checked = True Then
                    e.Graphics.DrawString("Urina escassa e amarela ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox125.Checked = True Then
                    e.Graphics.DrawString("Incontinência/solta ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox124.Checked = True Then
                    e.Graphics.DrawString("Com  sangue /retenção ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox123.Checked = True Then
                    e.Graphics.DrawString("Enurese noturna ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox122.Checked = True Then
                    e.Graphics.DrawString("Noctúria", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox215.Checked = True Then
                    e.Graphics.DrawString("Hematúria", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

            End If
        End If

        paradiminuir = 56
        ' Limit for section 28, menstruation: 56 plus one for each of its 15 boxes left unchecked,
        ' at most 71.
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

        ' From the highest start, 70 - n with n boxes checked, the last menstruation item lands on
        ' row 70. With all fifteen checked the heading must start at row 55 or above.
        If numero < paradiminuir Then
            acabou(28) = "sim"
            If (CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True) AndAlso pri(28) <> "foi" Then

                parouno = "28"
                pri(28) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Menstruação:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox137.Checked = True Then
                    e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox136.Checked = True Then
                    e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox249.Checked = True Then
                    e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox130.Checked = True Then
                    e.Graphics.DrawString("Hipomenorréia", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox132.Checked = True Then
                    e.Graphics.DrawString("Amenorréia ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox133.Checked = True Then
                    e.Graphics.DrawString("Dismenorréia 'cólicas'", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox218.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox135.Checked = True Then
                    e.Graphics.DrawString("Metrorragia, irregular ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox221.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox220.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox219.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox223.Checked = True Then
                    e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox224.Checked = True Then
                    e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox225.Checked = True Then
                    e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox211.Checked = True Then
                    e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

            End If
        End If

        paradiminuir = 67
        ' Limit for section 29: 67 plus one for each of its 5 boxes left unchecked, at most 72.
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

        ' From the highest start, 71 - n with n boxes checked, the last leucorrhoea item lands on
        ' row 71. With all five checked the heading must start at row 66 or above.
        If numero < paradiminuir Then
            acabou(29) = "sim"
            If (CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True) AndAlso pri(29) <> "foi" Then

                parouno = "29"
                pri(29) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Leucorréia:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1

                If CheckBox227.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox226.Checked = True Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox228.Checked = True Then
                    e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox222.Checked = True Then
                    e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox131.Checked = True Then
                    e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
            End If
        End If

        paradiminuir = 63
        ' Limit for section 30: 63 plus one for each of its 9 boxes left unchecked, at most 72.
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

        ' From the highest start, 71 - n with n boxes checked, the last item of this list lands on
        ' row 71. All nine checked need a start at row 62 or above.
        If numero < paradiminuir Then
            acabou(30) = "sim"
            If (CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True) AndAlso pri(30) <> "foi" Then

                parouno = "30"
                pri(30) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Soluço, arroto e vômito:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox232.Checked = True Then
                    e.Graphics.DrawString("Soluço ruidoso e forte ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox231.Checked = True Then
                    e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox230.Checked = True Then
                    e.Graphics.DrawString("Arroto com cheiro ácido ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox229.Checked = True Then
                    e.Graphics.DrawString("Arroto com som alto ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox216.Checked = True Then
                    e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox235.Checked = True Then
                    e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox234.Checked = True Then
                    e.Graphics.DrawString("Vômito amarelo de sabor amargo ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox233.Checked = True Then
                    e.Graphics.DrawString("Vômito ácido e fétido ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox217.Checked = True Then
                    e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
            End If
        End If

        paradiminuir = 66
        ' Limit for section 31, smell: 66 plus one for each of its 6 boxes left unchecked, at most
        ' 72.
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

        ' From the highest start, 71 - n with n boxes checked, the last smell item lands on row
        ' 71. All six checked need a start at row 65 or above.
        If numero < paradiminuir Then
            acabou(31) = "sim"
            If (CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True) AndAlso pri(31) <> "foi" Then

                parouno = "31"
                pri(31) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Olfação:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1

                If CheckBox241.Checked = True Then
                    e.Graphics.DrawString("Hálito fétido na boca", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox240.Checked = True Then
                    e.Graphics.DrawString("Hálito ácido ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox239.Checked = True Then
                    e.Graphics.DrawString("Cheiro de peixe ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox238.Checked = True Then
                    e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox237.Checked = True Then
                    e.Graphics.DrawString("Flatulência fétida ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox236.Checked = True Then
                    e.Graphics.DrawString("Catarro com sangue com cheiro fétido", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

            End If
        End If
        paradiminuir = 42
        ' Limit for section 32, vertigo: 42 plus one for each of its 6 boxes left unchecked, at
        ' most 48.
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

        ' From the highest start, 47 - n with n boxes checked, the last vertigo item lands on row
        ' 47. It lands on row 48 when CheckBox245's two-row item is checked.
        If numero < paradiminuir Then
            acabou(32) = "sim"

            If (CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True) AndAlso pri(32) <> "foi" Then

                parouno = "32"
                pri(32) = "foi"
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Vertigens:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                If CheckBox245.Checked = True Then
                    ' This item takes two rows but lowers the limit by only one.
                    e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    ' The second draw finishes the sentence of the first, so it begins in lower
                    ' case on the next row.
                    e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox242.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox204.Checked = True Then
                    e.Graphics.DrawString("Tontura crônica com inicio gradual", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox243.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox244.Checked = True Then
                    e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox251.Checked = True Then
                    e.Graphics.DrawString("Tontura aguda e forte com inicio subito", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

            End If
        End If

        ' Section 33, pregnancy, needs numero of 66 or less. Its answer line is followed by a
        ' blank row.
        If numero <= 66 Then
            acabou(33) = "sim"
            If ComboBox31.Text <> "" And pri(33) <> "foi" Then

                parouno = "33"
                pri(33) = "foi"
                ' From row 60 the pregnancy answer is drawn on row 60 and numero moves to 62,
                ' leaving a blank row.
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                linha = linha + 20
                numero = numero + 1

                ' The duration is tried only inside the pregnancy answer's block, so it does not
                ' print when ComboBox31 is empty. From row 60 it lands on row 62 at x = 300, and
                ' numero ends at 64.
                If TextBox20.Text <> "" Then

                    parouno = "33"
                    pri(33) = "foi"

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, fonteNomeEmpresa, Brushes.Black, 300, valor, New StringFormat())
                    linha = linha + 20
                    numero = numero + 1
                End If
            End If

        End If

        ' Section 34, other symptoms, needs numero of 64 or less. acabou(34) is set only while
        ' pri(34) is unset.
        If numero <= 64 Then
            If pri(34) <> "foi" Then

                Dim tamanhoMenor As New SizeF(e.MarginBounds.Width(), e.MarginBounds.Height() - 200)

                acabou(34) = "sim"
                ' With an empty symptoms list nothing is drawn and pri(34) stays unset, so a later
                ' call can still print the list. acabou(34) is already "sim" by then.
                If sintomaspaciente.Items.Count <> 0 Then
                    ' Two blank rows come before the symptoms text. Starting at row 20, numero
                    ' passes 21 and 22 and the text is drawn on row 23; numero then moves 10 rows
                    ' on before the estimate.
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    ' valor carries no top margin, so a row under 9 would sit near the page's top
                    ' edge. Such rows are moved down by 9; for example, row 3 becomes row 12.
                    If numero < 9 Then
                        numero = numero + 9
                    End If
                    parouno = "34"
                    pri(34) = "foi"
                    unir.Text = ""
                    unun = ""

                    ' Items(0) exists here because Count <> 0 was tested above.
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If

                    For i As Integer = 1 To sintomaspaciente.Items.Count - 1
                        unun += ", " & sintomaspaciente.Items(i).SubItems(0).Text
                    Next
                    unir.Text = unun

                    numero = numero + 1

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    ' numero jumps 10 rows past the drawn row to make room for the wrapped block.
                    ' The test below then adds Int(length / 90) - 1 more rows, or 2 for text under
                    ' 90 characters. For 300 characters that is 10 + 2 = 12 rows past the drawn
                    ' row.
                    numero = numero + 10

                    Dim unidade4 As New RectangleF(e.MarginBounds.Left(), valor + 8, e.MarginBounds.Width(), e.MarginBounds.Height())

                    ' unidade2 sits exactly on the row with no offset, unlike the 6-unit drop of
                    ' the pain list. It is as wide as the margins, so the text wraps there.
                    Dim unidade2 As New RectangleF(e.MarginBounds.Left(), valor, e.MarginBounds.Width(), e.MarginBounds.Height())
                    e.Graphics.MeasureString("Outros sintomas: " & unir.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                    e.Graphics.DrawString("Outros sintomas: " & unir.Text, fonteNomeEmpresa, Brushes.Black, unidade2, formato)
                    valor = numero * (fonteNomeEmpresa.GetHeight(e.Graphics))

                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' For 180 characters this adds Int(2) - 1 = 1 row, so the block reserves
                        ' 11 rows past the drawn row in total. The pain list's estimate for the
                        ' same text adds 3.
                        numero = numero + (Int(Len(unir.Text) / 90) - 1)
                    Else
                        numero = numero + 2
                    End If
                End If
                unir.Text = ""
            End If
        End If

        paradiminuir = 25
        ' Limit for section 35, face: 25 plus one for each of its 26 counted boxes left unchecked,
        ' at most 51.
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

        ' Everything from here to the end of the eye section runs only when this face limit
        ' passes, including the tongue section (36) and the eye section (37). When it fails,
        ' acabou(35), acabou(36) and acabou(37) all stay unset on this call.
        If numero < paradiminuir Then
            ' Setting aside the bump below, the highest allowed start is 50 - n with n counted
            ' boxes checked, which puts the last face line on row 50. A start at row 3 is bumped
            ' to row 12, and the reserved space then runs to row 36.
            acabou(35) = "sim"
            If (CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True) AndAlso pri(35) <> "foi" Then
                ' Same bump as the symptoms block: a row under 9 is moved down by 9.
                If numero < 9 Then
                    numero = numero + 9
                End If
                ' The face picture beside the list runs further down than a short list. 24 rows
                ' are reserved from the heading row, and the test after the list raises numero to
                ' that mark. Starting at row 20 with 5 items, numero ends at 27 and is raised to
                ' 44.
                Dim paraIrem As Integer = numero + 24
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                pri(35) = "foi"
                ' DrawImage with only a position draws the picture at its own physical size, here
                ' 300 units right of the margin on the heading row.
                Using imgFace As Image = My.Resources.face
                    e.Graphics.DrawImage(imgFace, leftMargin + 300, valor)
                End Using

                e.Graphics.DrawString("Fisiognomonia:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                ' The face lines print in the order of these tests, which differs from the order
                ' of the counting checks above. For the limit, only which boxes are counted
                ' matters, not their order.
                If CheckBox67.Checked = True Then
                    e.Graphics.DrawString("Região 1 com edema", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If

                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                End If
                ' Raising numero to paraIrem keeps the next section below the face picture.
                If numero < paraIrem Then
                    numero = paraIrem
                End If

            End If

            ' With 47 boxes counted, the tongue limit runs from 3 when every box is checked to 50
            ' when none is.
            paradiminuir = 3
            ' Limit for section 36, tongue: 3 plus one for each counted box left unchecked. It is
            ' tested only after the face limit has passed.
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

            ' From the highest start, 49 - n with n boxes checked, the heading takes that row and
            ' the items fill rows 51 - n to 50. numero is then raised to at least 49 - n + 22.
            If numero < paradiminuir Then
                acabou(36) = "sim"
                If (CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then

                    ' numero moves two rows past the heading, so a blank row separates the heading
                    ' from the first tongue item. paraIrem2 reserves 20 rows from that point for
                    ' the tongue picture.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 2
                    pri(36) = "foi"
                    Dim paraIrem2 As Integer = numero + 20

                    ' The tongue picture is drawn 240 units right of the margin, level with the
                    ' heading.
                    Using imgLingua As Image = My.Resources.lingua2
                        e.Graphics.DrawImage(imgLingua, leftMargin + 240, valor)
                    End Using

                    '*************LINGUA*****************************************

                    e.Graphics.DrawString("Língua:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    ' Raising numero to paraIrem2 keeps the next section below the tongue picture.
                    If numero < paraIrem2 Then
                        numero = paraIrem2
                    End If
                End If
            End If

            '*******************Fim de lingua***********************************

            '*************OLHOS*****************************************

            paradiminuir = 33
            ' Limit for section 37, eyes by traditional Chinese medicine: 33 plus one for each of
            ' its 18 boxes left unchecked, at most 51.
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

            ' The limit counts only the item rows, not the 14-row jump or the two label rows. So
            ' from the highest start, 50 - n with n boxes checked, the last eye item lands on row
            ' 64.
            If numero < paradiminuir Then
                ' Unlike the other two bumps, this one sets numero to 9 rather than adding 9.
                If numero < 9 Then
                    numero = 9
                End If
                acabou(37) = "sim"
                If (CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    pri(37) = "foi"
                    Dim paraIrem7 As Integer = numero + 11
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        e.Graphics.DrawImage(imgIris, leftMargin + 150, valor)
                    End Using
                    ' The title is drawn at the row taken before this jump. The "Sinais dos olhos"
                    ' label and its items start 14 rows lower, beneath the iris picture drawn 150
                    ' units right of the margin.
                    numero = numero + 14
                    e.Graphics.DrawString("Olho segundo a MTC:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    ' The label takes the row 14 below the title and the first item the row after
                    ' it: from row 20 they fall on rows 34 and 35.
                    e.Graphics.DrawString("Sinais dos olhos:", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If

                End If
            End If

            '*******************Fim de OLHOS***********************************
        End If

        paradiminuir = 56

        ' Limit for section 38, Xi points: 56 plus one for each point whose pair has neither
        ' button chosen. With 12 pairs it is 68 when none are chosen, and each chosen pair prints
        ' exactly one line.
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

        ' From the highest start, 67 - k with k points chosen, the heading takes that row and the
        ' last point lands on row 67. numero ends at 69.
        If numero < paradiminuir Then
            acabou(38) = "sim"
            If (RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True) AndAlso pri(38) <> "foi" Then

                pri(38) = "foi"

                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Palpação pontos Xi:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1
                ' In each pair the first button prints "superficial" and the second prints
                ' "profundo". A point with neither button chosen is left out.
                If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                    ' Only the first button of each pair is tested inside. When it is off the line
                    ' reads "profundo", which the outer test allows only when the second button is
                    ' on.
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("P6 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("C6 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("F6 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("R5 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("E34 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If
                If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B63 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

            End If
        End If

        paradiminuir = 56

        ' Section 39, Shu points, follows the same pair rule and the same 56 base. The pairs are
        ' not numbered in sequence (61 with 63, 62 with 64), so the pairing must follow the code.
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

        ' The Shu bound matches the Xi one: from the highest start, 67 - k with k points chosen,
        ' the last Shu point lands on row 67.
        If numero < paradiminuir Then
            acabou(39) = "sim"
            If (RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True) AndAlso pri(39) <> "foi" Then

                pri(39) = "foi"
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Palpação pontos Shu:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1

                ' Points print in the order of these tests (B13, B14, B15, B20, B18, B23, B25,
                ' B22, B27, B21, B19, B28), not in numeric order.
                If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B13 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B14 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B15 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B20 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B18 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B23 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B25 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B22 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B27 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B21 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B19 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("B28 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

            End If
        End If

        paradiminuir = 56

        ' Section 40, Mo points, follows the same pair rule and the same 56 base.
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
        ' The same bound holds again: with k Mo points chosen the highest start is 67 - k and the
        ' last point lands on row 67. When this limit fails, the Mo list can still print in the
        ' later repeat under its own limit.
        If numero < paradiminuir Then
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then

                pri(40) = "foi"
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Palpação pontos Mo:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

            End If
        End If

        '*******************PULSOLOGIA ESQUERDA****************************
        paradiminuir = 59
        ' Limit for section 41: 59 plus one for each organ whose strength pair is unset; with 6
        ' organs it is at most 65. The beat-count buttons do not change this limit.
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
        ' From the highest start, 64 - k with k strength pairs set, the heading lands on row 65 -
        ' k after the blank row. If each of those organs prints one line, the last one lands on
        ' row 65.
        If numero < paradiminuir Then

            acabou(41) = "sim"
            ' The section opens if any strength or count button is set. An organ's line prints
            ' only when one strength button and one count button of that organ are both set;
            ' either one alone prints nothing for it. Strength pairs (full/strong, then thin/weak)
            ' and count triples (more than five, four to five, fewer than four beats) are: small
            ' intestine 1/2 with 4, 5, 6; gallbladder 8/9 with 14, 15, 13; bladder 10/11 with 7,
            ' 12, 3; heart 23/24 with 29, 30, 28; liver 21/22 with 26, 27, 25; kidney 19/20 with
            ' 17, 18, 16.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True) AndAlso pri(41) <> "foi" Then
                pri(41) = "foi"
                ' This step leaves a blank row above the pulse heading.
                numero = numero + 1
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1

                ' The heading is one long line in the underlined fonte12, drawn at a point, so it
                ' is not wrapped.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                linha = linha + 20
                ' Each organ has six tests, one for every strength-and-count combination. Each
                ' true test adds one line on the next row.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    ' valor is taken before the draw and numero steps after it. The first organ
                    ' line sits on the row right under the heading, and each following organ line
                    ' is on the next row.
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

            End If
        End If

        paradiminuir = 59
        ' Limit for section 42 follows the same rule as section 41: 59 plus one for each unset
        ' strength pair, at most 65.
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
        ' As with the left pulse, the highest start is 64 - k with k strength pairs set, and from
        ' there the heading lands on row 65 - k. If each of those organs prints one line, the last
        ' one lands on row 65.
        If numero < paradiminuir Then
            acabou(42) = "sim"
            ' Same rule as the left pulse. Pairs and triples: large intestine 38/39 with 44, 45,
            ' 43; stomach 36/37 with 41, 42, 40; triple heater 34/35 with 32, 33, 31; lung 53/54
            ' with 59, 60, 58; spleen-pancreas 51/52 with 56, 57, 55; pericardium 49/50 with 47,
            ' 48, 46.
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True) AndAlso pri(42) <> "foi" Then

                pri(42) = "foi"
                ' A blank row is left above the heading: from row 40 the heading is on row 41 and
                ' the first organ line on row 42.
                numero = numero + 1
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                linha = linha + 20
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                End If

            End If
        End If


        ' This repeats the Mo list under pri(40), so it prints only when section 40 did not print
        ' above. It uses its own limit of 55 or less.
        If numero <= 55 Then
            ' acabou(40) is set again when this limit passes. It is already "sim" if the first Mo
            ' block's limit passed on this call or an earlier one.
            acabou(40) = "sim"
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then

                ' From row 55, the highest this repeat accepts, all twelve Mo points put the
                ' heading on row 55 and the last point on row 67.
                pri(40) = "foi"
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                numero = numero + 1
                e.Graphics.DrawString("Palpação pontos Mo:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                numero = numero + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("P1 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("F13 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("F14 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("E25 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        numero = numero + 1
                    End If
                End If

            End If
        End If

        '*******************************************************************************

        ai = "sim"
        ' ai becomes "sim" only when every section from 7 to 41 has been reached, on this call or
        ' an earlier one. Until then the diagnosis, ear points, chiropractic and consent blocks
        ' are all held back. acabou(42) is not part of this test.
        For c As Integer = 7 To 41
            If acabou(c) <> "sim" Then
                ai = "nao"
                Exit For
            End If
        Next

        ' The limit drops by one for each treatment row so that the whole treatment list fits.
        ' With 5 rows, numero must be under 44. With 49 or more rows the limit is 0 or less, and
        ' this block never prints.
        paradiminuir = 49 - pontostratado.Items.Count
        ' With every diagnosis and goal text filled, the treatment heading falls 21 rows below the
        ' start. So from the highest start, 48 - T with T treatment rows, the last treatment line
        ' lands on row 69. With all those texts empty the heading falls 3 rows below the start,
        ' and the last line lands on row 51.
        If numero < paradiminuir And ai = "sim" Then
            acabou(44) = "sim"
            ' The diagnosis, goals and treatment share pri(44), so they print together in a single
            ' call.
            If pri(44) <> "foi" Then
                numero = numero + 1
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                ' pri(44) is set before anything is drawn, and the ear-point and chiropractic
                ' blocks below require it. So in the call that prints this block, they can follow
                ' straight after it on the same page.
                pri(44) = "foi"
                ' With all three diagnosis texts empty the heading is skipped. pri(44) is already
                ' "foi", so goals, treatment and the later blocks still go ahead.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    ' Each diagnosis text wraps inside the margin width and is given a fixed 3
                    ' rows (2 for the yin-yang text), whatever its length.
                    If DIAG.Text <> "" Then
                        ' With all three diagnosis texts filled they take 3 + 3 + 2 = 8 rows under
                        ' the heading, and numero steps once more before the goals.
                        Dim unidade2 As New RectangleF(e.MarginBounds.Left(), valor, e.MarginBounds.Width(), e.MarginBounds.Height())
                        e.Graphics.MeasureString("- " & DIAG.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                        e.Graphics.DrawString("- " & DIAG.Text, fonteNomeEmpresa, Brushes.Black, unidade2, formato)
                        linha = linha + 20

                        numero = numero + 3
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    End If

                    If DIAG2.Text <> "" Then
                        Dim unidade3 As New RectangleF(e.MarginBounds.Left(), valor, e.MarginBounds.Width(), e.MarginBounds.Height())
                        e.Graphics.MeasureString("- " & DIAG2.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                        e.Graphics.DrawString("- " & DIAG2.Text, fonteNomeEmpresa, Brushes.Black, unidade3, formato)
                        linha = linha + 20
                        numero = numero + 3
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    End If

                    If DIAGYINYANG.Text <> "" Then
                        Dim unidade4 As New RectangleF(e.MarginBounds.Left(), valor, e.MarginBounds.Width(), e.MarginBounds.Height())
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, fonteNomeEmpresa, Brushes.Black, unidade4, formato)
                        linha = linha + 20
                        numero = numero + 2
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    End If

                End If
                numero = numero + 1
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                ' And binds tighter than Or, so ai = "sim" joins only the last test. ai is already
                ' "sim" inside this block.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And ai = "sim" Then

                    e.Graphics.DrawString("Objetivo:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    ' With obje1 and objeyinyang filled and obje2 empty, the goals take 1 + 3 + 2
                    ' = 6 rows from the heading.
                    If obje1.Text <> "" Then
                        Dim unidade6 As New RectangleF(e.MarginBounds.Left(), valor, e.MarginBounds.Width(), e.MarginBounds.Height())
                        e.Graphics.MeasureString("- " & obje1.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                        e.Graphics.DrawString("- " & obje1.Text, fonteNomeEmpresa, Brushes.Black, unidade6, formato)
                        linha = linha + 20
                        numero = numero + 3
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    End If

                    If obje2.Text <> "" Then
                        Dim unidade7 As New RectangleF(e.MarginBounds.Left(), valor, e.MarginBounds.Width(), e.MarginBounds.Height())
                        e.Graphics.MeasureString("- " & obje2.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, fonteNomeEmpresa, Brushes.Black, unidade7, formato)
                        linha = linha + 20
                        numero = numero + 3
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    End If

                    If objeyinyang.Text <> "" Then
                        Dim unidade8 As New RectangleF(e.MarginBounds.Left(), valor, e.MarginBounds.Width(), e.MarginBounds.Height())
                        e.Graphics.MeasureString("- " & objeyinyang.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                        e.Graphics.DrawString("- " & objeyinyang.Text, fonteNomeEmpresa, Brushes.Black, unidade8, formato)
                        linha = linha + 20
                        numero = numero + 2
                        valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    End If

                End If

                ' Count - 1 >= 0 is true when there is at least one treatment row.
                If pontostratado.Items.Count - 1 >= 0 And ai = "sim" Then
                    ' A blank row comes first, then the heading, and the first treatment line goes
                    ' on the row right under the heading.
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Conduta definida pelo profissional:", fonte12, Brushes.Black, leftMargin, valor, New StringFormat())
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    ' For rows whose first columns read "A", "" and "B", two lines print on
                    ' consecutive rows, and the row with the empty column takes no space.
                    For i3 As Integer = 0 To pontostratado.Items.Count - 1
                        ' Rows with an empty first column are skipped and take no row. Each
                        ' printed row reads SubItems 1 and 2 with no count check, so every row
                        ' needs at least three columns.
                        If pontostratado.Items(i3).SubItems(0).Text <> "" Then

                            ' Each line joins the first three columns with " - ", reading "first -
                            ' second - third".
                            e.Graphics.DrawString(pontostratado.Items(i3).SubItems(0).Text & " - " & pontostratado.Items(i3).SubItems(1).Text & " - " & pontostratado.Items(i3).SubItems(2).Text, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())

                            numero = numero + 1

                            valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                        End If
                    Next

                End If

            End If
        End If


        '*******************************************************************************
        If numero < 65 And ai = "sim" And pri(44) = "foi" Then

            '*******************AURICULAR************************
            acabou(43) = "sim"
            ' Section 43, ear points, needs numero under 65 and pri(44) already "foi", so it
            ' always follows the treatment list.
            If pri(43) <> "foi" Then
                valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                pri(43) = "foi"
                Dim sqlazz As String = ""
                ' oDB is closed and AbrirBanco is called again before the query is handed to
                ' CarregarDataSet.
                oDB.Close()
                AbrirBanco()
                sqlazz = ""
                ' Single quotes in both inputs are doubled so they stay inside their SQL string
                ' literals. nome must start with TextBox1's text, busca must equal tud's text
                ' exactly, and the points come back ordered by ponto.
                sqlazz = " SELECT * FROM auricula  WHERE nome LIKE '" & Replace(TextBox1.Text, "'", "''") & "%'  AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
                ' The loop below walks oDataTable's rows after this call.
                CarregarDataSet(sqlazz)
                unun = ""
                Dim si As Integer
                si = 1
                For Each oDataRow In oDataTable.Rows()
                    If oDataRow IsNot DBNull.Value Then

                        ' si only tells the first row from the rest. The first ponto starts the
                        ' list, and each later one is added after ", ".
                        If si = 1 Then
                            ' For rows with ponto values A, B and C, in the order the query
                            ' returns them, the list reads "A, B, C".
                            unun = oDataRow("ponto")
                        End If

                        If si <> 1 Then
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        si = si + 1
                    End If
                Next

                unir.Text = unun

                ' With no matching rows unun stays empty and nothing is drawn. pri(43) is already
                ' "foi" by then, so the section is not tried again.
                If unun <> "" Then

                    ' A blank row comes before the list. The list is drawn on the following row,
                    ' lowered 8 units, and numero moves past that row before the estimate is
                    ' added.
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1

                    Dim unidade11 As New RectangleF(e.MarginBounds.Left(), valor + 8, e.MarginBounds.Width(), e.MarginBounds.Height())

                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, fonteNomeEmpresa, tamanhoMaximo, formato, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, fonteNomeEmpresa, Brushes.Black, unidade11, formato)
                    valor = numero * (fonteNomeEmpresa.GetHeight(e.Graphics))

                    ' Same 90-characters-per-row estimate as the other joined lists; text under 90
                    ' characters reserves 5 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' A 200-character list adds Int(200 / 90) = 2 rows to the one its label
                        ' already took.
                        numero = numero + Int(Len(unir.Text) / 90)
                    Else
                        numero = numero + 5
                    End If

                End If
                unir.Text = ""
            End If

        End If


        '*******************************************************************************
        If numero <= 66 And ai = "sim" And pri(44) = "foi" Then

            unun = ""
            acabou(45) = "sim"
            ' Section 45, chiropractic vertebrae, needs numero of 66 or less and the diagnosis
            ' block already printed.
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' The line prints only when there is at least one vertebra row. With none, pri(45)
                ' is already "foi", so the section is not tried again and nothing is drawn.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first item is used even when empty; later empty items are skipped.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    ' For the items "C1", "" and "T4" the text is "C1, T4". When the first item is
                    ' empty, the text starts with ", ".
                    For a As Integer = 1 To Listquiro.Items.Count - 1

                        If Listquiro.Items(a).SubItems(0).Text <> "" Then
                            unun += ", " & Listquiro.Items(a).SubItems(0).Text
                        End If

                    Next
                    ' A blank row comes before the chiropractic line, which is drawn on the row
                    ' after it.
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    numero = numero + 1
                    ' This line is drawn as one point, not into a rectangle, so a long list of
                    ' vertebrae is not wrapped.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    linha = linha + 20
                End If
            End If
            unun = ""
        End If

        ' Section 46, the consent form, needs numero of 55 or less, ai = "sim", and every section
        ' from 7 to 45 already reached.
        If numero <= 55 And ai = "sim" Then
            ' acabou(46) is set before the wider check below, so it becomes "sim" even on a call
            ' where the consent form does not print.
            acabou(46) = "sim"

            Dim che As String = "sim"
            ' This wider check adds sections 42 to 45 to those ai covered. The right pulse, the
            ' ear points, the diagnosis block and the chiropractic block must all have been
            ' reached, on this call or an earlier one.
            For c As Integer = 7 To 45
                If acabou(c) <> "sim" Then
                    che = "nao"
                    Exit For
                End If
            Next

            If che = "sim" Then
                If pri(46) <> "foi" Then

                    ' pula is not declared in this method; here it is set to "nao" only when the
                    ' consent block prints.
                    pula = "nao"

                    pri(46) = "foi"
                    ' From row 55, the highest accepted, the three consent lines fall on rows 57
                    ' to 59 and the place-and-date line on row 64. The signature rule goes on row
                    ' 70 and its caption on row 71.
                    numero = numero + 2
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    ' Each consent line is drawn at a point, so it does not wrap. The runs of
                    ' spaces inside the strings print as they stand.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    ' Four rows are left below the consent text before the place-and-date line,
                    ' and six more before the signature rule.
                    numero = numero + 4
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    ' The place-and-date line is a template of blank rules, printed as it stands.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", fonteNomeEmpresa, Brushes.Black, leftMargin, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 6
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    ' tamanhoString and x are not declared in this method, so they are shared
                    ' values that keep the caption's measurements after the call.
                    tamanhoString = e.Graphics.MeasureString("_______________________", fonteNomeEmpresa, e.PageBounds.Width)
                    ' This centres on the whole page width, not the margins. For a page 850 wide
                    ' and text 160 wide, x = (850 - 160) / 2 = 345.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("_______________________", fonteNomeEmpresa, Brushes.Black, x, valor, New StringFormat())
                    numero = numero + 1
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))

                    ' The caption is centred on its own measured width, so it shares a centre with
                    ' the rule above but not a left edge.
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", fonteNomeEmpresa, e.PageBounds.Width)
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", fonteNomeEmpresa, Brushes.Black, x, valor, New StringFormat())
                    valor = (numero * fonteNomeEmpresa.GetHeight(e.Graphics))
                    numero = numero + 1

                End If
            End If

        End If


        ' The page number is fixed at 3 here and in the footer text; PaginaAtual is left at 4.
        PaginaAtual = 3

        ' The footer rule is drawn 10 units above the bottom margin. The footer text below is
        ' drawn at the margin line itself, inside the bottom margin.
        e.Graphics.DrawLine(caneta, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)

        Dim dataaa As Date
        ' The short-date format drops the time of day. Converting the text back to Date leaves
        ' midnight, and VB prints a midnight Date without a time part.
        dataaa = FormatDateTime(DateTime.Now, DateFormat.ShortDate)

        ' rodinha is not set in this method. Its value leads the footer text and is followed by
        ' the print date.
        e.Graphics.DrawString(rodinha & " -- Data da impressão " & dataaa, fonteRodape, Brushes.Black, leftMargin, bottomMargin, New StringFormat())
        ' The page label starts 50 units left of the right margin.
        e.Graphics.DrawString("Página : 3", fonteRodape, Brushes.Black, rightMargin - 50, bottomMargin, New StringFormat())

        PaginaAtual = PaginaAtual + 1

        ' The seven fonts, the pen and the three named StringFormat objects made at the start are
        ' disposed here. The brushes come from the shared Brushes class and are not disposed.
        fonteNomeEmpresa.Dispose()
        fonte12.Dispose()
        fonte.Dispose()
        fonte1.Dispose()
        fonte11.Dispose()
        fonteRodape.Dispose()
        fonteCabeçalho.Dispose()
        caneta.Dispose()
        centro.Dispose()
        formato.Dispose()
        formatoTexto.Dispose()

    End Sub

End Class
End Namespace
