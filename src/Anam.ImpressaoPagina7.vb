Partial Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PrintPage handler for page 7 of the intake record. It walks sections 7 to 46 in a fixed
    ''' order and draws each one only if the line counter still leaves room for it. For every
    ''' section it keeps two flags. acabou(n) = "sim" means the section's room check passed.
    ''' Module1.pri(n) = "foi" means its content has been drawn. Module1.parouno holds the number of
    ''' the last section drawn. A section whose room check fails keeps acabou(n) unset and is not
    ''' drawn in this pass. A section already marked "foi" is never drawn again, so a later pass can
    ''' carry on where this one stopped. The footer at the end is drawn on every pass.
    ''' </summary>
    Private Sub pdd7_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        '************ impressao de dados do paciente.
        Dim formatoQuebra As New StringFormat()
        ' Word trimming: when a string overflows its layout rectangle, it is cut at a word
        ' boundary rather than in the middle of a word.
        formatoQuebra.Trimming = StringTrimming.Word

        Dim strTexto As String = RichTextBox1.Text

        Dim linhasPagina As Single = 0
        ' nLinha is a local variable, so every call of this handler starts counting rows from 0 at
        ' the top of the page.
        Dim yPos As Single = 0
        ' nLinha is the row index that every room check below compares with, and every yPos is
        ' derived from it. Thresholds such as 55, 62, 66 and 68, and the computed paradiminuir
        ' values, are all counts of fonteTexto rows. A section is admitted by the row it starts
        ' on. The computed thresholds lower that starting limit by one row for each item the
        ' section will print, so a longer list must start higher on the page.
        Dim nLinha As Integer = 0

        ' Left x for almost every string drawn on this page. The two-column answers use fixed x
        ' values of 360 or 300 page units instead, and the ear question uses margemEsq + 360.
        ' Those columns therefore do not shift with the left margin the same way the main column
        ' does, and a margin change moves them differently.
        Dim margemEsq As Single = e.MarginBounds.Left
        ' pos is never changed, so every yPos below is simply nLinha times the line height of
        ' fonteTexto. It is measured from the top edge of the page, not from the top margin.
        Dim pos As Single = 0.0F
        ' margemDir and margemInf are read only by the footer at the end of the method. There they
        ' place the rule, the footer text and the page label. No section above uses them for its
        ' layout or its room checks, which rely on the row counter alone.
        Dim margemDir As Single = e.MarginBounds.Right
        Dim margemInf As Single = e.MarginBounds.Bottom
        Dim inicial As String = e.MarginBounds.Location.X.ToString()
        Dim posX As Single = e.MarginBounds.X

        ' Cria a string de formatação e configura o alinhamento central. 
        Dim sF As New StringFormat()
        sF.Alignment = StringAlignment.Center

        'Cria uma caneta para desenhar as linhas na página. 
        Dim myPen As Pen = New Pen(Color.Black, 1)

        Dim posicaoy As Single = 0
        ' fonteTexto is both the body font and the ruler of the page, because every row position
        ' is nLinha times its GetHeight. Changing its size or style moves every row. It also
        ' changes how far down the page the fixed row thresholds reach, since those thresholds
        ' count rows, not page units.
        Dim fonteTexto As New Font("Arial", 9, FontStyle.Bold)
        ' Underlined 10 pt bold, used for the headings of the picture, palpation, pulse,
        ' diagnosis, objective and treatment blocks. Those headings still take one fonteTexto row
        ' each, so the slightly taller title glyphs are placed on the same grid as the body text.
        Dim fonteTitulo As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fontegrande As New Font("Arial", 15, FontStyle.Bold)
        Dim fontegrandeunder As New Font("Arial", 15, FontStyle.Underline)
        Dim fonteGrandeOriginal As New Font("Arial", 12, FontStyle.Bold)
        ' Small 8 pt font used only for the footer line and the page label drawn at the bottom
        ' margin.
        Dim fonteNota As New Font("Arial", 8)
        ' Regular 9 pt font used only for the linhasPagina estimate and the first yPos. No section
        ' draws text with it, so its height has no effect on where rows land.
        Dim fonte As New Font("Arial", 9)
        ' linha is form-level state, reset to 700 on each call and bumped by 20 in several places
        ' below. No position drawn in this method is taken from it.
        linha = 700
        Dim RectPDD7 As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        ' Size is the full margin width by the margin height less 500. Example: 650 by 900 margin
        ' bounds give a 650 by 400 measuring box.
        Dim Size5Pgn07 As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)

        Dim height3 As Integer = e.MarginBounds.Height - e.MarginBounds.Top _
                - e.MarginBounds.Bottom
        Dim width3 As Integer = e.MarginBounds.Width - e.MarginBounds.Left _
                - e.MarginBounds.Right

        Dim area9 As New RectangleF(0, 0, width3, height3)

        Dim format1 As New StringFormat(StringFormatFlags.LineLimit)

        ' Rows per page estimated from the plain 9 pt font, less 9 rows. Example: with a margin
        ' height of 900 and a line height of 15, this is 60 - 9 = 51.
        linhasPagina = e.MarginBounds.Height / fonte.GetHeight(e.Graphics) - 9
        linha = linha + 2
        ' nLinha is 0 here, so yPos starts at the top edge of the page. Each section recomputes
        ' yPos from nLinha and fonteTexto before it draws, so this value is replaced before any
        ' text is placed.
        yPos = nLinha * fonte.GetHeight(e.Graphics)

        ' nLinha is still 0 here, so this block always runs on every pass and acabou(7) is always
        ' set.
        If nLinha <= 60 Then
            ' acabou(7) is set whenever the room check passes, even if the section has nothing to
            ' print. The end-of-record blocks below rely on these flags to know that every section
            ' has been reached.
            acabou(7) = "sim"
            ' Module1.pri(7) = "foi" is the printed-once flag. With it set, a later pass skips the
            ' complaint text even if the list still has entries.
            If (dorpaciente.Items.Count <> 0 Or RichTextBox4.Text <> "") AndAlso Module1.pri(7) <> "foi" Then
                ' parouno is set to the number of the section being drawn, here the complaints.
                Module1.parouno = "7"
                ' The printed-once flag is set before the text is built and drawn. Even if the
                ' list text runs past the bottom of the page, a later pass will not print the
                ' complaints a second time, because its test sees "foi".
                Module1.pri(7) = "foi"
                ' unir is a form control used as a scratch holder, and unun is the string being
                ' built. Both are cleared first, so text left by an earlier list, another section
                ' or an earlier pass is never joined into the complaints.
                unir.Text = ""
                unun = ""
                ' The first entry is read only when the list has one. An empty first entry leaves
                ' the joined text starting with the separator of the second entry.
                If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                    ' Example: list entries 'A', 'B' and 'C' give 'A' here and 'A, B, C' after the
                    ' loop below appends the rest.
                    unun = dorpaciente.Items(0).SubItems(0).Text
                End If
                ' Later entries are appended even when they are empty, so an empty entry still
                ' adds ", " to the text.
                For indice As Integer = 1 To dorpaciente.Items.Count - 1
                    ' Example: entries '' and 'B' give ', B'. The empty first entry is skipped,
                    ' but the loop still writes the separator before the second entry.
                    unun = unun & ", " & dorpaciente.Items(indice).SubItems(0).Text
                Next
                ' The joined text is placed in unir, so the wrap estimate below reads the same
                ' string length that is drawn on the page.
                unir.Text = unun
                ' Uses the bold fonteTexto height, the same height every later section uses, so
                ' all rows share one grid.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' Counts the label row. The wrap estimate further down then adds rows for the
                ' length of the joined list, so nLinha ends below the wrapped text only as far as
                ' that estimate reaches.
                nLinha += 1
                ' The rectangle spans the full margin width, so DrawString wraps at the right
                ' margin. The extra 6 units nudge the text below the computed row.
                Dim rectDores As New RectangleF(e.MarginBounds.Left, yPos + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                e.Graphics.MeasureString("Dores do cliente: " & unir.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                ' formatoQuebra wraps the label and list inside rectDores at the right margin. The
                ' rectangle is as tall as the whole margin area, so the rectangle does not cut
                ' long text short, and the drawn height is never read back.
                e.Graphics.DrawString("Dores do cliente: " & unir.Text, fonteTexto, Brushes.Black, rectDores, formatoQuebra)
                ' yPos now points at the row after the label. The rows for the wrapped text are
                ' added to nLinha only in the branch below, and the pain question recomputes yPos
                ' from that new nLinha.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' The number of wrapped lines is guessed at 90 characters per printed line, and
                ' the counter is advanced by that many rows plus one for the label and the 6-unit
                ' drop. Example: 250 characters gives Int(2.77) + 1 = 3 extra rows. Any text
                ' under 90 characters gets a fixed 6 rows instead.
                If Int(Len(unir.Text) / 90) > 0 Then
                    ' Example: nLinha at 1 with 200 characters. Int(200 / 90) = 2, so nLinha
                    ' becomes 1 + 2 + 1 = 4. CInt turns the Double returned by Int back into the
                    ' Integer counter.
                    nLinha = CInt(nLinha + Int(Len(unir.Text) / 90) + 1)
                Else
                    ' Example: a 40-character list moves nLinha from 1 to 7, whatever the actual
                    ' wrapped height of the drawn text.
                    nLinha += 6
                End If
                ' The pain question sits inside the complaints block. It can only print on the
                ' pass that prints section 7.
                If RichTextBox4.Text <> "" Then
                    ' Writes the same parouno and pri(7) values already set for the complaints, so
                    ' printing the pain answer leaves the shared state as it was.
                    Module1.parouno = "7"
                    Module1.pri(7) = "foi"
                    ' The pain question starts at the row reached after the complaints estimate.
                    ' Its placement therefore depends on that estimate and not on the measured
                    ' height of the wrapped list.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Offset 20 below its row to leave space after the wrapped complaints text.
                    Dim rectDor As New RectangleF(e.MarginBounds.Left, yPos + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                    ' Question and answer are joined into one wrapped string inside rectDor, which
                    ' starts 20 units below its row and spans the full margin width.
                    e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " & RichTextBox4.Text, fonteTexto, Brushes.Black, rectDor, formatoQuebra)
                    ' Same 90-characters-per-line estimate as above, with a minimum of 4 rows for
                    ' short answers.
                    If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                        ' Unlike the complaints rule, no extra row is added here. Example: 180
                        ' characters gives Int(2.0) = 2 rows, while 179 characters gives Int(1.99)
                        ' = 1 row, so the count drops by one just below each multiple of 90.
                        nLinha = CInt(nLinha + Int(Len(RichTextBox4.Text) / 90))
                    Else
                        ' Example: a 30-character answer moves nLinha on by 4 rows.
                        nLinha += 4
                    End If
                End If
            End If
            ' unir is a control used as a scratch buffer for joined lists. It is emptied so the
            ' next list starts clean.
            unir.Text = ""
        End If

        ' Head section: it is considered only while fewer than 68 rows are used.
        If nLinha < 68 Then
            ' acabou(8) records that the head section was reached. The checks near the end require
            ' every flag from 7 to 41, so this flag must be set on some pass before the diagnosis
            ' can print. It is set here even when no head box is checked.
            acabou(8) = "sim"
            ' Header plus one row per checked box. Once drawn, pri(8) keeps it from printing
            ' again.
            If (CheckBox117.Checked Or CheckBox116.Checked Or CheckBox115.Checked Or CheckBox114.Checked And Not Module1.pri(8) = "foi") AndAlso Module1.pri(8) <> "foi" Then
                ' Layout rule used throughout: yPos is set to the row of the current nLinha, then
                ' nLinha is advanced. After each drawn entry yPos points at the next free row and
                ' nLinha at the row after it. Any new entry must keep this pair in step or it will
                ' overprint the previous line.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' The heading is drawn on the row computed just above. The next two lines set yPos
                ' to the row under it for the first checked finding and move nLinha one further.
                e.Graphics.DrawString("Cabeça:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Each checked box prints one row at the current yPos and moves both counters down
                ' one row.
                If CheckBox117.Checked Then
                    ' Findings print in the order of these If blocks: 117, 116, 115, 114. Example:
                    ' with 116 and 114 checked, starting at row 10, the heading is on row 10, the
                    ' findings are on rows 11 and 12, and nLinha ends at 14.
                    e.Graphics.DrawString("Oligofrenia", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox116.Checked Then
                    e.Graphics.DrawString("Fontanela afundada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox115.Checked Then
                    e.Graphics.DrawString("Fontenela que se fecha tardiamente", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox114.Checked Then
                    e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                ' The section number is recorded only after all of its rows are drawn.
                Module1.parouno = "8"
                ' nLinha ends one past yPos, and the next section computes its first row from
                ' nLinha. One blank row is therefore left after every list of this kind. In the
                ' example above the next section starts on row 14, with row 13 empty.
                Module1.pri(8) = "foi"
            End If
        End If

        ' Hair section, seven boxes. It needs at most a header plus seven rows, and is considered
        ' while nLinha is 65 or less.
        If nLinha <= 65 Then
            ' Each check sees the nLinha left by the sections before it on this pass. A long
            ' complaints text or head list can therefore push the hair section to a later pass,
            ' while acabou(9) stays unset until then.
            acabou(9) = "sim"
            ' Drawn once. The pri(9) flag blocks a second print on a later pass.
            If (CheckBox121.Checked Or CheckBox120.Checked Or CheckBox119.Checked Or CheckBox118.Checked Or CheckBox134.Checked Or CheckBox138.Checked Or CheckBox139.Checked) AndAlso Module1.pri(9) <> "foi" Then
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' The hair heading uses fonteTexto like its findings. Only the picture, palpation,
                ' pulse and closing headings switch to fonteTitulo.
                e.Graphics.DrawString("Cabelos:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Seven findings plus the heading, so this section uses at most eight rows plus
                ' the blank row left before the next section.
                If CheckBox121.Checked Then
                    e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox120.Checked Then
                    e.Graphics.DrawString("Queda de cabelos repentina", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox119.Checked Then
                    e.Graphics.DrawString("Queda de cabelos em jovens", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox118.Checked Then
                    e.Graphics.DrawString("Cabelos brancos", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox134.Checked Then
                    e.Graphics.DrawString("Queda de cabelos", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox138.Checked Then
                    e.Graphics.DrawString("Cabelos secos e quebradiços", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox139.Checked Then
                    e.Graphics.DrawString("Caspa", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                ' Marks the hair section as the last one printed and as done.
                Module1.parouno = "9"
                ' parouno is written after the rows here, while the ears, nose and most later
                ' sections write it before drawing. Within one pass the final value is the same
                ' either way.
                Module1.pri(9) = "foi"
            End If
        End If

        ' Eye observations section, nine boxes, considered while nLinha is 63 or less.
        If nLinha <= 63 Then
            ' acabou(10) is set before any box test. An eye list with no boxes checked still
            ' counts as reached for the end checks.
            acabou(10) = "sim"
            ' The outer test is true when any of the first eight boxes is checked, or when
            ' CheckBox155 is checked and pri(10) is not yet "foi". The pri(10) test inside then
            ' decides whether anything is drawn.
            If CheckBox153.Checked Or CheckBox145.Checked Or CheckBox144.Checked Or CheckBox143.Checked Or CheckBox142.Checked Or CheckBox141.Checked Or CheckBox140.Checked Or CheckBox154.Checked Or CheckBox155.Checked And Not Module1.pri(10) = "foi" Then
                ' parouno is set to 10 before the printed-once check, even when the section was
                ' already drawn.
                Module1.parouno = "10"
                ' Only the first pass that reaches this point draws the list. Later passes fall
                ' through with nothing drawn.
                If Module1.pri(10) <> "foi" Then
                    ' Setting the flag before drawing makes the list print at most once across
                    ' passes, whatever happens after this point.
                    Module1.pri(10) = "foi"
                    ' linha is advanced here too. It does not affect where rows land.
                    linha = linha + 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Heading on the row taken at the room check. The findings start one row below
                    ' it.
                    e.Graphics.DrawString("Olhos:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Nine findings plus the heading take up to ten rows. A start at row 63 can
                    ' therefore end the list at row 72.
                    If CheckBox153.Checked Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox145.Checked Then
                        e.Graphics.DrawString("Órbitas inchadas ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox144.Checked Then
                        e.Graphics.DrawString("Olhos fundos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox143.Checked Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox142.Checked Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox141.Checked Then
                        e.Graphics.DrawString("Olhos avermelhados", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox140.Checked Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox154.Checked Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox155.Checked Then
                        ' This is the longest entry in the section. It is still drawn at a point,
                        ' with no layout rectangle, so it does not wrap.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
            End If
        End If

        ' The printed-once flag is part of the room check itself here. acabou(11) is set only
        ' while the ears have not yet been printed.
        If nLinha <= 66 AndAlso Module1.pri(11) <> "foi" Then
            ' acabou is not declared in this method, so the value set on the pass that printed the
            ' ears stays for the later end checks. From then on this whole block, including the
            ' acabou update, is skipped.
            acabou(11) = "sim"
            ' Inside the room check pri(11) is already known not to be "foi". The list therefore
            ' prints when any of the three ear boxes is checked.
            If CheckBox156.Checked Or CheckBox157.Checked Or CheckBox174.Checked And Not Module1.pri(11) = "foi" Then
                ' The section number and the done flag are set before drawing, so the section
                ' counts as printed from this pass on.
                Module1.parouno = "11"
                ' From here on this section is skipped whole on every later pass.
                Module1.pri(11) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading on its own row. The three possible findings follow on the rows below it.
                e.Graphics.DrawString("Orelhas:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' At most three findings, so the section uses at most four rows plus the blank row
                ' after it.
                If CheckBox156.Checked Then
                    e.Graphics.DrawString("Hélice flácida e negra", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox157.Checked Then
                    e.Graphics.DrawString("Secreção purulenta do ouvido interno ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox174.Checked Then
                    e.Graphics.DrawString("Hélice rosada ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Nose section: five boxes, considered while nLinha is 66 or less.
        If nLinha <= 66 Then
            ' The nose threshold tests the starting row only. Five findings plus the heading,
            ' started at row 66, can end at row 71.
            acabou(12) = "sim"
            ' Taken as a whole, the test passes when any of the five nose boxes is checked and
            ' pri(12) is not yet "foi".
            If (CheckBox177.Checked Or CheckBox248.Checked Or CheckBox175.Checked Or CheckBox250.Checked Or CheckBox176.Checked And Not Module1.pri(12) = "foi") AndAlso Module1.pri(12) <> "foi" Then
                ' parouno and pri(12) are written before drawing, as for the ears, so a later pass
                ' skips this list.
                Module1.parouno = "12"
                Module1.pri(12) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. The findings follow in the order of the If blocks below.
                e.Graphics.DrawString("Nariz:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' The rows follow the If blocks below, not the order of the box numbers.
                If CheckBox177.Checked Then
                    e.Graphics.DrawString("Secreção aquosa ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox248.Checked Then
                    e.Graphics.DrawString("Sinusite", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox176.Checked Then
                    e.Graphics.DrawString("Secreção constante com mal cheiro ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox250.Checked Then
                    e.Graphics.DrawString("Movimento das asas do nariz ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox175.Checked Then
                    e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Trismus or bruxism answer: one printed row plus one blank row, drawn only when the field
        ' has text.
        If nLinha <= 66 Then
            ' Sections 13, 16 and 33 hold a single text answer instead of check boxes, but they
            ' use the same acabou and pri flags as the lists.
            acabou(13) = "sim"
            ' The answer prints when trism has text and pri(13) is not yet "foi". An empty answer
            ' prints nothing and uses no rows, yet acabou(13) is still set.
            If (trism.Text <> "" And Module1.pri(13) <> "foi") AndAlso Module1.pri(13) <> "foi" Then
                Module1.parouno = "13"
                Module1.pri(13) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Question and answer share one point-drawn line at the left margin.
                e.Graphics.DrawString("Tem trismo ou bruxismo? " & trism.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                ' The extra advance leaves a blank row after the answer.
                linha = linha + 20
                nLinha += 1
            End If
        End If

        ' Lips section: seven boxes, considered while nLinha is 65 or less.
        If nLinha <= 65 Then
            ' acabou(14) is set on any pass whose counter is at 65 or less here, whether or not a
            ' lips box is checked.
            acabou(14) = "sim"
            If (CheckBox184.Checked Or CheckBox183.Checked Or CheckBox182.Checked Or CheckBox181.Checked Or CheckBox180.Checked Or CheckBox179.Checked Or CheckBox178.Checked And Not Module1.pri(14) = "foi") AndAlso Module1.pri(14) <> "foi" Then
                ' Written before drawing, so a later pass skips the lips list.
                Module1.parouno = "14"
                Module1.pri(14) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row for up to seven findings, which can end at row 72 when the section
                ' starts at row 65.
                e.Graphics.DrawString("Lábios:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox184.Checked Then
                    e.Graphics.DrawString("Lábios pálidos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox183.Checked Then
                    e.Graphics.DrawString("Lábios purpúreos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox182.Checked Then
                    e.Graphics.DrawString("vermelho escuros ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox181.Checked Then
                    e.Graphics.DrawString("Lábios secos com rachaduras", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox180.Checked Then
                    e.Graphics.DrawString("Sialorréia", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox179.Checked Then
                    e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox178.Checked Then
                    e.Graphics.DrawString("Contrações ou tiques nos lábios ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Teeth and gums section: ten boxes, the most in this group, so it needs the lowest start
        ' row of 62.
        If nLinha <= 62 Then
            ' This is the lowest fixed start row of the group, since ten findings plus the heading
            ' need eleven rows.
            acabou(15) = "sim"
            ' Any one of the ten boxes triggers the header. Each checked box then adds one row.
            If (CheckBox191.Checked Or CheckBox190.Checked Or CheckBox189.Checked Or CheckBox188.Checked Or CheckBox246.Checked Or CheckBox187.Checked Or CheckBox186.Checked Or CheckBox185.Checked Or CheckBox112.Checked Or CheckBox247.Checked) AndAlso Module1.pri(15) <> "foi" Then
                ' parouno takes the value 15 only on the pass that draws this list.
                Module1.parouno = "15"
                Module1.pri(15) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading, then up to ten findings in If order: 191, 190, 189, 188, 246, 187, 186,
                ' 185, 112, 247.
                e.Graphics.DrawString("Dentes e gengivas:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox191.Checked Then
                    e.Graphics.DrawString("Dentes secos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox190.Checked Then
                    e.Graphics.DrawString("Dente seco como osso morto ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox189.Checked Then
                    e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox188.Checked Then
                    e.Graphics.DrawString("Mastigar durante o sono ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox246.Checked Then
                    e.Graphics.DrawString("Gengivite", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox187.Checked Then
                    e.Graphics.DrawString("Gengiva pálida ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox186.Checked Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox185.Checked Then
                    e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox112.Checked Then
                    e.Graphics.DrawString("Dor das gengivas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox247.Checked Then
                    e.Graphics.DrawString("Gengiva com hemorragia", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Throat answer: taken from the combo text, one row plus one blank row.
        If nLinha <= 66 Then
            ' The throat section is a single combo answer. acabou(16) is set even when the combo
            ' is empty.
            acabou(16) = "sim"
            ' Prints when ComboBox7 has text and pri(16) is not yet "foi".
            If (ComboBox7.Text <> "" And Module1.pri(16) <> "foi") AndAlso Module1.pri(16) <> "foi" Then
                Module1.parouno = "16"
                Module1.pri(16) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' One point-drawn line made of "Garganta " followed by the combo text.
                e.Graphics.DrawString("Garganta " & ComboBox7.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                linha = linha + 20
                ' Advances past a blank row after the throat answer.
                nLinha += 1
            End If
        End If

        ' Room threshold for the sweat section. It starts at 56 and grows by one for each
        ' unchecked box, so it works out to 56 + 14 - checked = 70 - checked. Each checked box
        ' costs one printed line. Example: with 3 boxes checked the section fits only while nLinha
        ' < 67.
        paradiminuir = 56
        ' Each If adds one to the threshold for an unchecked box. Checking a box therefore lowers
        ' the row by which this section must start.
        If Not CheckBox198.Checked Then paradiminuir = paradiminuir + 1
        ' paradiminuir is not declared in this method. Each computed section resets it from a
        ' fresh base before counting, so no value carries from one section to the next.
        If Not CheckBox197.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox196.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox195.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox194.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox193.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox104.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox203.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox202.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox201.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox200.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox199.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox192.Checked Then paradiminuir = paradiminuir + 1
        ' Fourteen boxes: none checked gives 70, all fourteen checked gives 56. Each checked box
        ' lowers the start limit by the one row it will take.
        If Not CheckBox103.Checked Then paradiminuir = paradiminuir + 1
        ' If the section does not fit, acabou(17) stays unset and everything after it waits for a
        ' later pass.
        If nLinha < paradiminuir Then
            ' A section that fails its check does not stop the ones after it. Example: nLinha at
            ' 60 with all fourteen sweat boxes checked fails here against a limit of 56. The sleep
            ' answers below still pass their limit of 68 and print on this pass, ahead of the
            ' sweat list.
            acabou(17) = "sim"
            ' Taken as a whole, this prints when any of the fourteen boxes is checked and pri(17)
            ' is not yet "foi".
            If (CheckBox198.Checked Or CheckBox197.Checked Or CheckBox196.Checked Or CheckBox195.Checked Or CheckBox194.Checked Or CheckBox193.Checked Or CheckBox104.Checked Or CheckBox203.Checked Or CheckBox202.Checked Or CheckBox201.Checked Or CheckBox200.Checked Or CheckBox199.Checked Or CheckBox192.Checked Or CheckBox103.Checked And Not Module1.pri(17) = "foi") AndAlso Module1.pri(17) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "17"
                Module1.pri(17) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. The findings follow in If order, one row each, all at the left
                ' margin.
                e.Graphics.DrawString("Transpiração:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox198.Checked Then
                    e.Graphics.DrawString("Transpiração espontânea ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox197.Checked Then
                    e.Graphics.DrawString("Transpiração noturna ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox196.Checked Then
                    e.Graphics.DrawString("Suor frio", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox195.Checked Then
                    e.Graphics.DrawString("Transpiração excessiva no tórax ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox194.Checked Then
                    e.Graphics.DrawString("Transpiração na cabeça ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox193.Checked Then
                    e.Graphics.DrawString("Suor quente", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox104.Checked Then
                    e.Graphics.DrawString("Não transpira", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox203.Checked Then
                    ' Point-drawn like every finding in this list, so this long text stays on one
                    ' line.
                    e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox202.Checked Then
                    e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox201.Checked Then
                    e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox200.Checked Then
                    e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox199.Checked Then
                    e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox192.Checked Then
                    e.Graphics.DrawString("Transpiração na cabeça após doença grave ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox103.Checked Then
                    e.Graphics.DrawString("Transpira pouco", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Sleep answers. Any one of the three fields is enough to print the group. Each field sets
        ' pri(18) on its own when it prints.
        If nLinha <= 68 Then
            ' The sleep group has three separate answers, and each one prints only when its own
            ' field has text.
            acabou(18) = "sim"
            ' The group is entered when any of the three fields has text and pri(18) is not yet
            ' "foi".
            If (TextBox6.Text <> "" Or dormerapid.Text <> "" Or comodorm.Text <> "") AndAlso Module1.pri(18) <> "foi" Then
                If TextBox6.Text <> "" Then
                    ' parouno and pri(18) are written inside each field's branch, so they change
                    ' only when that field has text.
                    Module1.parouno = "18"
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' The bedtime question takes the row just computed, and nLinha moves one past
                    ' it.
                    nLinha += 1
                    Module1.pri(18) = "foi"
                    ' Bedtime answer: one row plus one blank row after it.
                    e.Graphics.DrawString("A que horas costuma se deitar? " & TextBox6.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    ' Second advance, which leaves a blank row below the bedtime answer.
                    nLinha += 1
                End If
                ' Example: starting at row 30 with all three answers, bedtime is on row 30, the
                ' quick-sleep answer on row 32 and the sleep-quality answer on row 34. nLinha ends
                ' at 35.
                If dormerapid.Text <> "" Then
                    Module1.parouno = "18"
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' Only one advance for this answer. The gap before the next answer comes from
                    ' the sleep-quality branch, not from here.
                    nLinha += 1
                    Module1.pri(18) = "foi"
                    ' The row for this answer is advanced before drawing, and no blank row is
                    ' added after it.
                    e.Graphics.DrawString("Dorme rapidamente? " & dormerapid.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                End If
                If comodorm.Text <> "" Then
                    Module1.parouno = "18"
                    ' The counter moves one row before yPos is recomputed, leaving a blank row
                    ' above the sleep-quality answer.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    Module1.pri(18) = "foi"
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' Drawn on the row after the one skipped above.
                    e.Graphics.DrawString("Como é teu sono? " & comodorm.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    ' nLinha ends one past the sleep-quality row.
                    nLinha += 1
                End If
            End If
        End If

        ' Dream answers, considered while nLinha is 65 or less.
        If nLinha <= 65 Then
            ' acabou(19) is set on any pass that reaches here with nLinha at 65 or less, even when
            ' both dream fields are empty.
            acabou(19) = "sim"
            ' Entered when either dream field has text and pri(19) is not yet "foi".
            If (sonh.Text <> "" Or comosaosonhos.Text <> "") AndAlso Module1.pri(19) <> "foi" Then
                If sonh.Text <> "" Then
                    Module1.parouno = "19"
                    Module1.pri(19) = "foi"
                    ' One blank row above the first answer.
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' Example: from row 40, row 40 stays blank, "Sonha?" goes on row 41, the
                    ' second answer goes on row 42, and nLinha ends at 43.
                    e.Graphics.DrawString("Sonha? " & sonh.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
                If comosaosonhos.Text <> "" Then
                    Module1.parouno = "19"
                    Module1.pri(19) = "foi"
                    ' The second answer uses the current row. It is not preceded by a blank row.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' When sonh is empty, this answer goes on the current row with no blank row
                    ' above it.
                    e.Graphics.DrawString("Como são seus sonhos? " & comosaosonhos.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
            End If
        End If

        ' Appetite answers, considered while nLinha is 67 or less.
        If nLinha <= 67 Then
            ' acabou(20) is set whenever nLinha is 67 or less here.
            acabou(20) = "sim"
            ' Entered when any of the three appetite combos has text and pri(20) is not yet "foi".
            If (ComboBox14.Text <> "" Or ComboBox15.Text <> "" Or ComboBox16.Text <> "") AndAlso Module1.pri(20) <> "foi" Then
                If ComboBox14.Text <> "" Then
                    Module1.parouno = "20"
                    Module1.pri(20) = "foi"
                    ' One row is skipped before the question and one after it, then the counter
                    ' moves again. The question ends up with a blank row above and below.
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    e.Graphics.DrawString("Tem um bom apetite? " & ComboBox14.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    ' Example: from row 20 the question is drawn on row 21 and nLinha ends at 23,
                    ' so row 22 stays blank.
                    nLinha += 1
                End If
                If ComboBox15.Text <> "" Then
                    Module1.parouno = "20"
                    Module1.pri(20) = "foi"
                    ' Drawn at x = 360 page units on the same row as the question before it, or
                    ' on a row of its own when that question has no answer.
                    If ComboBox14.Text = "" Then
                        ' When ComboBox14 is empty, yPos still holds the row left by an earlier
                        ' section. It is recomputed here so the answer gets a row of its own.
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    ' When this answer shares the question's row, this branch does not advance
                    ' nLinha. The next answer is then placed from the counter left by the
                    ' question.
                    e.Graphics.DrawString("Come muito? " & ComboBox15.Text, fonteTexto, Brushes.Black, 360, yPos, New StringFormat())
                    linha = linha + 20
                End If
                If ComboBox16.Text <> "" Then
                    Module1.parouno = "20"
                    Module1.pri(20) = "foi"
                    ' Example: from row 20 with all three answers, "Tem um bom apetite?" and "Come
                    ' muito?" share row 21, the summary goes on row 23, and nLinha ends at 24.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' The summary row uses the row after the blank one left by the first question.
                    e.Graphics.DrawString("Sobre apetite e digestão: " & ComboBox16.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
            End If
        End If

        ' Thirst answers. They use the same two-column layout as the appetite block, considered
        ' while nLinha is 66 or less.
        If nLinha <= 66 Then
            ' Same layout rules as the appetite block, using acabou(21) and pri(21).
            acabou(21) = "sim"
            ' Entered when any of the three thirst combos has text and pri(21) is not yet "foi".
            If (ComboBox17.Text <> "" Or ComboBox18.Text <> "" Or ComboBox20.Text <> "") AndAlso Module1.pri(21) <> "foi" Then
                If ComboBox17.Text <> "" Then
                    Module1.parouno = "21"
                    Module1.pri(21) = "foi"
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Example: from row 30 this question lands on row 31 and nLinha ends at 33,
                    ' leaving row 32 blank.
                    e.Graphics.DrawString("Sente muita sede? " & ComboBox17.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
                If ComboBox18.Text <> "" Then
                    Module1.parouno = "21"
                    Module1.pri(21) = "foi"
                    ' Right-hand column at x = 360 on the same row as the thirst question, or on
                    ' a row of its own when that question has no answer.
                    If ComboBox17.Text = "" Then
                        ' When the thirst question is empty, this answer takes the current row and
                        ' moves nLinha one past it.
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    ' Drawn on yPos. When the question is present that is the question's row, and
                    ' nLinha does not move here.
                    e.Graphics.DrawString("Bebe muito líquido? " & ComboBox18.Text, fonteTexto, Brushes.Black, 360, yPos, New StringFormat())
                    linha = linha + 20
                End If
                If ComboBox20.Text <> "" Then
                    Module1.parouno = "21"
                    Module1.pri(21) = "foi"
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' The summary row goes below the two-column row, one row on its own.
                    e.Graphics.DrawString("Sobre a sede: " & ComboBox20.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
            End If
        End If

        ' Hearing answers, considered while nLinha is 66 or less.
        If nLinha <= 66 Then
            ' acabou(22) is set whenever nLinha is 66 or less here.
            acabou(22) = "sim"
            ' Entered when any of the three hearing fields has text and pri(22) is not yet "foi".
            If (ComboBox22.Text <> "" Or senteouvidu.Text <> "" Or quesenteouvidos.Text <> "") AndAlso Module1.pri(22) <> "foi" Then
                If ComboBox22.Text <> "" Then
                    Module1.parouno = "22"
                    Module1.pri(22) = "foi"
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Drawn one row below the row the block started on, with a blank row left
                    ' after it.
                    e.Graphics.DrawString("Ouve bem? " & ComboBox22.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
                If senteouvidu.Text <> "" Then
                    Module1.parouno = "22"
                    Module1.pri(22) = "foi"
                    ' Offset 360 from the left margin, not from the page edge, so it sits as far
                    ' right as the margin is wide.
                    If ComboBox22.Text = "" Then
                        ' Gives the ears answer its own row when the hearing question is empty.
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    e.Graphics.DrawString("Sente algo nos ouvidos? " & senteouvidu.Text, fonteTexto, Brushes.Black, margemEsq + 360, yPos, New StringFormat())
                    linha = linha + 20
                End If
                If quesenteouvidos.Text <> "" Then
                    Module1.parouno = "22"
                    Module1.pri(22) = "foi"
                    ' Example: from row 30 with all three fields, the hearing question and the
                    ' ears answer share row 31, and this answer lands on row 33.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' What is felt in the ears gets its own row below the two-column row.
                    e.Graphics.DrawString("O que sente nos ouvidos? " & quesenteouvidos.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
            End If
        End If

        ' Vision answers, considered while nLinha is 66 or less.
        If nLinha <= 66 Then
            ' acabou(23) is set whenever nLinha is 66 or less here.
            acabou(23) = "sim"
            ' Entered when any of the three vision fields has text and pri(23) is not yet "foi".
            If (ComboBox25.Text <> "" Or algoolhos.Text <> "" Or sentenosolhos.Text <> "") AndAlso Module1.pri(23) <> "foi" Then
                If ComboBox25.Text <> "" Then
                    Module1.parouno = "23"
                    Module1.pri(23) = "foi"
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Example: from row 40 this question is on row 41 and nLinha ends at 43, with
                    ' row 42 kept blank for the summary to skip.
                    e.Graphics.DrawString("Enxerga bem? " & ComboBox25.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
                If algoolhos.Text <> "" Then
                    Module1.parouno = "23"
                    Module1.pri(23) = "foi"
                    ' Right-hand column at x = 360 page units, sharing the row of the vision
                    ' question.
                    If ComboBox25.Text = "" Then
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    ' Shares the vision question's row when that question is present. Otherwise it
                    ' takes a row of its own computed just above.
                    e.Graphics.DrawString("Sente algo nos olhos? " & algoolhos.Text, fonteTexto, Brushes.Black, 360, yPos, New StringFormat())
                    linha = linha + 20
                End If
                If sentenosolhos.Text <> "" Then
                    Module1.parouno = "23"
                    Module1.pri(23) = "foi"
                    ' The last vision answer goes on the current nLinha row and advances it by
                    ' one.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("O que sente nos olhos? " & sentenosolhos.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
            End If
        End If

        ' Speech section: threshold 42 + 10 - checked = 52 - checked. Example: 2 boxes checked
        ' means it must start before row 50.
        paradiminuir = 42
        ' The speech section uses a base of 42, lower than its neighbours. Ten boxes: none checked
        ' gives 52, all checked gives 42.
        If Not CheckBox87.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox88.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox90.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox89.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox91.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox99.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox100.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox105.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox102.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox101.Checked Then paradiminuir = paradiminuir + 1
        ' If it fits, acabou(24) is set whether or not any box is checked.
        If nLinha < paradiminuir Then
            ' acabou(24) is set whenever the speech check passes.
            acabou(24) = "sim"
            ' Prints when any of the ten boxes is checked and pri(24) is not yet "foi".
            If (CheckBox87.Checked Or CheckBox88.Checked Or CheckBox90.Checked Or CheckBox89.Checked Or CheckBox91.Checked Or CheckBox99.Checked Or CheckBox100.Checked Or CheckBox105.Checked Or CheckBox102.Checked Or CheckBox101.Checked) AndAlso Module1.pri(24) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "24"
                Module1.pri(24) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. The findings follow in If order.
                e.Graphics.DrawString("Fala:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox87.Checked Then
                    e.Graphics.DrawString("Fala incoerente", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox88.Checked Then
                    ' Point-drawn like the others, so this row holds one finding however long the
                    ' text is.
                    e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox90.Checked Then
                    e.Graphics.DrawString("Afonia súbita", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox89.Checked Then
                    e.Graphics.DrawString("Rouquidão", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox91.Checked Then
                    e.Graphics.DrawString("Chorosa, gemência", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox99.Checked Then
                    e.Graphics.DrawString("Fala muito e em voz alta ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox100.Checked Then
                    e.Graphics.DrawString("Fala pouco e em voz baixa", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox105.Checked Then
                    e.Graphics.DrawString("Delírio em voz alta e forte ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox102.Checked Then
                    e.Graphics.DrawString("Delírio em voz baixa e fraca ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox101.Checked Then
                    e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Breathing section: threshold 55 + 17 - checked = 72 - checked. Example: 4 boxes checked
        ' gives nLinha < 68.
        paradiminuir = 55
        ' The breathing section has seventeen boxes on a base of 55.
        If Not CheckBox96.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox148.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox147.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox93.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox94.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox98.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox97.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox146.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox92.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox205.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox206.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox95.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox151.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox150.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox149.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox208.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox207.Checked Then paradiminuir = paradiminuir + 1
        ' Each box counts one row in the limit, including CheckBox206, whose entry below draws two
        ' rows. Example: none checked gives 72, all checked gives 55.
        If nLinha < paradiminuir Then
            ' acabou(25) is set whenever the breathing check passes.
            acabou(25) = "sim"
            ' Any of the seventeen boxes prints the header. Each checked box prints at least one
            ' row.
            If (CheckBox96.Checked Or CheckBox148.Checked Or CheckBox147.Checked Or CheckBox93.Checked Or CheckBox94.Checked Or CheckBox98.Checked Or CheckBox97.Checked Or CheckBox146.Checked Or CheckBox92.Checked Or CheckBox205.Checked Or CheckBox95.Checked Or CheckBox151.Checked Or CheckBox150.Checked Or CheckBox149.Checked Or CheckBox208.Checked Or CheckBox207.Checked Or CheckBox206.Checked) AndAlso Module1.pri(25) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "25"
                Module1.pri(25) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. Up to seventeen findings follow, one of which uses two rows.
                e.Graphics.DrawString("Respiração:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox96.Checked Then
                    e.Graphics.DrawString("Respiração fraca", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox148.Checked Then
                    e.Graphics.DrawString("Respiração ruidosa ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox147.Checked Then
                    e.Graphics.DrawString("Respiração forte e ruidosa ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox93.Checked Then
                    e.Graphics.DrawString("Respiração forçada ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox94.Checked Then
                    e.Graphics.DrawString("Tosse seca ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox98.Checked Then
                    e.Graphics.DrawString("Tosse rouca ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox97.Checked Then
                    e.Graphics.DrawString("Tosse clara ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox146.Checked Then
                    e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox92.Checked Then
                    e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox205.Checked Then
                    e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox206.Checked Then
                    ' This entry is split by hand into two DrawString calls, because point-drawn
                    ' text does not wrap. It uses two rows.
                    e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Second half of the split entry, drawn on the following row.
                    e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox95.Checked Then
                    e.Graphics.DrawString("Falta de ar ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox151.Checked Then
                    e.Graphics.DrawString("Tosse com secreção fluida ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox150.Checked Then
                    e.Graphics.DrawString("Tosse com secreção branca ou amarela ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox149.Checked Then
                    e.Graphics.DrawString("Tosse com secreção esverdeada ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox208.Checked Then
                    e.Graphics.DrawString("Bronquite 'em crise'", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox207.Checked Then
                    e.Graphics.DrawString("Bronquite crônica", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Stool section: threshold 42 + 11 - checked = 53 - checked.
        paradiminuir = 42
        ' The stool section uses a base of 42 with eleven boxes: none checked gives 53, all
        ' checked gives 42.
        If Not CheckBox209.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox111.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox110.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox109.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox108.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox107.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox214.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox213.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox212.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox106.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox210.Checked Then paradiminuir = paradiminuir + 1
        If nLinha < paradiminuir Then
            ' acabou(26) is set whenever the stool check passes.
            acabou(26) = "sim"
            ' Prints when any of the eleven boxes is checked and pri(26) is not yet "foi".
            If (CheckBox209.Checked Or CheckBox111.Checked Or CheckBox110.Checked Or CheckBox109.Checked Or CheckBox108.Checked Or CheckBox107.Checked Or CheckBox214.Checked Or CheckBox213.Checked Or CheckBox212.Checked Or CheckBox106.Checked Or CheckBox210.Checked) AndAlso Module1.pri(26) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "26"
                Module1.pri(26) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. The findings follow in If order, one row each.
                e.Graphics.DrawString("Fezes:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Example: from row 30 with two boxes checked, the heading is on row 30, the
                ' findings on rows 31 and 32, and nLinha ends at 34.
                If CheckBox209.Checked Then
                    e.Graphics.DrawString("Fezes finas e consistentes ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox111.Checked Then
                    e.Graphics.DrawString("Diarréia com alimentos não digeridos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox110.Checked Then
                    e.Graphics.DrawString("Fezes retidas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox109.Checked Then
                    e.Graphics.DrawString("Fezes finas com água ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox108.Checked Then
                    e.Graphics.DrawString("Fezes com muco ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox107.Checked Then
                    e.Graphics.DrawString("Fezes secas e duras", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox214.Checked Then
                    e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox213.Checked Then
                    e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox212.Checked Then
                    e.Graphics.DrawString("Fezes pegajosas como gelatina ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox106.Checked Then
                    e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox210.Checked Then
                    e.Graphics.DrawString("Fezes vermelhas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Urine section: threshold 42 + 10 - checked = 52 - checked.
        paradiminuir = 42
        ' The urine section has ten boxes on a base of 42, so its limit runs from 52 down to 42.
        If Not CheckBox129.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox128.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox127.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox126.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox113.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox125.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox124.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox123.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox122.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox215.Checked Then paradiminuir = paradiminuir + 1
        If nLinha < paradiminuir Then
            ' acabou(27) is set whenever the urine check passes.
            acabou(27) = "sim"
            ' Prints when any of the ten boxes is checked and pri(27) is not yet "foi".
            If (CheckBox129.Checked Or CheckBox128.Checked Or CheckBox127.Checked Or CheckBox126.Checked Or CheckBox113.Checked Or CheckBox125.Checked Or CheckBox124.Checked Or CheckBox123.Checked Or CheckBox122.Checked Or CheckBox215.Checked) AndAlso Module1.pri(27) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "27"
                Module1.pri(27) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. The findings follow in If order.
                e.Graphics.DrawString("Urina:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Each checked box adds one row. Ten checked boxes from row 30 end with nLinha at
                ' 42.
                If CheckBox129.Checked Then
                    e.Graphics.DrawString("Escura", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox128.Checked Then
                    e.Graphics.DrawString("Clara e abundante", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox127.Checked Then
                    e.Graphics.DrawString("Muita urina", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox126.Checked Then
                    e.Graphics.DrawString("Pouca urina", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox113.Checked Then
                    e.Graphics.DrawString("Urina escassa e amarela ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox125.Checked Then
                    e.Graphics.DrawString("Incontinência/solta ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox124.Checked Then
                    e.Graphics.DrawString("Com  sangue /retenção ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox123.Checked Then
                    e.Graphics.DrawString("Enurese noturna ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox122.Checked Then
                    e.Graphics.DrawString("Noctúria", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox215.Checked Then
                    e.Graphics.DrawString("Hematúria", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Menstruation section: threshold 56 + 15 - checked = 71 - checked. Example: 5 boxes
        ' checked gives nLinha < 66.
        paradiminuir = 56
        ' Fifteen boxes on a base of 56: none checked gives 71, all checked gives 56.
        If Not CheckBox137.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox136.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox249.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox130.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox132.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox133.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox218.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox135.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox221.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox220.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox219.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox223.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox224.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox225.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox211.Checked Then paradiminuir = paradiminuir + 1
        ' The test is strict. Example: with five boxes checked the limit is 66, so nLinha at 66
        ' fails and the list waits.
        If nLinha < paradiminuir Then
            ' acabou(28) is set whenever the menstruation check passes.
            acabou(28) = "sim"
            If (CheckBox137.Checked Or CheckBox136.Checked Or CheckBox249.Checked Or CheckBox130.Checked Or CheckBox132.Checked Or CheckBox133.Checked Or CheckBox218.Checked Or CheckBox135.Checked Or CheckBox221.Checked Or CheckBox220.Checked Or CheckBox219.Checked Or CheckBox223.Checked Or CheckBox224.Checked Or CheckBox225.Checked Or CheckBox211.Checked) AndAlso Module1.pri(28) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "28"
                Module1.pri(28) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. Up to fifteen findings follow in If order.
                e.Graphics.DrawString("Menstruação:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' One row per checked box, point-drawn at the left margin.
                If CheckBox137.Checked Then
                    e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox136.Checked Then
                    e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox249.Checked Then
                    e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox130.Checked Then
                    e.Graphics.DrawString("Hipomenorréia", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox132.Checked Then
                    e.Graphics.DrawString("Amenorréia ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox133.Checked Then
                    e.Graphics.DrawString("Dismenorréia 'cólicas'", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox218.Checked Then
                    e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox135.Checked Then
                    e.Graphics.DrawString("Metrorragia, irregular ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox221.Checked Then
                    e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox220.Checked Then
                    e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox219.Checked Then
                    e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox223.Checked Then
                    e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox224.Checked Then
                    e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox225.Checked Then
                    e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox211.Checked Then
                    e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Leucorrhea section: threshold 67 + 5 - checked = 72 - checked.
        paradiminuir = 67
        ' The leucorrhea section has five boxes on a base of 67, giving a limit between 67 and 72.
        If Not CheckBox227.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox226.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox228.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox222.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox131.Checked Then paradiminuir = paradiminuir + 1
        ' Example: with two boxes checked the limit is 70, so the list is admitted only while
        ' nLinha is 69 or less.
        If nLinha < paradiminuir Then
            ' acabou(29) is set whenever this check passes.
            acabou(29) = "sim"
            If (CheckBox227.Checked Or CheckBox226.Checked Or CheckBox228.Checked Or CheckBox222.Checked Or CheckBox131.Checked) AndAlso Module1.pri(29) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "29"
                Module1.pri(29) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. Up to five findings follow in If order.
                e.Graphics.DrawString("Leucorréia:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox227.Checked Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox226.Checked Then
                    e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox228.Checked Then
                    e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox222.Checked Then
                    e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox131.Checked Then
                    e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Hiccup, belching and vomiting section: threshold 63 + 9 - checked = 72 - checked.
        paradiminuir = 63
        ' Nine boxes on a base of 63, giving a limit between 63 and 72.
        If Not CheckBox232.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox231.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox230.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox229.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox216.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox235.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox234.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox233.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox217.Checked Then paradiminuir = paradiminuir + 1
        ' Example: with three boxes checked the limit is 69.
        If nLinha < paradiminuir Then
            ' acabou(30) is set whenever this check passes.
            acabou(30) = "sim"
            If (CheckBox232.Checked Or CheckBox231.Checked Or CheckBox230.Checked Or CheckBox229.Checked Or CheckBox216.Checked Or CheckBox235.Checked Or CheckBox234.Checked Or CheckBox233.Checked Or CheckBox217.Checked) AndAlso Module1.pri(30) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "30"
                Module1.pri(30) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. Up to nine findings follow in If order.
                e.Graphics.DrawString("Soluço, arroto e vômito:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox232.Checked Then
                    e.Graphics.DrawString("Soluço ruidoso e forte ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox231.Checked Then
                    e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox230.Checked Then
                    e.Graphics.DrawString("Arroto com cheiro ácido ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox229.Checked Then
                    e.Graphics.DrawString("Arroto com som alto ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox216.Checked Then
                    e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox235.Checked Then
                    e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox234.Checked Then
                    e.Graphics.DrawString("Vômito amarelo de sabor amargo ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox233.Checked Then
                    e.Graphics.DrawString("Vômito ácido e fétido ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox217.Checked Then
                    e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Smell section: threshold 66 + 6 - checked = 72 - checked.
        paradiminuir = 66
        ' Six boxes on a base of 66, giving a limit between 66 and 72.
        If Not CheckBox241.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox240.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox239.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox238.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox237.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox236.Checked Then paradiminuir = paradiminuir + 1
        ' Example: with all six boxes checked the limit is 66, so the list must start by row 65.
        If nLinha < paradiminuir Then
            ' acabou(31) is set whenever the smell check passes.
            acabou(31) = "sim"
            If (CheckBox241.Checked Or CheckBox240.Checked Or CheckBox239.Checked Or CheckBox238.Checked Or CheckBox237.Checked Or CheckBox236.Checked) AndAlso Module1.pri(31) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "31"
                Module1.pri(31) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. Up to six findings follow in If order.
                e.Graphics.DrawString("Olfação:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox241.Checked Then
                    e.Graphics.DrawString("Hálito fétido na boca", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox240.Checked Then
                    e.Graphics.DrawString("Hálito ácido ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox239.Checked Then
                    e.Graphics.DrawString("Cheiro de peixe ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox238.Checked Then
                    e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox237.Checked Then
                    e.Graphics.DrawString("Flatulência fétida ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox236.Checked Then
                    e.Graphics.DrawString("Catarro com sangue com cheiro fétido", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Vertigo section: threshold 42 + 6 - checked = 48 - checked. It must start much higher on
        ' the page than its neighbours.
        paradiminuir = 42
        ' Six boxes on a base of 42, giving a limit between 42 and 48.
        If Not CheckBox245.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox242.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox204.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox243.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox244.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox251.Checked Then paradiminuir = paradiminuir + 1
        ' Each box counts one row in the limit, including CheckBox245, whose entry draws two rows.
        If nLinha < paradiminuir Then
            ' acabou(32) is set whenever the vertigo check passes.
            acabou(32) = "sim"
            If (CheckBox245.Checked Or CheckBox242.Checked Or CheckBox204.Checked Or CheckBox243.Checked Or CheckBox244.Checked Or CheckBox251.Checked) AndAlso Module1.pri(32) <> "foi" Then
                ' Written before drawing, so a later pass skips this list.
                Module1.parouno = "32"
                Module1.pri(32) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row. Up to six findings follow in If order.
                e.Graphics.DrawString("Vertigens:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If CheckBox245.Checked Then
                    ' This entry is split by hand across two DrawString calls and uses two rows.
                    e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Second half of the split entry, drawn on the following row.
                    e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox242.Checked Then
                    e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox204.Checked Then
                    e.Graphics.DrawString("Tontura crônica com inicio gradual", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox243.Checked Then
                    e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox244.Checked Then
                    e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox251.Checked Then
                    e.Graphics.DrawString("Tontura aguda e forte com inicio subito", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
            End If
        End If

        ' Pregnancy answer, printed once when the combo has text.
        If nLinha <= 66 Then
            ' acabou(33) is set whenever nLinha is 66 or less here, with or without a pregnancy
            ' answer.
            acabou(33) = "sim"
            ' Prints when ComboBox31 has text and pri(33) is not yet "foi". TextBox20 is read only
            ' inside this branch, so a duration with no pregnancy answer is not printed.
            If (ComboBox31.Text <> "" And Module1.pri(33) <> "foi") AndAlso Module1.pri(33) <> "foi" Then
                Module1.parouno = "33"
                Module1.pri(33) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' One row plus one blank row after it.
                e.Graphics.DrawString("Está grávida? " & ComboBox31.Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                linha = linha + 20
                ' Advances past a blank row after the question.
                nLinha += 1
                If TextBox20.Text <> "" Then
                    Module1.parouno = "33"
                    Module1.pri(33) = "foi"
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Example: from row 20, the question is on row 20 and the duration on row 22
                    ' at x = 300, a fixed page coordinate. nLinha ends at 24.
                    e.Graphics.DrawString("Quanto tempo? " & TextBox20.Text, fonteTexto, Brushes.Black, 300, yPos, New StringFormat())
                    linha = linha + 20
                    nLinha += 1
                End If
            End If
        End If

        ' Other-symptoms block. The room check includes the printed-once flag, so acabou(34) is
        ' set only while the block is still unprinted.
        If nLinha <= 64 AndAlso Module1.pri(34) <> "foi" Then
            Dim sizeSintomas As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)
            ' One blank row, then the counter is moved past the current row before any clamp.
            nLinha += 1
            ' pos is 0, so this equals the other yPos formulas. yPos is computed again before the
            ' symptom text is drawn.
            yPos = nLinha * fonteTexto.GetHeight(e.Graphics)
            nLinha += 1
            ' On a pass that has printed little so far, the block still starts no higher than row
            ' 9.
            If nLinha < 9 Then
                nLinha = 9
            End If
            ' acabou(34) is set only inside the room check, which also requires pri(34) not to be
            ' "foi". After the block prints, this flag keeps the value from the printing pass.
            acabou(34) = "sim"
            ' Without entries only the flags and the blank rows above take effect.
            If sintomaspaciente.Items.Count <> 0 Then
                ' parouno and pri(34) are set only when the list has entries. An empty list leaves
                ' pri(34) unset, so the block is entered again on later passes and adds its blank
                ' rows each time.
                Module1.parouno = "34"
                Module1.pri(34) = "foi"
                unir.Text = ""
                unun = ""
                ' Index 0 is safe because the count was checked just above. An empty first entry
                ' leaves the text starting with ", ".
                If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                    ' Example: entries 'A', '' and 'C' give 'A, , C', since empty entries after
                    ' the first are kept.
                    unun = sintomaspaciente.Items(0).SubItems(0).Text
                End If
                For indice As Integer = 1 To sintomaspaciente.Items.Count - 1
                    unun = unun & ", " & sintomaspaciente.Items(indice).SubItems(0).Text
                Next
                unir.Text = unun
                ' One more row before the text. Example: entered at row 30, the text is drawn on
                ' row 33. Entered at row 2, the clamp gives row 9 and the text is drawn on row 10.
                nLinha += 1
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' Ten rows are reserved for the symptom text before its length is considered. The
                ' length rule then adds Int(len / 90) - 1 more rows, or 2 when the text is under
                ' 90 characters. Example: 300 characters gives 10 + 2 = 12 rows. 120 characters
                ' gives 10 + 0 = 10 rows. 50 characters gives 10 + 2 = 12 rows.
                nLinha += 10
                Dim rectSintomas2 As New RectangleF(e.MarginBounds.Left, yPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                ' rectSintomas starts exactly on the text row and spans the margin width, so
                ' wrapped lines continue down from there.
                Dim rectSintomas As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                e.Graphics.MeasureString("Outros sintomas: " & unir.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                ' Drawn into a margin-wide rectangle so long symptom lists wrap. The row budget
                ' comes from the length rule below, not from the wrapped height.
                e.Graphics.DrawString("Outros sintomas: " & unir.Text, fonteTexto, Brushes.Black, rectSintomas, formatoQuebra)
                ' yPos moves to the row after the ten reserved rows. The length rule then adjusts
                ' nLinha.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                If Int(Len(unir.Text) / 90) > 0 Then
                    nLinha = CInt(nLinha + (Int(Len(unir.Text) / 90) - 1))
                Else
                    nLinha += 2
                End If
            End If
            ' Empties the scratch control so later joined lists do not inherit this text.
            unir.Text = ""
        End If

        ' Face reading section: threshold 25 + 26 - checked = 51 - checked. Example: 6 boxes
        ' checked gives nLinha < 45.
        paradiminuir = 25
        ' The face reading section has twenty-six boxes on a base of 25. None checked gives 51,
        ' all checked gives 25.
        If Not CheckBox67.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox66.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox65.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox70.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox69.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox68.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox73.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox72.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox71.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox76.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox75.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox74.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox79.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox78.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox77.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox84.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox83.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox82.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox81.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox86.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox85.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox256.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox255.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox254.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox253.Checked Then paradiminuir = paradiminuir + 1
        If Not CheckBox80.Checked Then paradiminuir = paradiminuir + 1
        ' This gate also encloses the tongue and eye blocks. If the face section does not fit,
        ' neither of those is considered on this pass, and acabou(36) and acabou(37) stay unset.
        If nLinha < paradiminuir Then
            ' The face block also starts no higher than row 9.
            If nLinha < 9 Then
                nLinha = 9
            End If
            ' acabou(35) is set whenever the face check passes, after the row-9 clamp.
            acabou(35) = "sim"
            ' Prints when any of the twenty-six boxes is checked and pri(35) is not yet "foi".
            If (CheckBox67.Checked Or CheckBox66.Checked Or CheckBox65.Checked Or CheckBox70.Checked Or CheckBox253.Checked Or CheckBox254.Checked Or CheckBox255.Checked Or CheckBox256.Checked Or CheckBox69.Checked Or CheckBox68.Checked Or CheckBox73.Checked Or CheckBox72.Checked Or CheckBox71.Checked Or CheckBox76.Checked Or CheckBox75.Checked Or CheckBox74.Checked Or CheckBox79.Checked Or CheckBox78.Checked Or CheckBox77.Checked Or CheckBox84.Checked Or CheckBox83.Checked Or CheckBox82.Checked Or CheckBox81.Checked Or CheckBox86.Checked Or CheckBox85.Checked Or CheckBox80.Checked) AndAlso Module1.pri(35) <> "foi" Then
                ' The face picture is taller than a short list of findings. Lines are reserved 24
                ' rows below the heading row so the next section starts under the picture whatever
                ' number of boxes is checked.
                Dim limiteFace As Integer = nLinha + 24
                ' Heading row. The picture and the heading are both placed at this yPos.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' This block never writes parouno. Only pri(35) records that it was drawn.
                Module1.pri(35) = "foi"
                ' The face picture is drawn 300 units right of the left margin, at the heading
                ' row, so the list of findings runs down its left side.
                Using imagemFace As Image = My.Resources.face
                    ' DrawImage at a point draws the picture at its own size, which the code does
                    ' not measure. The fixed 24-row reservation is what keeps later rows below the
                    ' picture.
                    e.Graphics.DrawImage(imagemFace, margemEsq + 300, yPos)
                End Using
                ' The heading uses the underlined title font, but rows are still spaced by the
                ' height of fonteTexto.
                e.Graphics.DrawString("Fisiognomonia:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                ' First finding row, directly under the heading.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Example: starting at row 20 with three boxes checked, the heading is on row 20
                ' and the findings on rows 21 to 23. nLinha would end at 25 but is pushed to the
                ' reserved row 44.
                If CheckBox67.Checked Then
                    e.Graphics.DrawString("Região 1 com edema", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox66.Checked Then
                    e.Graphics.DrawString("Região 1 escura", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox65.Checked Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox70.Checked Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox253.Checked Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox254.Checked Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox255.Checked Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox256.Checked Then
                    e.Graphics.DrawString("Região 5 com rugas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox69.Checked Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox68.Checked Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox73.Checked Then
                    e.Graphics.DrawString("Região 6 pálida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox72.Checked Then
                    e.Graphics.DrawString("Região 6 com rachaduras", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox71.Checked Then
                    e.Graphics.DrawString("Região 6 ressecada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox76.Checked Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox75.Checked Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox74.Checked Then
                    e.Graphics.DrawString("Região 7 pálida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox79.Checked Then
                    e.Graphics.DrawString("Região 7 com rachaduras", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox78.Checked Then
                    e.Graphics.DrawString("Região 7 ressecada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox77.Checked Then
                    e.Graphics.DrawString("Região 8 vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox84.Checked Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox83.Checked Then
                    e.Graphics.DrawString("Região 9 vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox82.Checked Then
                    e.Graphics.DrawString("Região 9 pálida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox81.Checked Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                ' CheckBox80 is placed after CheckBox81 in this list, following the If order
                ' rather than the box numbers.
                If CheckBox80.Checked Then
                    e.Graphics.DrawString("Batimento das asas do nariz", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox86.Checked Then
                    e.Graphics.DrawString("Orelhas vermelhas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                If CheckBox85.Checked Then
                    e.Graphics.DrawString("Orelhas pálidas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                End If
                ' Pushes the counter to the reserved row when the list is shorter than the
                ' picture. A longer list keeps its own end row.
                If nLinha < limiteFace Then
                    ' Example: with all twenty-six findings from row 9, nLinha reaches 37 against
                    ' a limit of 33 and keeps 37.
                    nLinha = limiteFace
                End If
            End If

            ' Tongue section: threshold 3 + 47 - checked = 50 - checked. It is tested only after
            ' the face block, inside the same gate.
            paradiminuir = 3
            ' The tongue limit is computed only after the face block, so it sees the rows the face
            ' block reserved. Forty-seven boxes on a base of 3: none checked gives 50, all checked
            ' gives 3.
            If Not CheckBox4.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox3.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox40.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox44.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox21.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox20.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox32.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox62.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox33.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox35.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox34.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox25.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox24.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox31.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox23.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox22.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox29.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox28.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox27.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox26.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox30.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox53.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox52.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox51.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox50.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox41.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox37.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox36.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox49.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox48.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox39.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox47.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox46.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox61.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox60.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox59.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox58.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox45.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox42.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox38.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox57.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox56.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox43.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox55.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox54.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox64.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox63.Checked Then paradiminuir = paradiminuir + 1
            ' Example: a face section printed from row 9 leaves nLinha at 33 or more. The tongue
            ' must then have at most 16 boxes checked to fit on the same pass, since 33 < 50 - 16.
            If nLinha < paradiminuir Then
                ' acabou(36) is set only when this nested check passes, which needs the face check
                ' to pass first on the same pass.
                acabou(36) = "sim"
                ' Prints when any of the forty-seven boxes is checked and pri(36) is not yet
                ' "foi".
                If (CheckBox4.Checked Or CheckBox3.Checked Or CheckBox21.Checked Or CheckBox23.Checked Or CheckBox20.Checked Or CheckBox24.Checked Or CheckBox32.Checked Or CheckBox35.Checked Or CheckBox22.Checked Or CheckBox25.Checked Or CheckBox62.Checked Or CheckBox31.Checked Or CheckBox34.Checked Or CheckBox33.Checked Or CheckBox29.Checked Or CheckBox28.Checked Or CheckBox27.Checked Or CheckBox26.Checked Or CheckBox30.Checked Or CheckBox49.Checked Or CheckBox50.Checked Or CheckBox51.Checked Or CheckBox36.Checked Or CheckBox52.Checked Or CheckBox41.Checked Or CheckBox37.Checked Or CheckBox53.Checked Or CheckBox40.Checked Or CheckBox48.Checked Or CheckBox39.Checked Or CheckBox47.Checked Or CheckBox46.Checked Or CheckBox61.Checked Or CheckBox60.Checked Or CheckBox55.Checked Or CheckBox58.Checked Or CheckBox44.Checked Or CheckBox38.Checked Or CheckBox42.Checked Or CheckBox59.Checked Or CheckBox57.Checked Or CheckBox56.Checked Or CheckBox43.Checked Or CheckBox45.Checked Or CheckBox54.Checked Or CheckBox64.Checked Or CheckBox63.Checked) AndAlso Module1.pri(36) <> "foi" Then
                    ' Heading row for both the title and the picture.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' Two rows taken by the heading, so the first finding starts one row lower
                    ' than in other sections.
                    nLinha += 2
                    ' This block also leaves parouno unchanged.
                    Module1.pri(36) = "foi"
                    ' Twenty rows reserved below the heading so the next section clears the tongue
                    ' picture.
                    Dim limiteLingua As Integer = nLinha + 20
                    ' The picture is placed 240 units right of the margin, beside the list.
                    Using imagemLingua As Image = My.Resources.lingua2
                        ' The picture is drawn at its own size beside the list. Its height is
                        ' covered by the 20-row reservation.
                        e.Graphics.DrawImage(imagemLingua, margemEsq + 240, yPos)
                    End Using
                    ' Example: from row 33, the heading is on row 33, row 34 stays empty, the
                    ' findings start on row 35, and the list is padded to row 55.
                    e.Graphics.DrawString("Língua:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Findings follow the If order, one row each, not the order of the box
                    ' numbers.
                    If CheckBox4.Checked Then
                        e.Graphics.DrawString("Pálida e úmida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox3.Checked Then
                        e.Graphics.DrawString("Pálida e seca", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox21.Checked Then
                        e.Graphics.DrawString("Ponta da língua vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox23.Checked Then
                        e.Graphics.DrawString("Raiz da língua vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox20.Checked Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox24.Checked Then
                        e.Graphics.DrawString("Centro da língua arroxeado", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox32.Checked Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox35.Checked Then
                        e.Graphics.DrawString("Região do pulmão vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox22.Checked Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox25.Checked Then
                        e.Graphics.DrawString("Centro da língua vermelho", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox62.Checked Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox31.Checked Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox34.Checked Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox33.Checked Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox29.Checked Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox28.Checked Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox27.Checked Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox26.Checked Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox30.Checked Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox49.Checked Then
                        e.Graphics.DrawString("Saburra cinza", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox50.Checked Then
                        e.Graphics.DrawString("Saburra seca e amarela", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox51.Checked Then
                        e.Graphics.DrawString("Saburra espessa no centro", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox36.Checked Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox52.Checked Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox41.Checked Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox37.Checked Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox53.Checked Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox40.Checked Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox48.Checked Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox39.Checked Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox47.Checked Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox46.Checked Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox61.Checked Then
                        e.Graphics.DrawString("Fissuras horizontais", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox60.Checked Then
                        e.Graphics.DrawString("Fissuras irregulares", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox55.Checked Then
                        e.Graphics.DrawString("Língua enrolada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox58.Checked Then
                        e.Graphics.DrawString("Língua desviada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox44.Checked Then
                        e.Graphics.DrawString("Língua trêmula", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox38.Checked Then
                        e.Graphics.DrawString("Língua rígida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox42.Checked Then
                        e.Graphics.DrawString("Lateral aumentada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox59.Checked Then
                        e.Graphics.DrawString("na área do estômago", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox57.Checked Then
                        e.Graphics.DrawString("Língua aumentada e pálida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox56.Checked Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox43.Checked Then
                        e.Graphics.DrawString("Língua longa e vermelha", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox45.Checked Then
                        e.Graphics.DrawString("Língua com marcas de dentes", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox54.Checked Then
                        e.Graphics.DrawString("Língua ulcerada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox64.Checked Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox63.Checked Then
                        e.Graphics.DrawString("Coberta por feridas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    ' A short list is padded down to the reserved row. A longer list keeps its own
                    ' end row.
                    If nLinha < limiteLingua Then
                        nLinha = limiteLingua
                    End If
                End If
            End If

            ' Eye section by the same method: threshold 33 + 18 - checked = 51 - checked.
            paradiminuir = 33
            ' Eye picture section: eighteen boxes on a base of 33, so the limit runs from 51 down
            ' to 33. Like the tongue, it is tested after the rows the face and tongue blocks used
            ' on this pass.
            If Not CheckBox1.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox2.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox6.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox5.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox10.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox9.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox8.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox7.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox14.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox13.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox12.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox11.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox18.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox17.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox16.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox15.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox19.Checked Then paradiminuir = paradiminuir + 1
            If Not CheckBox252.Checked Then paradiminuir = paradiminuir + 1
            ' Example: after a tongue list padded to row 55, this check fails for any number of
            ' boxes, and the eye section waits for a later pass.
            If nLinha < paradiminuir Then
                ' The eye block also starts no higher than row 9.
                If nLinha < 9 Then
                    nLinha = 9
                End If
                ' acabou(37) is set only on a pass where both the face check and this check pass.
                acabou(37) = "sim"
                ' Prints when any of the eighteen boxes is checked and pri(37) is not yet "foi".
                If (CheckBox1.Checked Or CheckBox2.Checked Or CheckBox6.Checked Or CheckBox5.Checked Or CheckBox10.Checked Or CheckBox9.Checked Or CheckBox8.Checked Or CheckBox7.Checked Or CheckBox14.Checked Or CheckBox13.Checked Or CheckBox12.Checked Or CheckBox11.Checked Or CheckBox18.Checked Or CheckBox17.Checked Or CheckBox16.Checked Or CheckBox15.Checked Or CheckBox19.Checked Or CheckBox252.Checked) AndAlso Module1.pri(37) <> "foi" Then
                    ' Heading row. The picture and the main title share it.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    Module1.pri(37) = "foi"
                    Dim limiteOlho As Integer = nLinha + 11
                    ' The picture is placed 150 units right of the margin at the heading row.
                    Using imagemOlho As Image = My.Resources.iris_chinesa2
                        ' The picture is placed 150 units right of the margin, nearer the list
                        ' than the tongue and face pictures.
                        e.Graphics.DrawImage(imagemOlho, margemEsq + 150, yPos)
                    End Using
                    ' The eye picture is drawn beside the heading. The counter then jumps 14 rows
                    ' so the findings list starts below the picture, while the heading itself
                    ' stays on the row computed before the jump.
                    nLinha += 14
                    e.Graphics.DrawString("Olho segundo a MTC:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                    ' Example: from row 9, the title is on row 9, "Sinais dos olhos:" on row 23,
                    ' and the first sign on row 24.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' First row below the picture gap, a sub-heading before the list of signs.
                    e.Graphics.DrawString("Sinais dos olhos:", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Signs follow the If order, one row each.
                    If CheckBox1.Checked Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox2.Checked Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox6.Checked Then
                        e.Graphics.DrawString("Esclera esverdeada", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox5.Checked Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox10.Checked Then
                        e.Graphics.DrawString("Esclera escura", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox9.Checked Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox8.Checked Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox7.Checked Then
                        e.Graphics.DrawString("Globo ocular protaído", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox14.Checked Then
                        e.Graphics.DrawString("Globo ocular afundado", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox13.Checked Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox12.Checked Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox11.Checked Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox18.Checked Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox17.Checked Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox16.Checked Then
                        e.Graphics.DrawString("Pálpebras escuras", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox15.Checked Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox19.Checked Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                    If CheckBox252.Checked Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
            End If
        End If

        ' Xi point palpation: each superficial/deep pair counts once if either button is chosen.
        ' Threshold 56 + 12 - filled pairs = 68 - filled. Example: 4 points filled gives nLinha <
        ' 64.
        paradiminuir = 56
        ' Xi palpation: twelve pairs on a base of 56. A pair counts as filled when either of its
        ' two buttons is checked. None filled gives 68, all filled gives 56.
        If Not RadioButton86.Checked And Not RadioButton87.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton88.Checked And Not RadioButton89.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton90.Checked And Not RadioButton91.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton92.Checked And Not RadioButton93.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton94.Checked And Not RadioButton95.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton96.Checked And Not RadioButton97.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton98.Checked And Not RadioButton99.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton100.Checked And Not RadioButton101.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton102.Checked And Not RadioButton103.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton104.Checked And Not RadioButton105.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton106.Checked And Not RadioButton107.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton108.Checked And Not RadioButton109.Checked Then paradiminuir = paradiminuir + 1
        If nLinha < paradiminuir Then
            ' acabou(38) is set whenever this check passes.
            acabou(38) = "sim"
            ' Prints when any of the twenty-four buttons is checked and pri(38) is not yet "foi".
            If (RadioButton86.Checked Or RadioButton87.Checked Or RadioButton88.Checked Or RadioButton89.Checked Or RadioButton90.Checked Or RadioButton91.Checked Or RadioButton92.Checked Or RadioButton93.Checked Or RadioButton94.Checked Or RadioButton95.Checked Or RadioButton96.Checked Or RadioButton97.Checked Or RadioButton98.Checked Or RadioButton99.Checked Or RadioButton100.Checked Or RadioButton101.Checked Or RadioButton102.Checked Or RadioButton103.Checked Or RadioButton104.Checked Or RadioButton105.Checked Or RadioButton106.Checked Or RadioButton107.Checked Or RadioButton108.Checked Or RadioButton109.Checked) AndAlso Module1.pri(38) <> "foi" Then
                ' The done flag is set before drawing. This block does not update parouno.
                Module1.pri(38) = "foi"
                ' Heading row in the title font. Each filled pair then takes one row.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                e.Graphics.DrawString("Palpação pontos Xi:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Each pair prints one row: the superficial text when the first button is chosen,
                ' otherwise the deep text.
                If RadioButton86.Checked Or RadioButton87.Checked Then
                    ' If both buttons of a pair are checked, only the superficial text prints,
                    ' because the inner test looks at the first button.
                    If RadioButton86.Checked Then
                        e.Graphics.DrawString("P6 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        ' The deep text is the Else branch, so it prints for a pair whose second
                        ' button alone is checked.
                        e.Graphics.DrawString("P6 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton88.Checked Or RadioButton89.Checked Then
                    If RadioButton88.Checked Then
                        e.Graphics.DrawString("PC4 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("PC4 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton90.Checked Or RadioButton91.Checked Then
                    If RadioButton90.Checked Then
                        e.Graphics.DrawString("C6 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("C6 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton92.Checked Or RadioButton93.Checked Then
                    If RadioButton92.Checked Then
                        e.Graphics.DrawString("BP8 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton94.Checked Or RadioButton95.Checked Then
                    If RadioButton94.Checked Then
                        e.Graphics.DrawString("F6 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("F6 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton96.Checked Or RadioButton97.Checked Then
                    If RadioButton96.Checked Then
                        e.Graphics.DrawString("R5 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("R5 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton98.Checked Or RadioButton99.Checked Then
                    If RadioButton98.Checked Then
                        e.Graphics.DrawString("IG7 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton100.Checked Or RadioButton101.Checked Then
                    If RadioButton100.Checked Then
                        e.Graphics.DrawString("TA7 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton102.Checked Or RadioButton103.Checked Then
                    If RadioButton102.Checked Then
                        e.Graphics.DrawString("ID6 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton104.Checked Or RadioButton105.Checked Then
                    If RadioButton104.Checked Then
                        e.Graphics.DrawString("E34 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("E34 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton106.Checked Or RadioButton107.Checked Then
                    If RadioButton106.Checked Then
                        e.Graphics.DrawString("VB36 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton108.Checked Or RadioButton109.Checked Then
                    If RadioButton108.Checked Then
                        e.Graphics.DrawString("B63 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B63 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
            End If
        End If

        ' Shu point palpation, same pair rule: threshold 68 - filled pairs.
        paradiminuir = 56
        ' Shu palpation: twelve pairs on a base of 56, giving a limit of 56 to 68. The buttons are
        ' not paired consecutively: 61 pairs with 63, and 62 with 64.
        If Not RadioButton61.Checked And Not RadioButton63.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton62.Checked And Not RadioButton64.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton65.Checked And Not RadioButton66.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton68.Checked And Not RadioButton69.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton76.Checked And Not RadioButton77.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton74.Checked And Not RadioButton75.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton72.Checked And Not RadioButton73.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton70.Checked And Not RadioButton71.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton84.Checked And Not RadioButton85.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton82.Checked And Not RadioButton83.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton80.Checked And Not RadioButton81.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton78.Checked And Not RadioButton79.Checked Then paradiminuir = paradiminuir + 1
        If nLinha < paradiminuir Then
            ' acabou(39) is set whenever this check passes.
            acabou(39) = "sim"
            ' Prints when any of the twenty-four buttons is checked and pri(39) is not yet "foi".
            If (RadioButton61.Checked Or RadioButton63.Checked Or RadioButton62.Checked Or RadioButton64.Checked Or RadioButton65.Checked Or RadioButton66.Checked Or RadioButton68.Checked Or RadioButton69.Checked Or RadioButton76.Checked Or RadioButton77.Checked Or RadioButton74.Checked Or RadioButton75.Checked Or RadioButton72.Checked Or RadioButton73.Checked Or RadioButton70.Checked Or RadioButton71.Checked Or RadioButton84.Checked Or RadioButton85.Checked Or RadioButton82.Checked Or RadioButton83.Checked Or RadioButton80.Checked Or RadioButton81.Checked Or RadioButton78.Checked Or RadioButton79.Checked) AndAlso Module1.pri(39) <> "foi" Then
                ' No parouno update here either. Only pri(39) records the print.
                Module1.pri(39) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row in the title font. One row follows for each filled pair.
                e.Graphics.DrawString("Palpação pontos Shu:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Same pair rule as the Xi list: the first button gives the superficial text, the
                ' second the deep text.
                If RadioButton61.Checked Or RadioButton63.Checked Then
                    If RadioButton61.Checked Then
                        e.Graphics.DrawString("B13 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B13 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton62.Checked Or RadioButton64.Checked Then
                    If RadioButton62.Checked Then
                        e.Graphics.DrawString("B14 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B14 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton65.Checked Or RadioButton66.Checked Then
                    If RadioButton65.Checked Then
                        e.Graphics.DrawString("B15 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B15 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton68.Checked Or RadioButton69.Checked Then
                    If RadioButton68.Checked Then
                        e.Graphics.DrawString("B20 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B20 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton76.Checked Or RadioButton77.Checked Then
                    If RadioButton76.Checked Then
                        e.Graphics.DrawString("B18 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B18 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton74.Checked Or RadioButton75.Checked Then
                    If RadioButton74.Checked Then
                        e.Graphics.DrawString("B23 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B23 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton72.Checked Or RadioButton73.Checked Then
                    If RadioButton72.Checked Then
                        e.Graphics.DrawString("B25 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B25 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton70.Checked Or RadioButton71.Checked Then
                    If RadioButton70.Checked Then
                        e.Graphics.DrawString("B22 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B22 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton84.Checked Or RadioButton85.Checked Then
                    If RadioButton84.Checked Then
                        e.Graphics.DrawString("B27 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B27 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton82.Checked Or RadioButton83.Checked Then
                    If RadioButton82.Checked Then
                        e.Graphics.DrawString("B21 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B21 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton80.Checked Or RadioButton81.Checked Then
                    If RadioButton80.Checked Then
                        e.Graphics.DrawString("B19 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B19 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton78.Checked Or RadioButton79.Checked Then
                    If RadioButton78.Checked Then
                        e.Graphics.DrawString("B28 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("B28 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
            End If
        End If

        ' Mo point palpation, same pair rule: threshold 68 - filled pairs.
        paradiminuir = 56
        ' Mo palpation: twelve pairs on a base of 56, giving a limit of 56 to 68. The same list
        ' can also print from the second Mo block further down.
        If Not RadioButton128.Checked And Not RadioButton129.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton130.Checked And Not RadioButton131.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton132.Checked And Not RadioButton133.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton152.Checked And Not RadioButton153.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton154.Checked And Not RadioButton155.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton156.Checked And Not RadioButton157.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton158.Checked And Not RadioButton159.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton160.Checked And Not RadioButton161.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton162.Checked And Not RadioButton163.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton164.Checked And Not RadioButton165.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton166.Checked And Not RadioButton167.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton168.Checked And Not RadioButton169.Checked Then paradiminuir = paradiminuir + 1
        If nLinha < paradiminuir Then
            ' acabou(40) is set whenever this check passes.
            acabou(40) = "sim"
            ' Prints when any of the twenty-four buttons is checked and pri(40) is not yet "foi".
            If (RadioButton128.Checked Or RadioButton129.Checked Or RadioButton130.Checked Or RadioButton131.Checked Or RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked Or RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or RadioButton157.Checked Or RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or RadioButton161.Checked Or RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or RadioButton165.Checked Or RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked) AndAlso Module1.pri(40) <> "foi" Then
                ' Written before drawing. The second Mo block tests the same flag.
                Module1.pri(40) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row in the title font. One row follows for each filled pair.
                e.Graphics.DrawString("Palpação pontos Mo:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Same pair rule: the first button gives the superficial text, the Else branch the
                ' deep text.
                If RadioButton128.Checked Or RadioButton129.Checked Then
                    If RadioButton128.Checked Then
                        e.Graphics.DrawString("P1 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("P1 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton130.Checked Or RadioButton131.Checked Then
                    If RadioButton130.Checked Then
                        e.Graphics.DrawString("VC17 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton132.Checked Or RadioButton133.Checked Then
                    If RadioButton132.Checked Then
                        e.Graphics.DrawString("VC14 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton152.Checked Or RadioButton153.Checked Then
                    If RadioButton152.Checked Then
                        e.Graphics.DrawString("F13 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("F13 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton154.Checked Or RadioButton155.Checked Then
                    If RadioButton154.Checked Then
                        e.Graphics.DrawString("F14 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("F14 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton156.Checked Or RadioButton157.Checked Then
                    If RadioButton156.Checked Then
                        e.Graphics.DrawString("VB25 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton158.Checked Or RadioButton159.Checked Then
                    If RadioButton158.Checked Then
                        e.Graphics.DrawString("E25 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("E25 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton160.Checked Or RadioButton161.Checked Then
                    If RadioButton160.Checked Then
                        e.Graphics.DrawString("VC5 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton162.Checked Or RadioButton163.Checked Then
                    If RadioButton162.Checked Then
                        e.Graphics.DrawString("VC4 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton164.Checked Or RadioButton165.Checked Then
                    If RadioButton164.Checked Then
                        e.Graphics.DrawString("VC12 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton166.Checked Or RadioButton167.Checked Then
                    If RadioButton166.Checked Then
                        e.Graphics.DrawString("VB24 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton168.Checked Or RadioButton169.Checked Then
                    If RadioButton168.Checked Then
                        e.Graphics.DrawString("VC3 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
            End If
        End If

        ' Left-wrist pulse: only the six strength pairs (full or thin) count toward room.
        ' Threshold 59 + 6 - filled organs = 65 - filled. Example: 2 organs filled gives nLinha <
        ' 63.
        paradiminuir = 59
        ' Left pulse: six organs, each with a strength pair, on a base of 59, giving a limit of 59
        ' to 65. The beat-count buttons do not change the limit.
        If Not RadioButton1.Checked And Not RadioButton2.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton8.Checked And Not RadioButton9.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton10.Checked And Not RadioButton11.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton23.Checked And Not RadioButton24.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton21.Checked And Not RadioButton22.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton19.Checked And Not RadioButton20.Checked Then paradiminuir = paradiminuir + 1
        If nLinha < paradiminuir Then
            ' acabou(41) is set whenever the left-pulse check passes.
            acabou(41) = "sim"
            ' The print test also accepts the beat-count buttons, so a count alone is enough to
            ' print the heading.
            If (RadioButton1.Checked Or RadioButton2.Checked Or RadioButton4.Checked Or RadioButton5.Checked Or RadioButton6.Checked Or RadioButton8.Checked Or RadioButton9.Checked Or RadioButton14.Checked Or RadioButton15.Checked Or RadioButton13.Checked Or RadioButton10.Checked Or RadioButton11.Checked Or RadioButton7.Checked Or RadioButton12.Checked Or RadioButton3.Checked Or RadioButton23.Checked Or RadioButton24.Checked Or RadioButton29.Checked Or RadioButton30.Checked Or RadioButton28.Checked Or RadioButton21.Checked Or RadioButton22.Checked Or RadioButton26.Checked Or RadioButton27.Checked Or RadioButton25.Checked Or RadioButton19.Checked Or RadioButton20.Checked Or RadioButton17.Checked Or RadioButton18.Checked Or RadioButton16.Checked) AndAlso Module1.pri(41) <> "foi" Then
                ' Written before drawing, so a later pass skips this block.
                Module1.pri(41) = "foi"
                ' One blank row above the heading, then the heading row.
                nLinha += 1
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                linha = linha + 20
                ' One row per organ for each strength and beat-count pair that is both checked. A
                ' strength with no count, or a count with no strength, prints nothing for that
                ' organ.
                If RadioButton1.Checked And RadioButton4.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' Each strength and count combination for an organ is a separate If, so one row
                ' prints for each combination whose two buttons are both checked.
                If RadioButton1.Checked And RadioButton5.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton1.Checked And RadioButton6.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton2.Checked And RadioButton4.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton2.Checked And RadioButton5.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton2.Checked And RadioButton6.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Vesícula biliar rows pair strength buttons 8 and 9 with count buttons 14, 15
                ' and 13, in that order.
                If RadioButton8.Checked And RadioButton14.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton8.Checked And RadioButton15.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton8.Checked And RadioButton13.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton9.Checked And RadioButton14.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton9.Checked And RadioButton15.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton9.Checked And RadioButton13.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Bexiga rows pair strength buttons 10 and 11 with count buttons 7, 12 and 3.
                If RadioButton10.Checked And RadioButton7.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton10.Checked And RadioButton12.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton10.Checked And RadioButton3.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton11.Checked And RadioButton7.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton11.Checked And RadioButton12.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton11.Checked And RadioButton3.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Coração rows pair strength buttons 23 and 24 with count buttons 29, 30 and
                ' 28.
                If RadioButton23.Checked And RadioButton29.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton23.Checked And RadioButton30.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton23.Checked And RadioButton28.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton24.Checked And RadioButton29.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton24.Checked And RadioButton30.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton24.Checked And RadioButton28.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Fígado rows pair strength buttons 21 and 22 with count buttons 26, 27 and
                ' 25.
                If RadioButton21.Checked And RadioButton26.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton21.Checked And RadioButton27.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton21.Checked And RadioButton25.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton22.Checked And RadioButton26.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton22.Checked And RadioButton27.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton22.Checked And RadioButton25.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Rim rows pair strength buttons 19 and 20 with count buttons 17, 18 and 16.
                If RadioButton19.Checked And RadioButton17.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton19.Checked And RadioButton18.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton19.Checked And RadioButton16.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton20.Checked And RadioButton17.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton20.Checked And RadioButton18.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton20.Checked And RadioButton16.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
            End If
        End If

        ' Right-wrist pulse: threshold 65 - filled strength pairs, counted the same way as the
        ' left side.
        paradiminuir = 59
        ' Right pulse: the same scheme on a base of 59, with six strength pairs.
        If Not RadioButton38.Checked And Not RadioButton39.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton36.Checked And Not RadioButton37.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton34.Checked And Not RadioButton35.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton53.Checked And Not RadioButton54.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton51.Checked And Not RadioButton52.Checked Then paradiminuir = paradiminuir + 1
        If Not RadioButton49.Checked And Not RadioButton50.Checked Then paradiminuir = paradiminuir + 1
        If nLinha < paradiminuir Then
            ' acabou(42) is set whenever the right-pulse check passes.
            acabou(42) = "sim"
            ' Any strength or count button is enough to print the heading.
            If (RadioButton38.Checked Or RadioButton39.Checked Or RadioButton44.Checked Or RadioButton45.Checked Or RadioButton43.Checked Or RadioButton36.Checked Or RadioButton37.Checked Or RadioButton41.Checked Or RadioButton42.Checked Or RadioButton40.Checked Or RadioButton34.Checked Or RadioButton35.Checked Or RadioButton32.Checked Or RadioButton33.Checked Or RadioButton31.Checked Or RadioButton53.Checked Or RadioButton54.Checked Or RadioButton59.Checked Or RadioButton60.Checked Or RadioButton58.Checked Or RadioButton51.Checked Or RadioButton52.Checked Or RadioButton56.Checked Or RadioButton57.Checked Or RadioButton55.Checked Or RadioButton49.Checked Or RadioButton50.Checked Or RadioButton47.Checked Or RadioButton48.Checked Or RadioButton46.Checked) AndAlso Module1.pri(42) <> "foi" Then
                ' Written before drawing, so a later pass skips this block.
                Module1.pri(42) = "foi"
                ' One blank row above the heading, as on the left side.
                nLinha += 1
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading in the title font, one row below the blank row above it.
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                linha = linha + 20
                ' The Intestino grosso rows pair strength buttons 38 and 39 with count buttons 44,
                ' 45 and 43.
                If RadioButton38.Checked And RadioButton44.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton38.Checked And RadioButton45.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton38.Checked And RadioButton43.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton39.Checked And RadioButton44.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton39.Checked And RadioButton45.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton39.Checked And RadioButton43.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Estômago rows pair strength buttons 36 and 37 with count buttons 41, 42 and
                ' 40.
                If RadioButton36.Checked And RadioButton41.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton36.Checked And RadioButton42.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton36.Checked And RadioButton40.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton37.Checked And RadioButton41.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton37.Checked And RadioButton42.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton37.Checked And RadioButton40.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Triplo aquecedor rows pair strength buttons 34 and 35 with count buttons 32,
                ' 33 and 31.
                If RadioButton34.Checked And RadioButton32.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton34.Checked And RadioButton33.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton34.Checked And RadioButton31.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton35.Checked And RadioButton32.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton35.Checked And RadioButton33.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton35.Checked And RadioButton31.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Pulmão rows pair strength buttons 53 and 54 with count buttons 59, 60 and
                ' 58.
                If RadioButton53.Checked And RadioButton59.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton53.Checked And RadioButton60.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton53.Checked And RadioButton58.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton54.Checked And RadioButton59.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton54.Checked And RadioButton60.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton54.Checked And RadioButton58.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Baço pâncreas rows pair strength buttons 51 and 52 with count buttons 56, 57
                ' and 55.
                If RadioButton51.Checked And RadioButton56.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton51.Checked And RadioButton57.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton51.Checked And RadioButton55.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton52.Checked And RadioButton56.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton52.Checked And RadioButton57.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton52.Checked And RadioButton55.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                ' The Pericárdio rows pair strength buttons 49 and 50 with count buttons 47, 48
                ' and 46.
                If RadioButton49.Checked And RadioButton47.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton49.Checked And RadioButton48.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton49.Checked And RadioButton46.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton50.Checked And RadioButton47.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton50.Checked And RadioButton48.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
                If RadioButton50.Checked And RadioButton46.Checked Then
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                End If
            End If
        End If

        ' A second Mo palpation list under the same pri(40) flag. It draws only if the Mo block
        ' above has not already printed on this or an earlier pass, so the list appears at most
        ' once.
        If nLinha <= 55 Then
            ' acabou(40) is set by either Mo check. Section 40 therefore counts as reached when
            ' this fixed check at 55 passes, even if the computed one above failed.
            acabou(40) = "sim"
            ' Same buttons and same flag as the first Mo block. With pri(40) already "foi", this
            ' list is skipped.
            If (RadioButton128.Checked Or RadioButton129.Checked Or RadioButton130.Checked Or RadioButton131.Checked Or RadioButton132.Checked Or RadioButton133.Checked Or RadioButton152.Checked Or RadioButton153.Checked Or RadioButton154.Checked Or RadioButton155.Checked Or RadioButton156.Checked Or RadioButton157.Checked Or RadioButton158.Checked Or RadioButton159.Checked Or RadioButton160.Checked Or RadioButton161.Checked Or RadioButton162.Checked Or RadioButton163.Checked Or RadioButton164.Checked Or RadioButton165.Checked Or RadioButton166.Checked Or RadioButton167.Checked Or RadioButton168.Checked Or RadioButton169.Checked) AndAlso Module1.pri(40) <> "foi" Then
                ' Written before drawing, as in the first Mo block.
                Module1.pri(40) = "foi"
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                ' Heading row, then one row per filled pair in the same order as above.
                e.Graphics.DrawString("Palpação pontos Mo:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                If RadioButton128.Checked Or RadioButton129.Checked Then
                    If RadioButton128.Checked Then
                        e.Graphics.DrawString("P1 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("P1 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton130.Checked Or RadioButton131.Checked Then
                    If RadioButton130.Checked Then
                        e.Graphics.DrawString("VC17 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC17 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton132.Checked Or RadioButton133.Checked Then
                    If RadioButton132.Checked Then
                        e.Graphics.DrawString("VC14 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC14 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton152.Checked Or RadioButton153.Checked Then
                    If RadioButton152.Checked Then
                        e.Graphics.DrawString("F13 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("F13 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton154.Checked Or RadioButton155.Checked Then
                    If RadioButton154.Checked Then
                        e.Graphics.DrawString("F14 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("F14 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton156.Checked Or RadioButton157.Checked Then
                    If RadioButton156.Checked Then
                        e.Graphics.DrawString("VB25 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VB25 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton158.Checked Or RadioButton159.Checked Then
                    If RadioButton158.Checked Then
                        e.Graphics.DrawString("E25 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("E25 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton160.Checked Or RadioButton161.Checked Then
                    If RadioButton160.Checked Then
                        e.Graphics.DrawString("VC5 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC5 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton162.Checked Or RadioButton163.Checked Then
                    If RadioButton162.Checked Then
                        e.Graphics.DrawString("VC4 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC4 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton164.Checked Or RadioButton165.Checked Then
                    If RadioButton164.Checked Then
                        e.Graphics.DrawString("VC12 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC12 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton166.Checked Or RadioButton167.Checked Then
                    If RadioButton166.Checked Then
                        e.Graphics.DrawString("VB24 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VB24 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
                If RadioButton168.Checked Or RadioButton169.Checked Then
                    If RadioButton168.Checked Then
                        e.Graphics.DrawString("VC3 superficial", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    Else
                        e.Graphics.DrawString("VC3 profundo", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        nLinha += 1
                    End If
                End If
            End If
        End If

        ' Every section from 7 to 41 must have passed its room check, on this pass or an earlier
        ' one, before the diagnosis, treatment and closing blocks are allowed to print. If any one
        ' of them is still unset, all of those blocks wait.
        Dim terminouSecoes As String = "sim"
        ' acabou(42), the right-pulse flag, lies outside this range, so the diagnosis block does
        ' not wait for it. The loop for the consent block below does include it.
        For secao As Integer = 7 To 41
            If acabou(secao) <> "sim" Then
                ' One unset flag is enough, and the loop stops at the first one it finds.
                terminouSecoes = "nao"
                Exit For
            End If
        Next

        ' Treatment block room: 49 rows less one per treatment point, since each point takes one
        ' row. Example: 5 points means it must start before row 44.
        paradiminuir = 49 - pontostratado.Items.Count
        ' Also held back until every section from 7 to 41 has passed its room check.
        If nLinha < paradiminuir And terminouSecoes = "sim" Then
            ' A blank row is taken before the heading. With an empty treatment list the limit is
            ' 49.
            nLinha += 1
            ' yPos for the diagnosis heading, one row below the row where the block was entered.
            yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
            ' acabou(44) is set as soon as this block starts, and pri(44) straight after. The
            ' auricular and chiropractic blocks below test pri(44) to follow only after the
            ' diagnosis.
            acabou(44) = "sim"
            If Module1.pri(44) <> "foi" Then
                ' pri(44) is set before anything is drawn. Diagnosis, objectives and treatment
                ' therefore print together on one pass and never on a later one.
                Module1.pri(44) = "foi"
                ' The diagnosis heading prints only if at least one of the three diagnosis fields
                ' has text.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    ' Diagnosis heading in the title font. Each non-empty field below is drawn as
                    ' a wrapped line starting with "- ".
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    If DIAG.Text <> "" Then
                        Dim rectDiag As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                        ' Drawn into a margin-wide rectangle starting at yPos, so a long diagnosis
                        ' wraps downward.
                        e.Graphics.DrawString("- " & DIAG.Text, fonteTexto, Brushes.Black, rectDiag, formatoQuebra)
                        linha = linha + 20
                        ' Three rows reserved for each diagnosis text, whatever its length. Longer
                        ' text can wrap into rows later used by the next entry.
                        nLinha += 3
                        ' yPos follows nLinha to the start of the next entry.
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    End If
                    If DIAG2.Text <> "" Then
                        Dim rectDiag2 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAG2.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                        ' Second diagnosis entry, wrapped the same way, with the same three
                        ' reserved rows.
                        e.Graphics.DrawString("- " & DIAG2.Text, fonteTexto, Brushes.Black, rectDiag2, formatoQuebra)
                        linha = linha + 20
                        nLinha += 3
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim rectDiagYinYang As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & DIAGYINYANG.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                        ' The yin-yang diagnosis uses the same wrapped drawing.
                        e.Graphics.DrawString("- " & DIAGYINYANG.Text, fonteTexto, Brushes.Black, rectDiagYinYang, formatoQuebra)
                        linha = linha + 20
                        ' The yin-yang entry reserves two rows instead of three.
                        nLinha += 2
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    End If
                End If
                ' One blank row before the objectives.
                nLinha += 1
                ' Example: entered at row 40 with all three diagnosis fields filled, the heading
                ' is on row 41, the entries start on rows 42, 45 and 48, and the objective heading
                ' goes on row 51.
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' terminouSecoes is already "sim" inside this block, so the heading prints when
                ' any of the three objective fields has text.
                If obje1.Text <> "" Or obje2.Text <> "" Or objeyinyang.Text <> "" And terminouSecoes = "sim" Then
                    ' Objective heading in the title font. The filled fields follow as wrapped
                    ' lines starting with "- ".
                    e.Graphics.DrawString("Objetivo:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    If obje1.Text <> "" Then
                        Dim rectObje1 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje1.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                        ' Wrapped inside a margin-wide rectangle starting at yPos.
                        e.Graphics.DrawString("- " & obje1.Text, fonteTexto, Brushes.Black, rectObje1, formatoQuebra)
                        linha = linha + 20
                        ' Three rows reserved for each objective, two for the yin-yang objective
                        ' below.
                        nLinha += 3
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    End If
                    If obje2.Text <> "" Then
                        Dim rectObje2 As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & obje2.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                        e.Graphics.DrawString("- " & obje2.Text, fonteTexto, Brushes.Black, rectObje2, formatoQuebra)
                        linha = linha + 20
                        nLinha += 3
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    End If
                    If objeyinyang.Text <> "" Then
                        Dim rectObjeYinYang As New RectangleF(e.MarginBounds.Left, yPos, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " & objeyinyang.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                        ' The yin-yang objective is wrapped the same way, with two rows reserved.
                        e.Graphics.DrawString("- " & objeyinyang.Text, fonteTexto, Brushes.Black, rectObjeYinYang, formatoQuebra)
                        linha = linha + 20
                        nLinha += 2
                        yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    End If
                End If
                ' Needs at least one treatment point.
                If pontostratado.Items.Count - 1 >= 0 And terminouSecoes = "sim" Then
                    ' Blank row before the treatment heading.
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    e.Graphics.DrawString("Conduta definida pelo profissional:", fonteTitulo, Brushes.Black, margemEsq, yPos, New StringFormat())
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' Each treatment row is point-drawn at the left margin, so it does not wrap.
                    For indice As Integer = 0 To pontostratado.Items.Count - 1
                        ' Each row must carry at least three subitems. Rows with an empty first
                        ' subitem are skipped and take no row.
                        If pontostratado.Items(indice).SubItems(0).Text <> "" Then
                            ' Example: subitems 'A', 'B' and 'C' give the row 'A - B - C'.
                            e.Graphics.DrawString(pontostratado.Items(indice).SubItems(0).Text & " - " & pontostratado.Items(indice).SubItems(1).Text & " - " & pontostratado.Items(indice).SubItems(2).Text, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                            nLinha += 1
                            ' yPos follows nLinha, so the next treatment row lands directly below.
                            yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                        End If
                    Next
                End If
            End If
        End If

        ' Auricular points print only once the diagnosis block has been drawn, and while fewer
        ' than 65 rows are used.
        If nLinha < 65 And terminouSecoes = "sim" And Module1.pri(44) = "foi" Then
            ' Computed without pos, which is 0, so it matches the other formulas. It is recomputed
            ' before drawing.
            yPos = nLinha * fonteTexto.GetHeight(e.Graphics)
            ' acabou(43) is set only on a pass where the diagnosis has already printed and nLinha
            ' is under 65.
            acabou(43) = "sim"
            If Module1.pri(43) <> "foi" Then
                ' Set before the query runs, so the list is fetched and drawn on one pass only.
                Module1.pri(43) = "foi"
                Dim sql As String = ""
                ' The connection is closed and reopened before the query runs.
                Module1.oDB.Close()
                Module1.AbrirBanco()
                sql = ""
                ' Single quotes in both values are doubled so they stay inside the SQL string
                ' literals. The name is matched as a prefix with LIKE '...%'. busca must match
                ' exactly, and the rows come back sorted by ponto.
                sql = " SELECT * FROM auricula  WHERE nome LIKE '" & TextBox1.Text.Replace("'", "''") & "%'  AND busca = '" & tud.Text.Replace("'", "''") & "' ORDER BY ponto "
                ' CarregarDataSet is given the query text, and the loop below then reads its rows
                ' from oDataTable.
                Module1.CarregarDataSet(sql)
                unun = ""
                ' Counter used only to tell the first matching row from the rest.
                Dim contadorPontos As Integer = 1
                For Each oDataRow In oDataTable.Rows
                    ' Row contents are appended only for rows that are not DBNull.
                    If Module1.oDataRow IsNot DBNull.Value Then
                        If contadorPontos = 1 Then
                            ' Example: points 'A', 'B' and 'C' in ponto order give 'A, B, C'.
                            unun = CStr(Module1.oDataRow("ponto"))
                        End If
                        If contadorPontos <> 1 Then
                            unun = CStr(unun + ", " + Module1.oDataRow("ponto"))
                        End If
                        ' contadorPontos grows by one on every row (1, 2, 3, 4, ...). It therefore
                        ' equals 1 only for the first row: the first point starts the list, and
                        ' each later one is appended after a comma.
                        contadorPontos = contadorPontos + 1
                    End If
                Next
                ' The joined points go through the unir control like the other lists, and are
                ' cleared after drawing.
                unir.Text = unun
                ' With no matching rows, nothing is drawn and the row counter does not move.
                If unun <> "" Then
                    ' Blank row before the auricular list.
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' rectAuricula starts 8 units below its row and spans the margin width, so the
                    ' list wraps.
                    Dim rectAuricula As New RectangleF(e.MarginBounds.Left, yPos + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " & unir.Text, fonteTexto, Size5Pgn07, formatoQuebra, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " & unir.Text, fonteTexto, Brushes.Black, rectAuricula, formatoQuebra)
                    ' yPos moves to the row after the label. The estimate below then adds rows for
                    ' the wrapped text.
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    ' Same 90-characters-per-line estimate, with at least 5 rows for a short list.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' Example: 200 characters adds Int(2.22) = 2 rows, while 60 characters
                        ' adds 5.
                        nLinha = CInt(nLinha + Int(Len(unir.Text) / 90))
                    Else
                        nLinha += 5
                    End If
                End If
                ' unir is emptied for the next list, as in the complaints and symptoms blocks.
                unir.Text = ""
            End If
        End If

        ' Chiropractic block: also waits for the diagnosis block, considered while nLinha is 66 or
        ' less.
        If nLinha <= 66 And terminouSecoes = "sim" And Module1.pri(44) = "foi" Then
            ' unun is cleared before and after this block, so neither the auricular text nor this
            ' list carries into other code.
            unun = ""
            ' acabou(45) needs the same diagnosis condition, so the consent block cannot start
            ' before this point is reached.
            acabou(45) = "sim"
            If Module1.pri(45) <> "foi" Then
                ' Set even when the vertebra list is empty, so an empty list is never retried.
                Module1.pri(45) = "foi"
                ' Count - 1 >= 0 means the list must hold at least one entry.
                If Listquiro.Items.Count - 1 >= 0 Then
                    ' The first entry is taken even when empty. Later empty entries are skipped.
                    unun = Listquiro.Items(0).SubItems(0).Text
                    ' Example: entries 'A', '' and 'C' give 'A, C'. Entries '' and 'B' give ', B',
                    ' because only the first entry is taken even when empty.
                    For indice As Integer = 1 To Listquiro.Items.Count - 1
                        If Listquiro.Items(indice).SubItems(0).Text <> "" Then
                            unun = unun & ", " & Listquiro.Items(indice).SubItems(0).Text
                        End If
                    Next
                    ' Blank row, then the chiropractic line, then nLinha one past it.
                    nLinha += 1
                    yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                    nLinha += 1
                    ' Drawn at a point with no layout rectangle, so a long vertebra list does not
                    ' wrap.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " & unun, fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                    linha = linha + 20
                End If
            End If
            unun = ""
        End If

        ' Consent and signature block: needs at most 55 rows used and every earlier section from 7
        ' to 45 reached.
        If nLinha <= 55 And terminouSecoes = "sim" Then
            ' acabou(46) is set as soon as this check passes, before the wider loop below runs.
            acabou(46) = "sim"
            ' Local, so the wider check is done again from scratch on every pass.
            Dim terminouTudo As String = "sim"
            ' Unlike the check above, this loop also covers the diagnosis, auricular and
            ' chiropractic flags, 43 to 45. The consent text therefore comes after all of them.
            For secao As Integer = 7 To 45
                If acabou(secao) <> "sim" Then
                    terminouTudo = "nao"
                    Exit For
                End If
            Next
            ' The consent block prints once, and only after every flag from 7 to 45 is set.
            If terminouTudo = "sim" AndAlso Module1.pri(46) <> "foi" Then
                ' pula is set to "nao" when the consent block is drawn.
                pula = "nao"
                ' Set before drawing, so the consent block cannot print twice.
                Module1.pri(46) = "foi"
                ' Two rows of space above the consent text.
                nLinha += 2
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' Example: from row 40, the three consent lines go on rows 42, 43 and 44, the
                ' place-and-date line on row 49, the signature line on row 55 and its caption on
                ' row 56.
                nLinha += 1
                ' The consent text is split into three point-drawn rows, because DrawString at a
                ' point does not wrap.
                e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                nLinha += 1
                e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                ' Four rows of space before the place-and-date line.
                nLinha += 4
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' Underscored place-and-date line, point-drawn at the left margin.
                e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", fonteTexto, Brushes.Black, margemEsq, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' Six rows of space above the signature line.
                nLinha += 6
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' Centered on the full page width, not between the margins. Example: a page 850
                ' units wide and a string 170 wide gives x = 340.
                tamanhoString = e.Graphics.MeasureString("_______________________", fonteTexto, e.PageBounds.Width)
                x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)
                e.Graphics.DrawString("_______________________", fonteTexto, Brushes.Black, x, yPos, New StringFormat())
                ' The caption goes one row below the signature line.
                nLinha += 1
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", fonteTexto, e.PageBounds.Width)
                ' The caption is centered the same way, one row below the signature line.
                x = CInt((e.PageBounds.Width - tamanhoString.Width) / 2)
                e.Graphics.DrawString("Assinatura do cliente", fonteTexto, Brushes.Black, x, yPos, New StringFormat())
                yPos = pos + nLinha * fonteTexto.GetHeight(e.Graphics)
                ' nLinha ends one past the caption.
                nLinha += 1
            End If
        End If

        ' Marks page 7 as current while the footer is drawn.
        PaginaAtual = CStr(7)
        ' The footer rule sits 10 units above the bottom margin and runs from the left to the
        ' right margin.
        e.Graphics.DrawLine(myPen, margemEsq, margemInf - 10, margemDir, margemInf - 10)
        ' The round trip through short-date text drops the time of day. CStr then prints only the
        ' date part for a midnight value.
        Dim dataImpressao As Date = CDate(FormatDateTime(Now, DateFormat.ShortDate))
        ' Footer text is drawn on the bottom margin line in the small note font.
        e.Graphics.DrawString(Module1.rodinha & " -- Data da impressão " & dataImpressao, fonteNota, Brushes.Black, margemEsq, margemInf, New StringFormat())
        ' The page label sits 50 units left of the right margin.
        e.Graphics.DrawString("Página : 7", fonteNota, Brushes.Black, margemDir - 50, margemInf, New StringFormat())
        ' Leaves PaginaAtual at "8" after this page.
        PaginaAtual = CStr(CDbl(PaginaAtual) + 1)
        ' Every font, the pen and the string formats are created at the top of each call and
        ' disposed here, so none of them is shared between passes.
        myPen.Dispose()
        fonteTexto.Dispose()
        fonteTitulo.Dispose()
        fontegrande.Dispose()
        fontegrandeunder.Dispose()
        fonteGrandeOriginal.Dispose()
        fonteNota.Dispose()
        fonte.Dispose()
        formatoQuebra.Dispose()
        sF.Dispose()
        format1.Dispose()
    End Sub

End Class
