Imports mRibbon
Imports ComponentFactory
Imports ComponentFactory.Krypton
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports System
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Security
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Drawing.Bitmap
Imports System.Printing
Imports System.Printing.PrintSystemJobInfo
Imports System.Printing.PrintQueue
Imports System.Drawing.Drawing2D
Imports System.Object

Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form


#Region "Impressão"

    ''' <summary>
    ''' Draws page six of the intake record. The page works through a fixed order of sections
    ''' numbered 7 to 46. Each section starts only while the row cursor registro is below that
    ''' section's own limit. For a section n, acabou(n) = "sim" means the section was reached with
    ''' room left on the page, even if it had nothing to print. pri(n) = "foi" means the section has
    ''' been drawn, and that value stops it from being drawn again for as long as it holds. parouno
    ''' takes the number of the last section drawn. pri, acabou, parouno, unun and unir are not
    ''' declared in this method, so their values outlive the call. Vertical positions are whole rows
    ''' counted by registro. The row limits are set so that, in the longest case for each section,
    ''' the last line falls on about row 72.
    ''' </summary>
    Private Sub pdd6_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        '
        '
        ' Formata para impressão em A4
        '
        '
        Dim formatoLinha As New System.Drawing.StringFormat
        ' Word trimming applies only to the text drawn into rectangles below, where a line cut at
        ' the edge ends on a whole word. Strings drawn at a point use their own StringFormat and
        ' ignore this one.
        formatoLinha.Trimming = StringTrimming.Word
        Dim textoObs As String = RichTextBox1.Text
        '
        '
        ' Define a área de impressão 
        '
        '
        Dim caixaImp As System.Drawing.Rectangle

        ' MarginBounds is in the print Graphics units, hundredths of an inch. Only its left, right
        ' and bottom edges place text. Vertical positions come from registro rows counted from the
        ' top of the drawing area, because desanterior is never given a value and stays at zero.
        caixaImp = e.MarginBounds   ' obtém a área de impressão no modo RETRATO
        '
        ' Define exatamente a área de impressão da página
        '
        Dim areaS As Single = caixaImp.Left    ' define a área de impressão da esquerda
        Dim areaT As Single = 00         ' define a área de impressão Superior
        ' The right edge is where the closing rule ends, and the page number is placed from it.
        Dim areaX As Single = caixaImp.Right   ' define a área de impressão Direita
        ' The bottom edge carries the footer rule just above it and the footer text on it.
        Dim areaW As Single = caixaImp.Bottom  ' define a área de impressão Inferior
        '
        ' área inicial de impressão 
        '
        Dim chave As String = caixaImp.Location.X     ' cria uma chave para a área inicial de impressão
        ' areaI takes caixaImp.X, which for a Rectangle is the same value as its Left edge, so
        ' areaI and areaS hold the same left margin position.
        Dim areaI As Single = caixaImp.X     ' Define a área inicial
        '
        ' Determina a margem de impressão
        '
        Dim pontoImp As New System.Drawing.StringFormat ' define o ponto de impressão
        ' pontoImp centres text horizontally on the point it is drawn at. It is released with the
        ' other string formats at the end of the call.
        pontoImp.Alignment = StringAlignment.Center     ' Alinha o texto ao centro
        ' This pen draws only the closing rule above the footer. It is disposed at the end of the
        ' call, after that rule has been drawn.
        Dim caneta As New System.Drawing.Pen(Color.Black, 1)  ' cor e largura da linha
        Dim UltCX As Single = 0
        '
        ' define os objetos de impressão (fontes normal, negrito e Itálico)
        '
        Dim TextoNeg As New Font("Arial", 9, FontStyle.Bold)
        ' Label3 is for section headings. At 10 pt it is a little taller than the 9 pt row pitch,
        ' so heading rows sit slightly tighter than the font alone would need.
        Dim Label3 As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        ' Define as fontes que desejar ou (puser) nesta impressão
        Dim TitleFont As New Font("Arial", 15, FontStyle.Bold)
        Dim Titlesublinhado As New Font("Arial", 15, FontStyle.Underline)


        Dim SubTitleFont As New Font("Arial", 12, FontStyle.Bold)

        ' This 8 pt font is for the footer line and the page number.
        Dim rodape3 As New Font("Arial", 8)
        ' TextFont sets only the linx estimate and the first value of alturaimp. Every other row
        ' in this method is measured with TextoNeg's height, so row pitch follows the 9 pt bold
        ' font.
        Dim TextFont As New Font("Arial", 9)

        '
        linha = 700
        Dim areaimp1 As New RectangleF(e.MarginBounds.Left, 310, e.MarginBounds.Width, e.MarginBounds.Height)
        ' This is the layout size given to each MeasureString call below: the margin width by the
        ' margin height less 500 units (5 inches). Example: a margin box of 627 by 969 gives 627
        ' by 469.
        Dim areaimpSizeF As New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 500)
        Dim areaimpSizeF1 As SizeF

        Dim heightP As Integer = e.MarginBounds.Height - e.MarginBounds.Top - e.MarginBounds.Bottom
        Dim widthP As Integer = e.MarginBounds.Width - e.MarginBounds.Left - e.MarginBounds.Right

        Dim origemX As Integer
        Dim origemY As Integer
        Dim areaimp3 As New RectangleF(origemX, origemY, widthP, heightP)

        Dim MyFleft As New StringFormat(StringFormatFlags.LineLimit)

        ' calcula o número de linhas
        Dim linx As Single = e.MarginBounds.Height / TextFont.GetHeight(e.Graphics) - 9

        ' linha is set to 700 above and then raised here, and many answer steps below add 20 to
        ' it. Every position drawn in this method, however, is taken from registro.
        linha = linha + 2

        Dim alturaimp As Single
        ' registro is declared in this method, so every call starts the page at row 0. A section
        ' sees a lower starting row only after the sections before it have moved registro down, or
        ' after one of the floors of row 9 raises it.
        Dim registro As Integer

        ' With registro at 0, alturaimp starts at 0, the top of the drawing area.
        alturaimp = registro * TextFont.GetHeight(e.Graphics)

        Dim desanterior As Single

        ' Nothing has changed registro since it was declared, so it is still 0 here. This test
        ' therefore passes on every call, and acabou(7) is set to "sim" each time the page is
        ' drawn.
        If registro <= 60 Then
            acabou(7) = "sim"
            ' Section 7 prints when the pain list has items or the free-text answer has text.
            If (Not dorpaciente.Items.Count = 0 Or Not RichTextBox4.Text = "") AndAlso pri(7) <> "foi" Then

                ' parouno and pri(7) are set before any text is laid out. The section counts as
                ' printed from the moment it starts, and a later call will not draw the pain list
                ' again.
                parouno = "7"
                pri(7) = "foi"

                ' unir.Text and unun carry the joined list between steps. Both are emptied first
                ' so that a list from another section cannot leak into this one.
                unir.Text = ""
                unun = ""

                '
                If dorpaciente.Items.Count > 0 AndAlso dorpaciente.Items(0).SubItems(0).Text <> "" Then
                    ' SubItems(0) of a ListViewItem is the item's own text. If the first item's
                    ' text is empty, unun stays empty here, and the next item is then appended
                    ' after a leading ", ".
                    unun = dorpaciente.Items(0).SubItems(0).Text
                End If
                ' Column 0 of each item after the first is appended with ", ", in list order.
                For i = 1 To dorpaciente.Items.Count - 1
                    ' With one item the loop runs no times, and with no items its range 1 To -1 is
                    ' empty as well. Example: items "X", "Y" and "Z" give "X, Y, Z".
                    unun = unun + ", " + dorpaciente.Items(i).SubItems(0).Text
                Next
                ' The joined list is kept in unir.Text. Both the drawn string and the 90-character
                ' row estimate below read it from there.
                unir.Text = unun
                ' Section 7 always begins with registro at 0, so the label's row is row 0 and
                ' registro moves to 1.
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1

                ' The row count that follows does not use this measurement. It comes from the
                ' character estimate on unir.Text.
                e.Graphics.MeasureString("Dores do cliente: " + unir.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                ' The wrapped block sits 6 units below its row. It is drawn in a rectangle as wide
                ' as the margins, so a long list wraps.
                Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp + 6, e.MarginBounds.Width, e.MarginBounds.Height)
                ' The rectangle is as tall as the whole margin box, so the wrapped text is not cut
                ' at its bottom. Only the character estimate decides how far registro moves past
                ' it.
                e.Graphics.DrawString("Dores do cliente: " + unir.Text, TextoNeg, Brushes.Black, areaimpTitulo1, formatoLinha)

                ' alturaimp now points one row under the label's row. The estimate below moves
                ' registro again before alturaimp is next used.
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                ' This estimates about 90 characters per printed row from the joined items, plus
                ' one row for the label and the 6-unit drop. Example: 200 characters add
                ' Int(2.22) + 1 = 3 rows, while anything under 90 characters gets a fixed 6 rows.
                If Int(Len(unir.Text) / 90) > 0 Then
                    registro = registro + Int(Len(unir.Text) / 90) + 1
                Else
                    registro = registro + 6
                End If
                ' The free-text pain question sits inside the list block, so it prints only as
                ' part of section 7 and shares that section's flags.
                If RichTextBox4.Text <> "" Then

                    parouno = "7"
                    pri(7) = "foi"


                    ' Example: with a short pain list, registro is 7 at this point. The question
                    ' is placed on row 7 plus 20 units, and registro moves to 8.
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1

                    e.Graphics.MeasureString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                    ' This block is nudged 20 units, about 1.4 rows, below its computed row.
                    Dim areaimpTitulo2 As New RectangleF(e.MarginBounds.Left, alturaimp + 20, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' The question and the answer form one string, so a long answer wraps on under
                    ' the question inside the same margin-wide rectangle.
                    e.Graphics.DrawString("Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor? " + RichTextBox4.Text, TextoNeg, Brushes.Black, areaimpTitulo2, formatoLinha)

                    ' This uses the same 90-characters-a-row estimate for the free-text answer,
                    ' with 4 rows when the answer is under 90 characters. Example: 270 characters
                    ' add Int(3) = 3 rows.
                    If Int(Len(RichTextBox4.Text) / 90) > 0 Then
                        ' No extra row is added here, unlike the pain list. A 100-character answer
                        ' adds one row, while a 100-character pain list adds Int(1.11) + 1 = 2.
                        registro = registro + Int(Len(RichTextBox4.Text) / 90)
                    Else
                        ' Example: a short pain list and a short answer leave registro at 1 + 6 +
                        ' 1 + 4 = 12, so Cabeça can start on row 12. A short list with no answer
                        ' leaves registro at 7.
                        registro = registro + 4
                    End If
                End If
            End If
            ' CABEÇA
            unir.Text = ""
        End If
        ' Unlike the checkbox sections further down, these early sections use fixed limits that do
        ' not shrink as more boxes are ticked. Cabeça starts while registro is 67 or less, and
        ' with all 4 boxes ticked its last line falls on row 71.
        If registro < 68 Then
            ' acabou(8) is set as soon as the row check passes, before any box is looked at. A
            ' section with nothing ticked therefore still counts as reached, and this is what lets
            ' haF become "sim" for records that leave most sections empty. The same order holds in
            ' every section below.
            acabou(8) = "sim"

            ' In VB, And binds tighter than Or, so the Not pri(8) term joins only the CheckBox114
            ' test. Any one of the other three boxes makes this condition true by itself.
            If CheckBox117.Checked = True Or CheckBox116.Checked = True Or CheckBox115.Checked = True Or CheckBox114.Checked = True And Not pri(8) = "foi" Then
                ' This pri(8) test is what keeps the Cabeça list from being drawn a second time
                ' once it is marked. Keep it here even if the condition above is rewritten.
                If pri(8) <> "foi" Then
                    ' The heading's row is registro itself, and the first list line goes one row
                    ' below it.
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' The headings of these early lists use TextoNeg, the same bold 9 pt font as
                    ' their lines. The sections from the face picture onward use the larger
                    ' underlined Label3 for their headings instead.
                    e.Graphics.DrawString("Cabeça:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Every box follows the same pattern: draw at alturaimp, then compute the next
                    ' row and step registro. alturaimp always holds the row for the next line, and
                    ' registro is one row past it.
                    If CheckBox117.Checked = True Then
                        ' Example: with CheckBox117 and CheckBox114 ticked from row 20, the
                        ' heading goes on row 20, Oligofrenia on 21 and the head-movement line on
                        ' 22. registro ends at 24, so row 23 stays blank before the next section.
                        e.Graphics.DrawString("Oligofrenia", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox116.Checked = True Then
                        e.Graphics.DrawString("Fontanela afundada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox115.Checked = True Then
                        e.Graphics.DrawString("Fontenela que se fecha tardiamente", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox114.Checked = True Then
                        e.Graphics.DrawString("Movimento involuntário da cabeça em crianças ou adultos", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    ' Here parouno and pri(8) are set after the last line is drawn. Several later
                    ' sections instead set their flag before drawing anything.
                    parouno = "8"
                    pri(8) = "foi"
                End If
            End If

        End If

        ' Cabelos starts by row 65 at the latest, and with all 7 boxes ticked the last line falls
        ' on row 72.
        If registro <= 65 Then
            acabou(9) = "sim"
            ' This condition carries no pri term. The pri(9) test on the next line is the only
            ' thing that stops the hair list from being drawn a second time.
            If CheckBox121.Checked = True Or CheckBox120.Checked = True Or CheckBox119.Checked = True Or CheckBox118.Checked = True Or CheckBox134.Checked = True Or CheckBox138.Checked = True Or CheckBox139.Checked = True Then
                If pri(9) <> "foi" Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Cabelos:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: with CheckBox118 and CheckBox139 ticked from row 40, the heading
                    ' goes on row 40, Cabelos brancos on 41 and Caspa on 42, leaving registro at
                    ' 44.
                    If CheckBox121.Checked = True Then
                        e.Graphics.DrawString("Poucos cabelos e sem brilho que cai com facilidade", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox120.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos repentina", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox119.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos em jovens", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox118.Checked = True Then
                        e.Graphics.DrawString("Cabelos brancos", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox134.Checked = True Then
                        e.Graphics.DrawString("Queda de cabelos", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox138.Checked = True Then
                        e.Graphics.DrawString("Cabelos secos e quebradiços", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox139.Checked = True Then
                        e.Graphics.DrawString("Caspa", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    parouno = "9"
                    pri(9) = "foi"
                End If
            End If

        End If
        ' Olhos starts by row 63, and with all 9 boxes ticked the last line falls on row 72.
        If registro <= 63 Then
            acabou(10) = "sim"
            ' As in Cabeça, the trailing Not pri(10) term binds only to the CheckBox155 test. The
            ' pri(10) test inside is what guards the list.
            If CheckBox153.Checked = True Or CheckBox145.Checked = True Or CheckBox144.Checked = True Or CheckBox143.Checked = True Or CheckBox142.Checked = True Or CheckBox141.Checked = True Or CheckBox140.Checked = True Or CheckBox154.Checked = True Or CheckBox155.Checked = True And Not pri(10) = "foi" Then
                parouno = "10"
                ' pri(10) is set at the top of the block, before any line is drawn. Cabeça and
                ' Cabelos set their flags only after their last line.
                If pri(10) <> "foi" Then
                    pri(10) = "foi"
                    linha = linha + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Olhos:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: all 9 boxes ticked from row 63 put the heading on 63 and the lines
                    ' on rows 64 to 72, leaving registro at 74.
                    If CheckBox153.Checked = True Then
                        e.Graphics.DrawString("Pálpebras inchadas e avermelhadas ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox145.Checked = True Then
                        e.Graphics.DrawString("Órbitas inchadas ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox144.Checked = True Then
                        e.Graphics.DrawString("Olhos fundos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox143.Checked = True Then
                        e.Graphics.DrawString("Cantos dos olhos avermelhados e com úlcera ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox142.Checked = True Then
                        e.Graphics.DrawString("Olhos entreabertos ao dormir", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox141.Checked = True Then
                        e.Graphics.DrawString("Olhos avermelhados", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox140.Checked = True Then
                        e.Graphics.DrawString("Olhos excessivamente abertos e com ansiedade ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox154.Checked = True Then
                        e.Graphics.DrawString("Olhos fechados e se nega a ver ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox155.Checked = True Then
                        ' This entry is drawn at a point with no rectangle, so it is neither
                        ' wrapped nor cut at the right margin, however wide the margin box is.
                        e.Graphics.DrawString("Olhos que se desvia para cima e a vista desviada para os lados ou reta", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
            End If
        End If

        ' Orelhas starts by row 66, and with all 3 boxes ticked the last line falls on row 69.
        If registro <= 66 Then
            ' Here the pri test comes before acabou(11). acabou(11) is therefore set only on a
            ' call where the ears have not yet been drawn. On later calls the "sim" stored by that
            ' earlier call still stands.
            If pri(11) <> "foi" Then
                acabou(11) = "sim"
                ' Inside the pri(11) guard, the trailing Not pri(11) term is always true, so any
                ' one of the three boxes is enough to print.
                If CheckBox156.Checked = True Or CheckBox157.Checked = True Or CheckBox174.Checked = True And Not pri(11) = "foi" Then
                    parouno = "11"
                    pri(11) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Orelhas:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox156 and CheckBox174 alone, from row 50, put the heading on
                    ' 50 and the two lines on 51 and 52, leaving registro at 54.
                    If CheckBox156.Checked = True Then
                        e.Graphics.DrawString("Hélice flácida e negra", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox157.Checked = True Then
                        e.Graphics.DrawString("Secreção purulenta do ouvido interno ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox174.Checked = True Then
                        e.Graphics.DrawString("Hélice rosada ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                End If
            End If
        End If
        ' Nariz starts by row 66, and with all 5 boxes ticked the last line falls on row 71.
        If registro <= 66 Then
            acabou(12) = "sim"
            If CheckBox177.Checked = True Or CheckBox248.Checked = True Or CheckBox175.Checked = True Or CheckBox250.Checked = True Or CheckBox176.Checked = True And Not pri(12) = "foi" Then
                If pri(12) <> "foi" Then
                    parouno = "12"
                    pri(12) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Nariz:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' The lines print in the order of the If blocks below, not in the order the
                    ' condition names the boxes. Example: with CheckBox175 and CheckBox176 ticked
                    ' from row 40, the constant-discharge line prints on 41, before the nose-tip
                    ' line on 42.
                    If CheckBox177.Checked = True Then
                        e.Graphics.DrawString("Secreção aquosa ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox248.Checked = True Then
                        e.Graphics.DrawString("Sinusite", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox176.Checked = True Then
                        e.Graphics.DrawString("Secreção constante com mal cheiro ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox250.Checked = True Then
                        e.Graphics.DrawString("Movimento das asas do nariz ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox175.Checked = True Then
                        e.Graphics.DrawString("Ponta do nariz congestionada ou com erupção ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                End If
            End If
        End If
        ' The answer takes one row and leaves one blank row, so from row 66 the next section
        ' starts on row 68.
        If registro <= 66 Then
            acabou(13) = "sim"
            ' An answer made only of spaces is not equal to "", so it still counts as filled and
            ' prints after the question.
            If Not trism.Text = "" And Not pri(13) = "foi" Then
                If pri(13) <> "foi" Then
                    parouno = "13"
                    pri(13) = "foi"

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' The question and its answer share one row drawn at a point, so a long answer
                    ' is not wrapped.
                    e.Graphics.DrawString("Tem trismo ou bruxismo? " + trism.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    ' registro is stepped twice for this answer: once past its own row and once
                    ' past the blank row that follows it.
                    linha = linha + 20
                    registro = registro + 1
                End If
            End If

        End If
        ' Lábios starts by row 65, and with all 7 boxes ticked the last line falls on row 72.
        If registro <= 65 Then
            acabou(14) = "sim"
            If CheckBox184.Checked = True Or CheckBox183.Checked = True Or CheckBox182.Checked = True Or CheckBox181.Checked = True Or CheckBox180.Checked = True Or CheckBox179.Checked = True Or CheckBox178.Checked = True And Not pri(14) = "foi" Then
                If pri(14) <> "foi" Then
                    parouno = "14"
                    pri(14) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Lábios:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox181 and CheckBox180 ticked from row 55 put the heading on
                    ' 55, the dry-lips line on 56 and Sialorréia on 57, leaving registro at 59.
                    If CheckBox184.Checked = True Then
                        e.Graphics.DrawString("Lábios pálidos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox183.Checked = True Then
                        e.Graphics.DrawString("Lábios purpúreos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox182.Checked = True Then
                        e.Graphics.DrawString("vermelho escuros ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox181.Checked = True Then
                        e.Graphics.DrawString("Lábios secos com rachaduras", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox180.Checked = True Then
                        e.Graphics.DrawString("Sialorréia", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox179.Checked = True Then
                        e.Graphics.DrawString("Ulcerações na cavidade bucal ou nos lábios ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox178.Checked = True Then
                        e.Graphics.DrawString("Contrações ou tiques nos lábios ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If

            End If
        End If
        ' Dentes e gengivas starts by row 62, and with all 10 boxes ticked the last line falls on
        ' row 72.
        If registro <= 62 Then
            acabou(15) = "sim"
            ' This condition has no pri term. The pri(15) test just inside is what stops the teeth
            ' and gums list from printing again.
            If CheckBox191.Checked = True Or CheckBox190.Checked = True Or CheckBox189.Checked = True Or CheckBox188.Checked = True Or CheckBox246.Checked = True Or CheckBox187.Checked = True Or CheckBox186.Checked = True Or CheckBox185.Checked = True Or CheckBox112.Checked = True Or CheckBox247.Checked = True Then
                If pri(15) <> "foi" Then

                    parouno = "15"
                    pri(15) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Dentes e gengivas:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: all 10 boxes ticked from row 62 put the heading on 62 and the lines
                    ' on rows 63 to 72, and registro ends at 74.
                    If CheckBox191.Checked = True Then
                        e.Graphics.DrawString("Dentes secos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox190.Checked = True Then
                        e.Graphics.DrawString("Dente seco como osso morto ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox189.Checked = True Then
                        e.Graphics.DrawString("Dentes fracos, espaçados e com gengiva descoberta", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox188.Checked = True Then
                        e.Graphics.DrawString("Mastigar durante o sono ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox246.Checked = True Then
                        e.Graphics.DrawString("Gengivite", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox187.Checked = True Then
                        e.Graphics.DrawString("Gengiva pálida ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox186.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox185.Checked = True Then
                        e.Graphics.DrawString("Gengiva avermelhada e inchada com hemorragia ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If

                    If CheckBox112.Checked = True Then
                        e.Graphics.DrawString("Dor das gengivas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If

                    If CheckBox247.Checked = True Then
                        e.Graphics.DrawString("Gengiva com hemorragia", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If

                End If
            End If
        End If

        ' Garganta uses the same layout as the trismo answer: one row and a blank row after it.
        If registro <= 66 Then
            acabou(16) = "sim"
            ' A ComboBox's Text holds a typed value as well as a picked one, so either kind of
            ' answer prints here.
            If Not ComboBox7.Text = "" And Not pri(16) = "foi" Then
                If pri(16) <> "foi" Then
                    parouno = "16"
                    pri(16) = "foi"


                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' No colon follows Garganta. The answer comes after the word and a single
                    ' space.
                    e.Graphics.DrawString("Garganta " + ComboBox7.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
            End If
        End If

        'Transpiração
        paradiminuir = 56
        ' paradiminuir starts at 56 and gains one for every Transpiração box left unticked. With
        ' all 14 boxes unticked it is 70, and each tick takes one away. The 14 boxes counted here
        ' are the same 14 printed below, so each tick reserves exactly the row its line uses.
        If CheckBox198.Checked = False Then
            ' paradiminuir is not declared in this method. Each limit section sets it afresh
            ' before counting, so no value from an earlier section or call carries in. Each
            ' unticked box adds one, so the result does not depend on the order of these tests.
            ' The print order below decides only the order of the lines.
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
        ' The heading takes one row and each ticked box one more, so a start on row registro puts
        ' the last line on registro plus the number of ticks. With the limit at 70 minus the
        ' ticks, that last line is never below row 69. Example: 3 ticks make paradiminuir 67. The
        ' section may then start on row 66 at the latest, and its three lines fill rows 67 to 69.
        If registro < paradiminuir Then
            acabou(17) = "sim"
            If CheckBox198.Checked = True Or CheckBox197.Checked = True Or CheckBox196.Checked = True Or CheckBox195.Checked = True Or CheckBox194.Checked = True Or CheckBox193.Checked = True Or CheckBox104.Checked = True Or CheckBox203.Checked = True Or CheckBox202.Checked = True Or CheckBox201.Checked = True Or CheckBox200.Checked = True Or CheckBox199.Checked = True Or CheckBox192.Checked = True Or CheckBox103.Checked = True And Not pri(17) = "foi" Then
                If pri(17) <> "foi" Then
                    ' Transpiração sets its flags before drawing, as Olhos does.
                    parouno = "17"
                    pri(17) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Transpiração:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox197 and CheckBox103 alone give a limit of 68. From row 67
                    ' the heading goes on 67, the night-sweat line on 68 and Transpira pouco on
                    ' 69, and registro ends at 71.
                    If CheckBox198.Checked = True Then
                        e.Graphics.DrawString("Transpiração espontânea ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox197.Checked = True Then
                        e.Graphics.DrawString("Transpiração noturna ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox196.Checked = True Then
                        e.Graphics.DrawString("Suor frio", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox195.Checked = True Then
                        e.Graphics.DrawString("Transpiração excessiva no tórax ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox194.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox193.Checked = True Then
                        e.Graphics.DrawString("Suor quente", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox104.Checked = True Then
                        e.Graphics.DrawString("Não transpira", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox203.Checked = True Then
                        e.Graphics.DrawString("Transpiração na testa de idosos que aparece quando está ofegante ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox202.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante na fronte numa doença grave ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox201.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante nas palmas das mãos acompanhada de secura na boca e garganta", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox200.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhada de respiração curta, fadiga, membros frios ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox199.Checked = True Then
                        e.Graphics.DrawString("Transpiração abundante acompanhado de febre ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox192.Checked = True Then
                        e.Graphics.DrawString("Transpiração na cabeça após doença grave ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox103.Checked = True Then
                        e.Graphics.DrawString("Transpira pouco", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
            End If
        End If

        ' Each filled sleep answer takes a row, with a blank row between answers, and the third
        ' answer sits one row lower still. From row 68 with all three filled, they land on rows
        ' 68, 70 and 72.
        If registro <= 68 Then
            acabou(18) = "sim"
            ' The three answers are tested separately below. Any mix of filled and empty answers
            ' prints only the filled ones, each laid out in its own way.
            If (Not TextBox6.Text = "" Or Not dormerapid.Text = "" Or Not comodorm.Text = "") AndAlso pri(18) <> "foi" Then
                ' Example: with only TextBox6 filled, from row 60, the bedtime answer prints on
                ' row 60 and registro moves to 62.
                If Not TextBox6.Text = "" Then

                    ' parouno and pri(18) are set inside each answer's block. Whichever answer is
                    ' filled marks the section, and a later call skips all three.
                    parouno = "18"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    pri(18) = "foi"
                    e.Graphics.DrawString("A que horas costuma se deitar? " + TextBox6.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
                ' This answer gets no blank row after it. Example: with only dormerapid filled
                ' from row 60, it prints on row 60 and registro is 61, so the next section's first
                ' line can sit directly below it.
                If Not dormerapid.Text = "" Then

                    parouno = "18" 
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    pri(18) = "foi"
                    e.Graphics.DrawString("Dorme rapidamente? " + dormerapid.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                End If
                ' This answer always skips one row before it prints. Example: with only comodorm
                ' filled from row 60, row 60 stays blank, the answer prints on 61, and registro
                ' ends at 62.
                If Not comodorm.Text = "" Then

                    parouno = "18"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    pri(18) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Como é teu sono? " + comodorm.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
            End If
        End If
        ' The first dream answer takes the row after a blank row, and the second answer takes the
        ' row below it. From row 65 they land on rows 66 and 67.
        If registro <= 65 Then
            acabou(19) = "sim"
            If (Not sonh.Text = "" Or Not comosaosonhos.Text = "") AndAlso pri(19) <> "foi" Then
                ' This answer also skips a row first. Example: from row 60, row 60 stays blank,
                ' Sonha? goes on 61, and registro becomes 62.
                If Not sonh.Text = "" Then

                    parouno = "19"

                    pri(19) = "foi"
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Sonha? " + sonh.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
                ' This answer takes the row registro points to, without skipping one. After Sonha?
                ' on row 61 it goes on 62. On its own from row 60 it goes on row 60.
                If Not comosaosonhos.Text = "" Then

                    parouno = "19"
                    pri(19) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Como são seus sonhos? " + comosaosonhos.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
            End If
        End If

        ' The first appetite answer goes one row down, "Come muito?" goes on the same row further
        ' right, and the third answer goes two rows lower. From row 67 they land on rows 68 and
        ' 70.
        If registro <= 67 Then
            acabou(20) = "sim"
            If (Not ComboBox14.Text = "" Or Not ComboBox15.Text = "" Or Not ComboBox16.Text = "") AndAlso pri(20) <> "foi" Then
                ' Example: with this answer filled, from row 60, row 60 stays blank, the appetite
                ' answer goes on 61, and registro moves to 63, which leaves 62 blank.
                If Not ComboBox14.Text = "" Then
                    parouno = "20"
                    pri(20) = "foi"
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Tem um bom apetite? " + ComboBox14.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If


                ' If ComboBox14 was filled, alturaimp still holds that answer's row, so this
                ' answer is drawn beside it. If ComboBox14 is empty, this answer takes row
                ' registro and registro moves on by one.
                If Not ComboBox15.Text = "" Then

                    parouno = "20"
                    pri(20) = "foi"


                    ' This answer shares the row of the first appetite answer. It is set 360 units
                    ' from the left of the drawing origin, not from the margin as areaS is. If
                    ' ComboBox14 is empty, it takes a row of its own.
                    If ComboBox14.Text = "" Then
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    e.Graphics.DrawString("Come muito? " + ComboBox15.Text, TextoNeg, Brushes.Black, 360, alturaimp, New StringFormat())
                    linha = linha + 20

                End If
                ' Example: all three filled from row 60 give rows 61, 61 and 63, and registro ends
                ' at 64. With only ComboBox15 and ComboBox16 filled, they go on rows 60 and 61
                ' with no blank row between them.
                If Not ComboBox16.Text = "" Then
                    parouno = "20"
                    pri(20) = "foi"

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Sobre apetite e digestão: " + ComboBox16.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
            End If
        End If

        ' Thirst uses the same layout as appetite, so from row 66 the rows are 67 and 69.
        If registro <= 66 Then

            acabou(21) = "sim"
            If (Not ComboBox17.Text = "" Or Not ComboBox18.Text = "" Or Not ComboBox20.Text = "") AndAlso pri(21) <> "foi" Then
                ' Thirst follows the appetite steps line for line. Example: from row 50, the first
                ' answer goes on 51, the second beside it, the third on 53, and registro ends at
                ' 54.
                If Not ComboBox17.Text = "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Sente muita sede? " + ComboBox17.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If


                ' With ComboBox17 empty, this answer takes row registro itself, 360 units from the
                ' origin, and registro moves one row on.
                If Not ComboBox18.Text = "" Then
                    parouno = "21"
                    pri(21) = "foi"
                    ' This uses the same placement as "Come muito?": the row of the thirst answer,
                    ' 360 units from the origin.
                    If ComboBox17.Text = "" Then
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    e.Graphics.DrawString("Bebe muito líquido? " + ComboBox18.Text, TextoNeg, Brushes.Black, 360, alturaimp, New StringFormat())
                    linha = linha + 20

                End If
                ' The general thirst answer is drawn at the margin on row registro, two rows under
                ' the first thirst answer when that one is filled.
                If Not ComboBox20.Text = "" Then
                    parouno = "21"
                    pri(21) = "foi"

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    e.Graphics.DrawString("Sobre a sede: " + ComboBox20.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
            End If
        End If

        ' Hearing uses the same layout, so from row 66 the rows are 67 and 69.
        If registro <= 66 Then
            acabou(22) = "sim"
            If (Not ComboBox22.Text = "" Or Not senteouvidu.Text = "" Or Not quesenteouvidos.Text = "") AndAlso pri(22) <> "foi" Then
                ' Hearing follows the same steps again: one skipped row, the answer, and a blank
                ' row.
                If Not ComboBox22.Text = "" Then
                    parouno = "22"
                    pri(22) = "foi"
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Ouve bem? " + ComboBox22.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If


                ' Example: with a left margin of 100 units, this answer starts at 460, while the
                ' appetite, thirst and vision answers placed at a fixed 360 start 100 units
                ' further left.
                If Not senteouvidu.Text = "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    ' This answer is placed 360 units right of the left margin (areaS + 360), on
                    ' the row of the hearing answer.
                    If ComboBox22.Text = "" Then
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    e.Graphics.DrawString("Sente algo nos ouvidos? " + senteouvidu.Text, TextoNeg, Brushes.Black, areaS + 360, alturaimp, New StringFormat())
                    linha = linha + 20

                End If
                If Not quesenteouvidos.Text = "" Then
                    parouno = "22"
                    pri(22) = "foi"

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    e.Graphics.DrawString("O que sente nos ouvidos? " + quesenteouvidos.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If
            End If
        End If

        ' The first two vision answers share one row, so from row 66 both land on row 67.
        If registro <= 66 Then
            acabou(23) = "sim"
            If (Not ComboBox25.Text = "" Or Not algoolhos.Text = "" Or Not sentenosolhos.Text = "") AndAlso pri(23) <> "foi" Then
                ' Vision follows the same steps: from row 60 this answer goes on row 61, and
                ' registro becomes 63.
                If Not ComboBox25.Text = "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Enxerga bem? " + ComboBox25.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If


                If Not algoolhos.Text = "" Then
                    parouno = "23"
                    pri(23) = "foi"

                    ' This uses the same placement as "Come muito?": 360 units from the origin, on
                    ' the row of the vision answer.
                    If ComboBox25.Text = "" Then
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    e.Graphics.DrawString("Sente algo nos olhos? " + algoolhos.Text, TextoNeg, Brushes.Black, 360, alturaimp, New StringFormat())
                    linha = linha + 20

                End If

                ' This answer is drawn at the margin on row registro, which is two rows under the
                ' first vision answer when that one is filled.
                If Not sentenosolhos.Text = "" Then
                    parouno = "23"
                    pri(23) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("O que sente nos olhos? " + sentenosolhos.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1
                End If

            End If
        End If



        ' Fala
        paradiminuir = 42
        ' Fala follows the same rule as Transpiração, with a base of 42 and 10 boxes, so
        ' paradiminuir runs from 42 (all ticked) to 52 (none ticked). Example: 2 ticks give 50.
        ' The latest start is then row 49, and the two lines land on rows 50 and 51, the lowest
        ' this section ever reaches.
        If CheckBox87.Checked = False Then
            ' The ten boxes counted here are the same ten that the condition below tests and the
            ' blocks after it print.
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
        If registro < paradiminuir Then
            acabou(24) = "sim"
            ' As with Cabelos, only the pri(24) test inside guards against a second drawing.
            If CheckBox87.Checked = True Or CheckBox88.Checked = True Or CheckBox90.Checked = True Or CheckBox89.Checked = True Or CheckBox91.Checked = True Or CheckBox99.Checked = True Or CheckBox100.Checked = True Or CheckBox105.Checked = True Or CheckBox102.Checked = True Or CheckBox101.Checked = True Then
                If pri(24) <> "foi" Then
                    parouno = "24"
                    pri(24) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Fala:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox89 and CheckBox100 ticked from row 45 put the heading on
                    ' 45, Rouquidão on 46 and the low-voice line on 47, leaving registro at 49.
                    If CheckBox87.Checked = True Then
                        e.Graphics.DrawString("Fala incoerente", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox88.Checked = True Then
                        e.Graphics.DrawString("Cliente que solta imprecações e grosserias aos gritos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox90.Checked = True Then
                        e.Graphics.DrawString("Afonia súbita", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox89.Checked = True Then
                        e.Graphics.DrawString("Rouquidão", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox91.Checked = True Then
                        e.Graphics.DrawString("Chorosa, gemência", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox99.Checked = True Then
                        e.Graphics.DrawString("Fala muito e em voz alta ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox100.Checked = True Then
                        e.Graphics.DrawString("Fala pouco e em voz baixa", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox105.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz alta e forte ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox102.Checked = True Then
                        e.Graphics.DrawString("Delírio em voz baixa e fraca ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox101.Checked = True Then
                        e.Graphics.DrawString("Distúrbios mentais depressivos com murmúrios e solilóquios", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
            End If
        End If

        ' RESPIRAÇÂO
        paradiminuir = 55
        ' Respiração counts 17 boxes on a base of 55, which gives 72 with none ticked. At one row
        ' per ticked box, the last line is at row 71 at most. Example: 4 ticks give 68, and a
        ' start on row 67 puts the four lines on rows 68 to 71.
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

        If registro < paradiminuir Then
            acabou(25) = "sim"
            ' The condition names CheckBox206 last, but Or makes its order irrelevant. The print
            ' order below follows the counting order above.
            If CheckBox96.Checked = True Or CheckBox148.Checked = True Or CheckBox147.Checked = True Or CheckBox93.Checked = True Or CheckBox94.Checked = True Or CheckBox98.Checked = True Or CheckBox97.Checked = True Or CheckBox146.Checked = True Or CheckBox92.Checked = True Or CheckBox205.Checked = True Or CheckBox95.Checked = True Or CheckBox151.Checked = True Or CheckBox150.Checked = True Or CheckBox149.Checked = True Or CheckBox208.Checked = True Or CheckBox207.Checked = True Or CheckBox206.Checked = True Then
                If pri(25) <> "foi" Then
                    parouno = "25"
                    pri(25) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Respiração:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox94 and CheckBox95 alone give a limit of 70. From row 60 the
                    ' heading goes on 60, Tosse seca on 61 and Falta de ar on 62, and registro
                    ' ends at 64.
                    If CheckBox96.Checked = True Then
                        e.Graphics.DrawString("Respiração fraca", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox148.Checked = True Then
                        e.Graphics.DrawString("Respiração ruidosa ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox147.Checked = True Then
                        e.Graphics.DrawString("Respiração forte e ruidosa ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox93.Checked = True Then
                        e.Graphics.DrawString("Respiração forçada ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox94.Checked = True Then
                        e.Graphics.DrawString("Tosse seca ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox98.Checked = True Then
                        e.Graphics.DrawString("Tosse rouca ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox97.Checked = True Then
                        e.Graphics.DrawString("Tosse clara ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox146.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração fraca e superficial, expiração mais demorada que a inspiração ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox92.Checked = True Then
                        e.Graphics.DrawString("Asma com ruídos na garganta ao respirar ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox205.Checked = True Then
                        e.Graphics.DrawString("Asma com respiração estertorosa, ruidosa, que se alivia com a expiração ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    ' CheckBox206 uses two rows but lowers the limit above by only one. Example:
                    ' CheckBox206 alone gives a limit of 71. From row 70 the heading goes on 70,
                    ' and the entry's two halves go on 71 and 72.
                    If CheckBox206.Checked = True Then
                        e.Graphics.DrawString("Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos das asas do nariz", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                        ' Text drawn at a point does not wrap, so this long entry is split by hand
                        ' over two DrawString calls, each on its own row.
                        e.Graphics.DrawString("ou respiração pela boca, ombros elevados e impossibilidade de deitar-se ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox95.Checked = True Then
                        e.Graphics.DrawString("Falta de ar ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox151.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção fluida ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox150.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção branca ou amarela ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If


                    If CheckBox149.Checked = True Then
                        e.Graphics.DrawString("Tosse com secreção esverdeada ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox208.Checked = True Then
                        e.Graphics.DrawString("Bronquite 'em crise'", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox207.Checked = True Then
                        e.Graphics.DrawString("Bronquite crônica", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If


                End If
            End If
        End If

        ' Fezes
        paradiminuir = 42
        ' Fezes uses a base of 42 with 11 boxes, so paradiminuir runs from 42 to 53 and the last
        ' line stays at row 52 or above. Example: 5 ticks give 48, and starting on row 47 the
        ' lines take rows 48 to 52.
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
        If registro < paradiminuir Then
            acabou(26) = "sim"
            ' As in the other count-based lists, the pri(26) test inside is what keeps the list to
            ' one drawing.
            If CheckBox209.Checked = True Or CheckBox111.Checked = True Or CheckBox110.Checked = True Or CheckBox109.Checked = True Or CheckBox108.Checked = True Or CheckBox107.Checked = True Or CheckBox214.Checked = True Or CheckBox213.Checked = True Or CheckBox212.Checked = True Or CheckBox106.Checked = True Or CheckBox210.Checked = True Then
                If pri(26) <> "foi" Then
                    parouno = "26"
                    pri(26) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Fezes:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox107 alone gives a limit of 52. From row 51 the heading goes
                    ' on 51 and the dry-stool line on 52, leaving registro at 54.
                    If CheckBox209.Checked = True Then
                        e.Graphics.DrawString("Fezes finas e consistentes ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox111.Checked = True Then
                        e.Graphics.DrawString("Diarréia com alimentos não digeridos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox110.Checked = True Then
                        e.Graphics.DrawString("Fezes retidas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox109.Checked = True Then
                        e.Graphics.DrawString("Fezes finas com água ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox108.Checked = True Then
                        e.Graphics.DrawString("Fezes com muco ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox107.Checked = True Then
                        e.Graphics.DrawString("Fezes secas e duras", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox214.Checked = True Then
                        e.Graphics.DrawString("Fezes com sangue de cor vermelho-fresca ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox213.Checked = True Then
                        e.Graphics.DrawString("Fezes moles e diluídas tal qual o quimo de cor amarela acentuada ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox212.Checked = True Then
                        e.Graphics.DrawString("Fezes pegajosas como gelatina ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox106.Checked = True Then
                        e.Graphics.DrawString("Fezes seguida de sangue de cor escura ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox210.Checked = True Then
                        e.Graphics.DrawString("Fezes vermelhas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                End If

            End If
        End If
        ' Urina uses a base of 42 with 10 boxes, a range of 42 to 52, so the last line is no lower
        ' than row 51. Example: 1 tick gives 51, the latest start is row 50, and the single line
        ' lands on row 51.
        paradiminuir = 42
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
        If registro < paradiminuir Then
            acabou(27) = "sim"
            ' Only the pri(27) test inside stops the urine list from printing twice.
            If CheckBox129.Checked = True Or CheckBox128.Checked = True Or CheckBox127.Checked = True Or CheckBox126.Checked = True Or CheckBox113.Checked = True Or CheckBox125.Checked = True Or CheckBox124.Checked = True Or CheckBox123.Checked = True Or CheckBox122.Checked = True Or CheckBox215.Checked = True Then
                If pri(27) <> "foi" Then
                    parouno = "27"
                    pri(27) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Urina:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox129 and CheckBox122 alone give a limit of 50. From row 40
                    ' the heading goes on 40, Escura on 41 and Noctúria on 42, and registro ends
                    ' at 44.
                    If CheckBox129.Checked = True Then
                        e.Graphics.DrawString("Escura", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox128.Checked = True Then
                        e.Graphics.DrawString("Clara e abundante", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox127.Checked = True Then
                        e.Graphics.DrawString("Muita urina", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox126.Checked = True Then
                        e.Graphics.DrawString("Pouca urina", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox113.Checked = True Then
                        e.Graphics.DrawString("Urina escassa e amarela ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox125.Checked = True Then
                        e.Graphics.DrawString("Incontinência/solta ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox124.Checked = True Then
                        e.Graphics.DrawString("Com  sangue /retenção ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox123.Checked = True Then
                        e.Graphics.DrawString("Enurese noturna ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox122.Checked = True Then
                        e.Graphics.DrawString("Noctúria", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox215.Checked = True Then
                        e.Graphics.DrawString("Hematúria", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                End If
            End If
        End If

        'Menstruação
        paradiminuir = 56
        ' Menstruação uses a base of 56 with 15 boxes, a range of 56 to 71, so the last line is no
        ' lower than row 70. Example: 6 ticks give 65, and a start on row 64 fills rows 65 to 70.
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
        If registro < paradiminuir Then
            acabou(28) = "sim"
            ' Only the pri(28) test inside stops the menstruation list from printing twice.
            If CheckBox137.Checked = True Or CheckBox136.Checked = True Or CheckBox249.Checked = True Or CheckBox130.Checked = True Or CheckBox132.Checked = True Or CheckBox133.Checked = True Or CheckBox218.Checked = True Or CheckBox135.Checked = True Or CheckBox221.Checked = True Or CheckBox220.Checked = True Or CheckBox219.Checked = True Or CheckBox223.Checked = True Or CheckBox224.Checked = True Or CheckBox225.Checked = True Or CheckBox211.Checked = True Then
                If pri(28) <> "foi" Then
                    parouno = "28"
                    pri(28) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Menstruação:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox133 alone gives a limit of 70. From row 69 the heading goes
                    ' on 69 and the cramps line on 70.
                    If CheckBox137.Checked = True Then
                        e.Graphics.DrawString("Ciclo prolongado e escasso  com coloração clara ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox136.Checked = True Then
                        e.Graphics.DrawString("Se atrasar mais de 8 a 9 dias ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox249.Checked = True Then
                        e.Graphics.DrawString("Se adiantar mais de 8 a 9 dias", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox130.Checked = True Then
                        e.Graphics.DrawString("Hipomenorréia", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox132.Checked = True Then
                        e.Graphics.DrawString("Amenorréia ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox133.Checked = True Then
                        e.Graphics.DrawString("Dismenorréia 'cólicas'", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox218.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho claro e aquoso ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox135.Checked = True Then
                        e.Graphics.DrawString("Metrorragia, irregular ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox221.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox220.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual com cor acentuada e é pegajoso ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox219.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual tem uma cor purpúrea e com coágulos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox223.Checked = True Then
                        e.Graphics.DrawString("Sangue menstrual vermelho escuro com coágulos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox224.Checked = True Then
                        e.Graphics.DrawString("Dor abdominal e lombar que ocorre na menstruação ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox225.Checked = True Then
                        e.Graphics.DrawString("Dor com sensação de frio no abdome que se alivia com o calor ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox211.Checked = True Then
                        e.Graphics.DrawString("Dor surda no abdome com reflexo na região lombar durante ou após a menstruação ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If


                End If
            End If
        End If

        'Leucorreia
        paradiminuir = 67
        ' Leucorréia uses a base of 67 with only 5 boxes, a range of 67 to 72, so this short list
        ' can start low on the page. Example: 1 tick gives 71, so the heading may go on row 70 and
        ' the line on row 71.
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

        If registro < paradiminuir Then
            acabou(29) = "sim"
            ' Only the pri(29) test inside stops the leucorrhoea list from printing twice.
            If CheckBox227.Checked = True Or CheckBox226.Checked = True Or CheckBox228.Checked = True Or CheckBox222.Checked = True Or CheckBox131.Checked = True Then
                If pri(29) <> "foi" Then
                    parouno = "29"
                    pri(29) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Leucorréia:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: all five boxes ticked give a limit of 67. The latest start is row
                    ' 66, the heading goes there, and the lines fill rows 67 to 71.
                    If CheckBox227.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e branca ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox226.Checked = True Then
                        e.Graphics.DrawString("Leucorréia abundante aquosa e fluida ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox228.Checked = True Then
                        e.Graphics.DrawString("Leucorréia amarela, pegajosa com cheiro fétido ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox222.Checked = True Then
                        e.Graphics.DrawString("Secreção constante de leucorréia rosada com pouco cheiro ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox131.Checked = True Then
                        e.Graphics.DrawString("Leucorréia aquosa e opaca, acompanhada de dor e frio no abdôme e região lombar ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
            End If
        End If


        'Soluço
        paradiminuir = 63
        ' Soluço uses a base of 63 with 9 boxes, a range of 63 to 72, so the last line is by row
        ' 71. Example: all 9 ticked give 63, and a start on row 62 puts the lines on rows 63 to
        ' 71.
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
        If registro < paradiminuir Then
            acabou(30) = "sim"
            ' Only the pri(30) test inside stops this list from printing twice.
            If CheckBox232.Checked = True Or CheckBox231.Checked = True Or CheckBox230.Checked = True Or CheckBox229.Checked = True Or CheckBox216.Checked = True Or CheckBox235.Checked = True Or CheckBox234.Checked = True Or CheckBox233.Checked = True Or CheckBox217.Checked = True Then
                If pri(30) <> "foi" Then
                    parouno = "30"
                    pri(30) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Soluço, arroto e vômito:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: CheckBox230 and CheckBox233 ticked from row 50 put the heading on
                    ' 50, the acid-belch line on 51 and the acid-vomit line on 52, leaving
                    ' registro at 54.
                    If CheckBox232.Checked = True Then
                        e.Graphics.DrawString("Soluço ruidoso e forte ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox231.Checked = True Then
                        e.Graphics.DrawString("Soluço baixo, fraco e prolongado ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox230.Checked = True Then
                        e.Graphics.DrawString("Arroto com cheiro ácido ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox229.Checked = True Then
                        e.Graphics.DrawString("Arroto com som alto ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox216.Checked = True Then
                        e.Graphics.DrawString("Vômito constituído de catarros e de saliva claro e diluídos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If


                    If CheckBox235.Checked = True Then
                        e.Graphics.DrawString("Vômito com alimentos não digeridos e sem cheiro ácido nem fétido ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox234.Checked = True Then
                        e.Graphics.DrawString("Vômito amarelo de sabor amargo ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox233.Checked = True Then
                        e.Graphics.DrawString("Vômito ácido e fétido ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox217.Checked = True Then
                        e.Graphics.DrawString("Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
            End If
        End If


        ' Olfação uses a base of 66 with 6 boxes, a range of 66 to 72, so the last line is by row
        ' 71. Example: 2 ticks give 70, the latest start is row 69, and the lines go on rows 70
        ' and 71.
        paradiminuir = 66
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

        If registro < paradiminuir Then
            acabou(31) = "sim"
            ' Only the pri(31) test inside stops the smell list from printing twice.
            If CheckBox241.Checked = True Or CheckBox240.Checked = True Or CheckBox239.Checked = True Or CheckBox238.Checked = True Or CheckBox237.Checked = True Or CheckBox236.Checked = True Then
                If pri(31) <> "foi" Then
                    parouno = "31"
                    pri(31) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Olfação:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: all six boxes ticked give a limit of 66. From row 65 the heading
                    ' goes on 65 and the lines on rows 66 to 71.
                    If CheckBox241.Checked = True Then
                        e.Graphics.DrawString("Hálito fétido na boca", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox240.Checked = True Then
                        e.Graphics.DrawString("Hálito ácido ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox239.Checked = True Then
                        e.Graphics.DrawString("Cheiro de peixe ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox238.Checked = True Then
                        e.Graphics.DrawString("Cheiro fétido proveniente de qualquer secreção e excreção ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox237.Checked = True Then
                        e.Graphics.DrawString("Flatulência fétida ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox236.Checked = True Then
                        e.Graphics.DrawString("Catarro com sangue com cheiro fétido", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If

                End If
            End If
        End If

        ' Vertigens uses a base of 42 with 6 boxes, a range of 42 to 48. At one row per box, the
        ' last line is by row 47. Example: 3 ticks give 45, the latest start is row 44, and the
        ' lines go on rows 45 to 47.
        paradiminuir = 42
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
        If registro < paradiminuir Then
            'maximo 42
            acabou(32) = "sim"
            ' Only the pri(32) test inside stops the vertigo list from printing twice.
            If CheckBox245.Checked = True Or CheckBox242.Checked = True Or CheckBox204.Checked = True Or CheckBox243.Checked = True Or CheckBox244.Checked = True Or CheckBox251.Checked = True Then
                If pri(32) <> "foi" Then
                    parouno = "32"
                    pri(32) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Vertigens:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' CheckBox245 uses two rows but lowers the limit by one. Example: CheckBox245
                    ' alone gives a limit of 47. From row 46 the heading goes on 46, the entry's
                    ' two halves on 47 and 48, and registro ends at 50.
                    If CheckBox245.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e os joelhos,", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                        ' The second half of this entry goes on its own row, because text drawn at
                        ' a point is not wrapped.
                        e.Graphics.DrawString("espermatorréia, zumbidos de ouvido", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox242.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido, lábios pálidos", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If

                    If CheckBox204.Checked = True Then
                        e.Graphics.DrawString("Tontura crônica com inicio gradual", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox243.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada de agitação, irascibilidade, insônia, abundância de sonhos, boca amarga ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox244.Checked = True Then
                        e.Graphics.DrawString("Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náuseas ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If

                    If CheckBox251.Checked = True Then
                        e.Graphics.DrawString("Tontura aguda e forte com inicio subito", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                End If
            End If
        End If
        ' Gravida 
        If registro <= 66 Then

            acabou(33) = "sim"
            ' Pregnancy starts by row 66, and the answer takes one row plus a blank row.
            If Not ComboBox31.Text = "" And Not pri(33) = "foi" Then
                ' TextBox20 is tested only inside this block. A duration with no pregnancy answer
                ' is therefore never printed.
                If pri(33) <> "foi" Then
                    parouno = "33"
                    pri(33) = "foi"
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("Está grávida? " + ComboBox31.Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                    registro = registro + 1

                    ' Example: from row 66, the question goes on 66. registro moves to 68, the
                    ' duration goes on 68, and registro ends at 70.
                    If Not TextBox20.Text = "" Then

                        parouno = "33"

                        pri(33) = "foi"

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                        ' The duration is drawn at a fixed 300 units from the origin, not from
                        ' areaS, and on its own row two rows under the question rather than beside
                        ' it.
                        e.Graphics.DrawString("Quanto tempo? " + TextBox20.Text, TextoNeg, Brushes.Black, 300, alturaimp, New StringFormat())
                        linha = linha + 20
                        registro = registro + 1

                    End If


                End If

            End If
        End If

        'Sintomas
        If registro <= 64 Then
            If pri(34) <> "foi" Then
                areaimpSizeF1 = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - 200)

                ' alturaimp here leaves out desanterior. With desanterior at zero it gives the
                ' same row as the other sections' formula.
                registro = registro + 1
                alturaimp = registro * TextoNeg.GetHeight(e.Graphics)
                registro = registro + 1

                ' Before anything is printed, registro moves down two rows and is raised to at
                ' least 9. This happens whenever section 34 is still unprinted, even when the
                ' symptom list is empty. So once this block runs, later sections start no higher
                ' than row 9, which is about 1.3 inches from the top at 14.4 units a row.
                If registro < 9 Then
                    registro = 9
                End If
                acabou(34) = "sim"
                ' pri(34) is set only when the list has items. With an empty list, section 34 is
                ' marked as reached but not drawn.
                If sintomaspaciente.Items.Count <> 0 Then

                    ' As in section 7, the first item's column 0 starts the list, and each later
                    ' item is appended after ", ".
                    parouno = "34"
                    pri(34) = "foi"

                    unir.Text = ""
                    unun = ""

                    '
                    If sintomaspaciente.Items(0).SubItems(0).Text <> "" Then
                        unun = sintomaspaciente.Items(0).SubItems(0).Text
                    End If
                    For i = 1 To sintomaspaciente.Items.Count - 1
                        unun = unun + ", " + sintomaspaciente.Items(i).SubItems(0).Text
                    Next
                    unir.Text = unun
                    ' Example: from row 20, registro moves to 21 and 22 above, then to 23 here.
                    ' The list is drawn on row 23, and registro then jumps to 33 before the length
                    ' adjustment.
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    ' Ten rows are held for the wrapped symptom list, then adjusted by its length
                    ' below. Example: 400 characters give 10 + 4 - 1 = 13 rows, and a list under
                    ' 90 characters gives 10 + 2 = 12 rows.
                    registro = registro + 10
                    Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    ' Surja is the rectangle the list is drawn into. It is as wide as the margins,
                    ' so the list wraps, and formatoLinha ends a cut line on a whole word.
                    Dim Surja As New RectangleF(e.MarginBounds.Left, alturaimp, e.MarginBounds.Width, e.MarginBounds.Height)


                    e.Graphics.MeasureString("Outros sintomas: " + unir.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)

                    e.Graphics.DrawString("Outros sintomas: " + unir.Text, TextoNeg, Brushes.Black, Surja, formatoLinha)

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    If Int(Len(unir.Text) / 90) > 0 Then
                        ' For 90 to 179 characters, Int gives 1 and this adds nothing, so the list
                        ' keeps its ten rows. A list under 90 characters gets two more, for
                        ' twelve.
                        registro = registro + Int(Len(unir.Text) / 90) - 1

                    Else
                        ' A short list takes this branch. Example: a 60-character list from row 20
                        ' leaves registro at 35.
                        registro = registro + 2
                    End If

                End If
                ' Clearing unir keeps the symptom text out of the next section that joins a list
                ' through it.
                unir.Text = ""
            End If

        End If

        ' Fisiognomonia
        Dim ee As Integer
        ' paradiminuir for the face starts far lower than for the lists above. Because the whole
        ' band must fit under the picture, the face, and the tongue and iris nested with it, can
        ' only start high on the page.
        paradiminuir = 25
        ' For the face section, the base is 25 with 26 counted boxes, so paradiminuir runs from 25
        ' to 51. The section also holds at least 24 rows for the picture, which is why this limit
        ' is far lower than for the text-only lists. Example: 3 ticks give 48, and a start on row
        ' 47 sends the next section to row 71.
        If CheckBox67.Checked = False Then ' edema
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

        ' The tongue and iris sections below sit inside this If. When the face row check fails,
        ' they are not tried at all on this call. acabou(36) and acabou(37) are then not set here,
        ' so haF can only become "sim" if they were set on an earlier call.
        If registro < paradiminuir Then
            ' This uses the same floor of row 9: a start above row 9 is moved down to it.
            If registro < 9 Then
                registro = 9
            End If
            acabou(35) = "sim"
            ' Here the Or chain is in parentheses and joined by AndAlso, so the pri(35) test
            ' applies whichever of the 26 boxes is ticked.
            If (CheckBox67.Checked = True Or CheckBox66.Checked = True Or CheckBox65.Checked = True Or CheckBox70.Checked = True Or CheckBox253.Checked = True Or CheckBox254.Checked = True Or CheckBox255.Checked = True Or CheckBox256.Checked = True Or CheckBox69.Checked = True Or CheckBox68.Checked = True Or CheckBox73.Checked = True Or CheckBox72.Checked = True Or CheckBox71.Checked = True Or CheckBox76.Checked = True Or CheckBox75.Checked = True Or CheckBox74.Checked = True Or CheckBox79.Checked = True Or CheckBox78.Checked = True Or CheckBox77.Checked = True Or CheckBox84.Checked = True Or CheckBox83.Checked = True Or CheckBox82.Checked = True Or CheckBox81.Checked = True Or CheckBox86.Checked = True Or CheckBox85.Checked = True Or CheckBox80.Checked = True) AndAlso pri(35) <> "foi" Then

                ' ee marks 24 rows below the heading row. That is the band given to the face
                ' picture drawn to the right of the list, roughly 3.5 inches at 14.4 units a row.
                ee = registro + 24
                ' alturaimp is the row of the heading and of the picture's top edge. The list
                ' begins one row lower.
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1
                pri(35) = "foi"
                ' DrawImage with only a position draws the resource at its own physical size,
                ' which follows from its pixel size and resolution rather than from the row band.
                ' The picture starts 300 units (3 inches) right of the left margin, so the list
                ' runs down its left side.
                Using imgFace As Image = My.Resources.face
                    e.Graphics.DrawImage(imgFace, areaS + 300, alturaimp)
                End Using

                ' The heading shares its row with the top edge of the picture.
                e.Graphics.DrawString("Fisiognomonia:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())

                ' The first face line goes on the row under the heading. The lines run down the
                ' left side while the picture, 300 units to the right, fills the band beside them.
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1

                ' Example: with CheckBox67 and CheckBox85 ticked from row 20, the heading and
                ' picture top are on row 20 and the lines on 21 and 22. registro reaches 24 and is
                ' then raised to ee, which is 44.
                If CheckBox67.Checked = True Then
                    e.Graphics.DrawString("Região 1 com edema", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If

                If CheckBox66.Checked = True Then
                    e.Graphics.DrawString("Região 1 escura", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If

                If CheckBox65.Checked = True Then
                    e.Graphics.DrawString("Região 2 com edema ou vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If

                If CheckBox70.Checked = True Then
                    e.Graphics.DrawString("Região 2 com rugas ou sulcos", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox253.Checked = True Then
                    e.Graphics.DrawString("Região 3 com rugas profundas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox254.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) grossas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox255.Checked = True Then
                    e.Graphics.DrawString("Sobrancelhas (4) finas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox256.Checked = True Then
                    e.Graphics.DrawString("Região 5 com rugas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If

                If CheckBox69.Checked = True Then
                    e.Graphics.DrawString("Região 6 com edema ou vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If

                If CheckBox68.Checked = True Then
                    e.Graphics.DrawString("Região 6 com pontos esbranquiçados", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox73.Checked = True Then
                    e.Graphics.DrawString("Região 6 pálida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox72.Checked = True Then
                    e.Graphics.DrawString("Região 6 com rachaduras", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox71.Checked = True Then
                    e.Graphics.DrawString("Região 6 ressecada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox76.Checked = True Then
                    e.Graphics.DrawString("Região 7 com edema ou vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox75.Checked = True Then
                    e.Graphics.DrawString("Região 7 com pontos esbranquiçados", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox74.Checked = True Then
                    e.Graphics.DrawString("Região 7 pálida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox79.Checked = True Then
                    e.Graphics.DrawString("Região 7 com rachaduras", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox78.Checked = True Then
                    e.Graphics.DrawString("Região 7 ressecada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox77.Checked = True Then
                    e.Graphics.DrawString("Região 8 vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox84.Checked = True Then
                    e.Graphics.DrawString("Região 8 pálida ou acinzentada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox83.Checked = True Then
                    e.Graphics.DrawString("Região 9 vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox82.Checked = True Then
                    e.Graphics.DrawString("Região 9 pálida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox81.Checked = True Then
                    e.Graphics.DrawString("Região 10 com vasos dilatados", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox80.Checked = True Then
                    e.Graphics.DrawString("Batimento das asas do nariz", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox86.Checked = True Then
                    e.Graphics.DrawString("Orelhas vermelhas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                If CheckBox85.Checked = True Then
                    e.Graphics.DrawString("Orelhas pálidas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                End If
                ' A list shorter than the picture is pushed down to the end of the 24-row band, so
                ' the next section starts below the image. A longer list keeps its own count.
                If registro < ee Then
                    registro = ee
                End If
            End If

            'Lingua
            Dim ffgg As Integer
            paradiminuir = 3
            ' For the tongue section, the base is 3 with 47 counted boxes, so paradiminuir runs
            ' from 3 to 50. The section holds at least 22 rows for its picture. Example: 3 ticks
            ' give 47, and a start on row 46 sends the next section to row 68.
            If CheckBox4.Checked = False Then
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


            ' This room check sits inside the face's row check but not inside its drawing test.
            ' The tongue is therefore tried on any call where the face check passes, whether or
            ' not the face was drawn on that call.
            If registro < paradiminuir Then
                acabou(36) = "sim"
                ' The limit above counts the 47 boxes in a different order from the one the lines
                ' print in. Since each unticked box adds one either way, the order does not change
                ' the limit.
                If (CheckBox4.Checked = True Or CheckBox3.Checked = True Or CheckBox21.Checked = True Or CheckBox23.Checked = True Or CheckBox20.Checked = True Or CheckBox24.Checked = True Or CheckBox32.Checked = True Or CheckBox35.Checked = True Or CheckBox22.Checked = True Or CheckBox25.Checked = True Or CheckBox62.Checked = True Or CheckBox31.Checked = True Or CheckBox34.Checked = True Or CheckBox33.Checked = True Or CheckBox29.Checked = True Or CheckBox28.Checked = True Or CheckBox27.Checked = True Or CheckBox26.Checked = True Or CheckBox30.Checked = True Or CheckBox49.Checked = True Or CheckBox50.Checked = True Or CheckBox51.Checked = True Or CheckBox36.Checked = True Or CheckBox52.Checked = True Or CheckBox41.Checked = True Or CheckBox37.Checked = True Or CheckBox53.Checked = True Or CheckBox40.Checked = True Or CheckBox48.Checked = True Or CheckBox39.Checked = True Or CheckBox47.Checked = True Or CheckBox46.Checked = True Or CheckBox61.Checked = True Or CheckBox60.Checked = True Or CheckBox55.Checked = True Or CheckBox58.Checked = True Or CheckBox44.Checked = True Or CheckBox38.Checked = True Or CheckBox42.Checked = True Or CheckBox59.Checked = True Or CheckBox57.Checked = True Or CheckBox56.Checked = True Or CheckBox43.Checked = True Or CheckBox45.Checked = True Or CheckBox54.Checked = True Or CheckBox64.Checked = True Or CheckBox63.Checked = True) AndAlso pri(36) <> "foi" Then
                    ' registro steps by two here, not one. The first tongue line goes two rows
                    ' under the heading, with one blank row between them.
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 2
                    pri(36) = "foi"

                    ' ffgg is 22 rows below the heading row: the 2 rows already added plus these
                    ' 20. This is the band for the tongue picture beside the list.
                    ffgg = registro + 20

                    ' The tongue picture sits 240 units right of the margin, on the heading's row,
                    ' beside the list.
                    Using imgLingua As Image = My.Resources.lingua2
                        e.Graphics.DrawImage(imgLingua, areaS + 240, alturaimp)
                    End Using
                    e.Graphics.DrawString("Língua:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1

                    ' Example: with CheckBox4 and CheckBox63 ticked from row 30, the heading is on
                    ' 30 and the lines on 32 and 33. registro reaches 35 and is then raised to
                    ' ffgg, which is 52.
                    If CheckBox4.Checked = True Then
                        e.Graphics.DrawString("Pálida e úmida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox3.Checked = True Then
                        e.Graphics.DrawString("Pálida e seca", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox21.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox23.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox20.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua arroxeada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox24.Checked = True Then
                        e.Graphics.DrawString("Centro da língua arroxeado", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox32.Checked = True Then
                        e.Graphics.DrawString("Ponta da língua roxo-azulada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox35.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox22.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua roxo-azulada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox25.Checked = True Then
                        e.Graphics.DrawString("Centro da língua vermelho", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox62.Checked = True Then
                        e.Graphics.DrawString("Tumefação na ponta da língua", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox31.Checked = True Then
                        e.Graphics.DrawString("Centro da língua roxo-azulada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox34.Checked = True Then
                        e.Graphics.DrawString("Região do pulmão arroxeado ou pálido", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox33.Checked = True Then
                        e.Graphics.DrawString("Espículas entre a ponta e ou centro da língua", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox29.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos e saburra amarela", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox28.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com pontos vermelhos sem saburra", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox27.Checked = True Then
                        e.Graphics.DrawString("Raiz da língua com mácula vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox26.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua com cor ou pontos vermelhos", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox30.Checked = True Then
                        e.Graphics.DrawString("Laterais da língua roxo-azulada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox49.Checked = True Then
                        e.Graphics.DrawString("Saburra cinza", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox50.Checked = True Then
                        e.Graphics.DrawString("Saburra seca e amarela", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox51.Checked = True Then
                        e.Graphics.DrawString("Saburra espessa no centro", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox36.Checked = True Then
                        e.Graphics.DrawString("Saburra amarela ou marrom", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox52.Checked = True Then
                        e.Graphics.DrawString("Saburra mais espessa na raiz", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox41.Checked = True Then
                        e.Graphics.DrawString("Saburra bolorentas ou gordurosas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox37.Checked = True Then
                        e.Graphics.DrawString("Saburra branca, espessa e pegajosa", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox53.Checked = True Then
                        e.Graphics.DrawString("Saburra irregular (geográfica)", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox40.Checked = True Then
                        e.Graphics.DrawString("Língua descascada, sem saburra e seca", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox48.Checked = True Then
                        e.Graphics.DrawString("Saburra negra no centro e branca nas laterais", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox39.Checked = True Then
                        e.Graphics.DrawString("Saburra negra, seca e com fissuras", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox47.Checked = True Then
                        e.Graphics.DrawString("Saburra negra e gordurosa no centro", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox46.Checked = True Then
                        e.Graphics.DrawString("Saburra metade branca, metade amarela (longitudinalmente)", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox61.Checked = True Then
                        e.Graphics.DrawString("Fissuras horizontais", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox60.Checked = True Then
                        e.Graphics.DrawString("Fissuras irregulares", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox55.Checked = True Then
                        e.Graphics.DrawString("Língua enrolada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox58.Checked = True Then
                        e.Graphics.DrawString("Língua desviada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox44.Checked = True Then
                        e.Graphics.DrawString("Língua trêmula", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox38.Checked = True Then
                        e.Graphics.DrawString("Língua rígida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox42.Checked = True Then
                        e.Graphics.DrawString("Lateral aumentada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox59.Checked = True Then
                        e.Graphics.DrawString("na área do estômago", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox57.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e pálida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If

                    If CheckBox56.Checked = True Then
                        e.Graphics.DrawString("Língua aumentada e vermelha de aparência fresca", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox43.Checked = True Then
                        e.Graphics.DrawString("Língua longa e vermelha", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox45.Checked = True Then
                        e.Graphics.DrawString("Língua com marcas de dentes", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox54.Checked = True Then
                        e.Graphics.DrawString("Língua ulcerada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox64.Checked = True Then
                        e.Graphics.DrawString("Úlceras abaixo do corpo da língua", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox63.Checked = True Then
                        e.Graphics.DrawString("Coberta por feridas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If


                    ' As with the face, a short tongue list is pushed to the end of the picture
                    ' band so the next section clears the image.
                    If registro < ffgg Then
                        registro = ffgg
                    End If
                End If

            End If


            '----   Iris   ------------
            Dim sldshhks As Integer
            ' The iris is tried after the tongue, still inside the face's row check, so it sees
            ' registro after any face and tongue bands have been added.
            paradiminuir = 33
            ' For the iris section, the base is 33 with 18 boxes, so paradiminuir runs from 33 to
            ' 51. The list starts 14 rows below the heading, under the picture. A start on row
            ' registro therefore puts the last line on registro plus 14 plus the number of ticks,
            ' which is row 64 at most. Example: 4 ticks give 47, and from row 46 the four lines
            ' land on rows 61 to 64.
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
            If registro < paradiminuir Then
                ' This uses the same floor of row 9 as the face section.
                If registro < 9 Then
                    registro = 9
                End If
                acabou(37) = "sim"
                ' The Or chain covers all 18 counted boxes, and AndAlso applies the pri(37) test
                ' to the whole chain.
                If (CheckBox1.Checked = True Or CheckBox2.Checked = True Or CheckBox6.Checked = True Or CheckBox5.Checked = True Or CheckBox10.Checked = True Or CheckBox9.Checked = True Or CheckBox8.Checked = True Or CheckBox7.Checked = True Or CheckBox14.Checked = True Or CheckBox13.Checked = True Or CheckBox12.Checked = True Or CheckBox11.Checked = True Or CheckBox18.Checked = True Or CheckBox17.Checked = True Or CheckBox16.Checked = True Or CheckBox15.Checked = True Or CheckBox19.Checked = True Or CheckBox252.Checked = True) AndAlso pri(37) <> "foi" Then
                    ' This row is shared by the iris picture's top edge and the section heading.
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    pri(37) = "foi"
                    sldshhks = registro + 11
                    ' The iris picture sits 150 units right of the margin, on the heading's row.
                    Using imgIris As Image = My.Resources.iris_chinesa2
                        e.Graphics.DrawImage(imgIris, areaS + 150, alturaimp)
                    End Using

                    ' The heading and the iris picture share the starting row. Adding 14 rows here
                    ' puts "Sinais dos olhos" and the list under the picture rather than beside
                    ' it, about 2 inches lower.
                    registro = registro + 14

                    ' The heading uses alturaimp from before the 14-row jump, so it sits at the
                    ' top beside the picture.
                    e.Graphics.DrawString("Olho segundo a MTC:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' This subheading is in TextoNeg on row r+14, and the first sign goes on r+15.
                    e.Graphics.DrawString("Sinais dos olhos:", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' Example: with CheckBox1 and CheckBox252 ticked from row 30, the heading is
                    ' on 30, Sinais dos olhos on 44 and the two signs on 45 and 46, leaving
                    ' registro at 48.
                    If CheckBox1.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha, injetada e dolorosa", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox2.Checked = True Then
                        e.Graphics.DrawString("Esclera vermelha particularmente nos dois cantos", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox6.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox5.Checked = True Then
                        e.Graphics.DrawString("Esclera esverdeada e fosca", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox10.Checked = True Then
                        e.Graphics.DrawString("Esclera escura", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox9.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e opacas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox8.Checked = True Then
                        e.Graphics.DrawString("Esclera e pupila com manchas brancas e brilhantes", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox7.Checked = True Then
                        e.Graphics.DrawString("Globo ocular protaído", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox14.Checked = True Then
                        e.Graphics.DrawString("Globo ocular afundado", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox13.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha ou intumescida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox12.Checked = True Then
                        e.Graphics.DrawString("Pálpebra superior vermelha ou  intumescida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox11.Checked = True Then
                        e.Graphics.DrawString("Pálpebras superior e inferior intumescidas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox18.Checked = True Then
                        e.Graphics.DrawString("Pálpebra inferior vermelha com bolhas de água", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox17.Checked = True Then
                        e.Graphics.DrawString("Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox16.Checked = True Then
                        e.Graphics.DrawString("Pálpebras escuras", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox15.Checked = True Then
                        e.Graphics.DrawString("Pálpebras esverdeadas", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox19.Checked = True Then
                        e.Graphics.DrawString("Secreção amarelo pegajosa", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                    If CheckBox252.Checked = True Then
                        e.Graphics.DrawString("Palpebra superior pálida e intumescida", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If

            End If

        End If

        ' palpação Xi superior
        paradiminuir = 56
        ' Each Xi point has a superficial button and a deep button, and it counts once when
        ' neither is set. The 12 points on a base of 56 give a range of 56 to 68. The heading on
        ' the start row plus one line per set point keeps the last line at row 67 or above.
        ' Example: 5 points set give 63, and from row 62 the lines fill rows 63 to 67.
        If RadioButton86.Checked = False And RadioButton87.Checked = False Then
            ' A point counts as set when either of its two buttons is checked. It adds to the
            ' limit only when both are clear.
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
        If registro < paradiminuir Then
            acabou(38) = "sim"
            ' The condition tests all 24 buttons, so one checked button of any point is enough for
            ' the heading to print.
            If (RadioButton86.Checked = True Or RadioButton87.Checked = True Or RadioButton88.Checked = True Or RadioButton89.Checked = True Or RadioButton90.Checked = True Or RadioButton91.Checked = True Or RadioButton92.Checked = True Or RadioButton93.Checked = True Or RadioButton94.Checked = True Or RadioButton95.Checked = True Or RadioButton96.Checked = True Or RadioButton97.Checked = True Or RadioButton98.Checked = True Or RadioButton99.Checked = True Or RadioButton100.Checked = True Or RadioButton101.Checked = True Or RadioButton102.Checked = True Or RadioButton103.Checked = True Or RadioButton104.Checked = True Or RadioButton105.Checked = True Or RadioButton106.Checked = True Or RadioButton107.Checked = True Or RadioButton108.Checked = True Or RadioButton109.Checked = True) AndAlso pri(38) <> "foi" Then
                ' The palpation and pulse sections set pri but not parouno, so parouno keeps the
                ' number of the last list section drawn before them.
                pri(38) = "foi"
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1
                e.Graphics.DrawString("Palpação pontos Xi:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1

                If RadioButton86.Checked = True Or RadioButton87.Checked = True Then
                    ' If both buttons of a point were set, only "superficial" would print. The
                    ' Else branch is reached only when the first button is unset, which under the
                    ' If above means the second is set.
                    If RadioButton86.Checked = True Then
                        e.Graphics.DrawString("P6 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else

                        e.Graphics.DrawString("P6 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If

                ' Example: with P6 deep and BP8 superficial set, from row 50, the heading is on
                ' 50, P6 profundo on 51 and BP8 superficial on 52, leaving registro at 54.
                If RadioButton88.Checked = True Or RadioButton89.Checked = True Then
                    If RadioButton88.Checked = True Then
                        e.Graphics.DrawString("PC4 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else

                        e.Graphics.DrawString("PC4 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton90.Checked = True Or RadioButton91.Checked = True Then
                    If RadioButton90.Checked = True Then
                        e.Graphics.DrawString("C6 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("C6 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton92.Checked = True Or RadioButton93.Checked = True Then
                    If RadioButton92.Checked = True Then
                        e.Graphics.DrawString("BP8 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("BP8 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton94.Checked = True Or RadioButton95.Checked = True Then
                    If RadioButton94.Checked = True Then
                        e.Graphics.DrawString("F6 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("F6 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton96.Checked = True Or RadioButton97.Checked = True Then
                    If RadioButton96.Checked = True Then
                        e.Graphics.DrawString("R5 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("R5 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton98.Checked = True Or RadioButton99.Checked = True Then
                    If RadioButton98.Checked = True Then
                        e.Graphics.DrawString("IG7 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("IG7 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton100.Checked = True Or RadioButton101.Checked = True Then
                    If RadioButton100.Checked = True Then
                        e.Graphics.DrawString("TA7 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("TA7 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton102.Checked = True Or RadioButton103.Checked = True Then
                    If RadioButton102.Checked = True Then
                        e.Graphics.DrawString("ID6 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("ID6 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton104.Checked = True Or RadioButton105.Checked = True Then
                    If RadioButton104.Checked = True Then
                        e.Graphics.DrawString("E34 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("E34 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton106.Checked = True Or RadioButton107.Checked = True Then
                    If RadioButton106.Checked = True Then
                        e.Graphics.DrawString("VB36 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("VB36 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
                If RadioButton108.Checked = True Or RadioButton109.Checked = True Then
                    If RadioButton108.Checked = True Then
                        e.Graphics.DrawString("B63 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    Else
                        e.Graphics.DrawString("B63 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1
                    End If
                End If
            End If
        End If

        ' palpação Shu posterior
        paradiminuir = 56
        ' The Shu section uses the same limit as the Xi points: 12 points on a base of 56, with
        ' the last line by row 67. The pairs are tested in the order the lines print, which is not
        ' the numeric order of the points.
        If RadioButton61.Checked = False And RadioButton63.Checked = False Then
            ' The pairs are the two buttons of one point, so a point adds one to the limit only
            ' when both of its buttons are clear.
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
        If registro < paradiminuir Then
            acabou(39) = "sim"
            ' Any one of the 24 buttons sets off the heading, and AndAlso applies the pri(39) test
            ' to all of them.
            If (RadioButton61.Checked = True Or RadioButton63.Checked = True Or RadioButton62.Checked = True Or RadioButton64.Checked = True Or RadioButton65.Checked = True Or RadioButton66.Checked = True Or RadioButton68.Checked = True Or RadioButton69.Checked = True Or RadioButton76.Checked = True Or RadioButton77.Checked = True Or RadioButton74.Checked = True Or RadioButton75.Checked = True Or RadioButton72.Checked = True Or RadioButton73.Checked = True Or RadioButton70.Checked = True Or RadioButton71.Checked = True Or RadioButton84.Checked = True Or RadioButton85.Checked = True Or RadioButton82.Checked = True Or RadioButton83.Checked = True Or RadioButton80.Checked = True Or RadioButton81.Checked = True Or RadioButton78.Checked = True Or RadioButton79.Checked = True) AndAlso pri(39) <> "foi" Then
                pri(39) = "foi"
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1
                e.Graphics.DrawString("Palpação pontos Shu:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1

                ' Example: with B13 superficial and B28 profundo set, from row 40, the heading is
                ' on 40, B13 on 41 and B28 on 42, since B28's block comes last. registro ends at
                ' 44.
                If RadioButton61.Checked = True Or RadioButton63.Checked = True Then
                    If RadioButton61.Checked = True Then
                        e.Graphics.DrawString("B13 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B13 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton62.Checked = True Or RadioButton64.Checked = True Then
                    If RadioButton62.Checked = True Then
                        e.Graphics.DrawString("B14 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B14 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton65.Checked = True Or RadioButton66.Checked = True Then
                    If RadioButton65.Checked = True Then
                        e.Graphics.DrawString("B15 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B15 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton68.Checked = True Or RadioButton69.Checked = True Then
                    If RadioButton68.Checked = True Then
                        e.Graphics.DrawString("B20 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B20 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton76.Checked = True Or RadioButton77.Checked = True Then
                    If RadioButton76.Checked = True Then
                        e.Graphics.DrawString("B18 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B18 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton74.Checked = True Or RadioButton75.Checked = True Then
                    If RadioButton74.Checked = True Then
                        e.Graphics.DrawString("B23 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B23 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton72.Checked = True Or RadioButton73.Checked = True Then
                    If RadioButton72.Checked = True Then
                        e.Graphics.DrawString("B25 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B25 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton70.Checked = True Or RadioButton71.Checked = True Then
                    If RadioButton70.Checked = True Then
                        e.Graphics.DrawString("B22 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B22 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton84.Checked = True Or RadioButton85.Checked = True Then
                    If RadioButton84.Checked = True Then
                        e.Graphics.DrawString("B27 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B27 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton82.Checked = True Or RadioButton83.Checked = True Then
                    If RadioButton82.Checked = True Then
                        e.Graphics.DrawString("B21 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B21 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton80.Checked = True Or RadioButton81.Checked = True Then
                    If RadioButton80.Checked = True Then
                        e.Graphics.DrawString("B19 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B19 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton78.Checked = True Or RadioButton79.Checked = True Then
                    If RadioButton78.Checked = True Then
                        e.Graphics.DrawString("B28 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("B28 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
            End If
        End If

        ' palpação Mo
        paradiminuir = 56
        ' The Mo section uses the same limit: 12 points on a base of 56, with the last line by row
        ' 67.
        If RadioButton128.Checked = False And RadioButton129.Checked = False Then
            ' The same pairing holds here: a point adds to the limit only when neither of its two
            ' buttons is checked.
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
        If registro < paradiminuir Then
            acabou(40) = "sim"
            ' pri(40) is shared with the second Mo block further down. Whichever block draws first
            ' marks it, and the points print at most once between them.
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                pri(40) = "foi"
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1
                e.Graphics.DrawString("Palpação pontos Mo:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1

                ' Example: with P1 superficial and VC3 profundo set, from row 40, the heading is
                ' on 40, P1 on 41 and VC3 on 42, leaving registro at 44.
                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("P1 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC17 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC14 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("F13 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("F14 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VB25 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("E25 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC5 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC4 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC12 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VB24 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC3 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
            End If
        End If

        'Pulsologia esquerda
        paradiminuir = 59
        ' Only the quality pairs (pleno e forte / fino e fraco) are counted here, one per organ.
        ' An organ counts once when neither of its pair is set. The three count buttons of each
        ' organ add nothing to the limit.
        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            ' Each pair here is an organ's two quality buttons. The organ adds one to the limit
            ' only when both are clear.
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
        ' For the left pulse, paradiminuir is 59 plus one per organ with no quality set, so the 6
        ' organs give a range of 59 to 65. The heading goes on registro + 1 and each organ line
        ' follows below it. With one line per organ, the last line stays at row 65 or above.
        ' Example: 2 organs set give 63. From row 62 the heading sits on row 63 and the two lines
        ' on rows 64 and 65.
        If registro < paradiminuir Then
            ' acabou(41) is set as soon as the row check passes, before any button is looked at,
            ' as in the list sections.
            acabou(41) = "sim"
            ' The heading prints if any left-pulse button is set, whether a quality button or a
            ' count button.
            If (RadioButton1.Checked = True Or RadioButton2.Checked = True Or RadioButton4.Checked = True Or RadioButton5.Checked = True Or RadioButton6.Checked = True Or RadioButton8.Checked = True Or RadioButton9.Checked = True Or RadioButton14.Checked = True Or RadioButton15.Checked = True Or RadioButton13.Checked = True Or RadioButton10.Checked = True Or RadioButton11.Checked = True Or RadioButton7.Checked = True Or RadioButton12.Checked = True Or RadioButton3.Checked = True Or RadioButton23.Checked = True Or RadioButton24.Checked = True Or RadioButton29.Checked = True Or RadioButton30.Checked = True Or RadioButton28.Checked = True Or RadioButton21.Checked = True Or RadioButton22.Checked = True Or RadioButton26.Checked = True Or RadioButton27.Checked = True Or RadioButton25.Checked = True Or RadioButton19.Checked = True Or RadioButton20.Checked = True Or RadioButton17.Checked = True Or RadioButton18.Checked = True Or RadioButton16.Checked = True) AndAlso pri(41) <> "foi" Then
                pri(41) = "foi"

                ' A blank row goes above the pulse heading.
                registro = registro + 1
                ' The heading goes one row below the start, and registro then points at the row
                ' for the first organ line.
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1

                ' The heading is drawn in Label3 on the row after the blank row, and the organ
                ' lines follow at one row each.
                e.Graphics.DrawString("Pulsologia, pulso esquerdo: Resultado de batimentos por ciclo respiratório ", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())

                linha = linha + 20

                ' An organ line needs both its quality button and one of its count buttons. For
                ' the small intestine, RadioButton1 and 2 give "pleno e forte" and "fino e fraco".
                ' RadioButton4, 5 and 6 give more than five, four to five, and fewer than four
                ' beats. With a quality set but no count, this organ prints nothing.
                If RadioButton1.Checked = True And RadioButton4.Checked = True Then
                    ' Organ lines take alturaimp from registro before drawing and step registro
                    ' afterwards. Each line lands on the current registro, and no blank row
                    ' follows the last one. Example: Coração pleno e forte with four to five beats
                    ' and Rim fino e fraco with fewer than four, from row 55, leave row 55 blank,
                    ' put the heading on 56, Coração on 57 and Rim on 58, with registro at 59.
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton1.Checked = True And RadioButton5.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton1.Checked = True And RadioButton6.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton2.Checked = True And RadioButton4.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton2.Checked = True And RadioButton5.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton2.Checked = True And RadioButton6.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino delgado fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Vesícula biliar, RadioButton8 and 9 give the quality, and RadioButton14, 15
                ' and 13 give more than five, four to five, and fewer than four beats.
                If RadioButton8.Checked = True And RadioButton14.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton8.Checked = True And RadioButton15.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton8.Checked = True And RadioButton13.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton9.Checked = True And RadioButton14.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton9.Checked = True And RadioButton15.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton9.Checked = True And RadioButton13.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Vesícula biliar fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Bexiga, RadioButton10 and 11 give the quality, and RadioButton7, 12 and 3
                ' give the three beat counts in the same order.
                If RadioButton10.Checked = True And RadioButton7.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton10.Checked = True And RadioButton12.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton10.Checked = True And RadioButton3.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton11.Checked = True And RadioButton7.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton11.Checked = True And RadioButton12.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton11.Checked = True And RadioButton3.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Bexiga fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                ' For Coração, RadioButton23 and 24 give the quality, and RadioButton29, 30 and 28
                ' give the beat counts.
                If RadioButton23.Checked = True And RadioButton29.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton23.Checked = True And RadioButton30.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton23.Checked = True And RadioButton28.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton24.Checked = True And RadioButton29.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton24.Checked = True And RadioButton30.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton24.Checked = True And RadioButton28.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Coração fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Fígado, RadioButton21 and 22 give the quality, and RadioButton26, 27 and 25
                ' give the beat counts.
                If RadioButton21.Checked = True And RadioButton26.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton21.Checked = True And RadioButton27.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton21.Checked = True And RadioButton25.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton22.Checked = True And RadioButton26.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton22.Checked = True And RadioButton27.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton22.Checked = True And RadioButton25.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Fígado fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Rim, RadioButton19 and 20 give the quality, and RadioButton17, 18 and 16
                ' give the beat counts.
                If RadioButton19.Checked = True And RadioButton17.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton19.Checked = True And RadioButton18.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton19.Checked = True And RadioButton16.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton20.Checked = True And RadioButton17.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton20.Checked = True And RadioButton18.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton20.Checked = True And RadioButton16.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Rim fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
            End If
        End If
        'Pulso Direito
        paradiminuir = 59
        ' The right pulse uses the same limit as the left: 59 plus one per organ with no quality
        ' set. With one line per organ, the last line is by row 65.
        If RadioButton38.Checked = False And RadioButton39.Checked = False Then
            ' These are the right-pulse organs' quality pairs. An organ adds one to the limit only
            ' when both of its buttons are clear.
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
        If registro < paradiminuir Then
            ' acabou(42) sits outside the 7 to 41 range that sets haF. The right pulse therefore
            ' does not hold back the diagnosis, though the consent block's wider check does
            ' include it.
            acabou(42) = "sim"
            ' As on the left, any button sets off the heading, while the limit above counted only
            ' the quality pairs.
            If (RadioButton38.Checked = True Or RadioButton39.Checked = True Or RadioButton44.Checked = True Or RadioButton45.Checked = True Or RadioButton43.Checked = True Or RadioButton36.Checked = True Or RadioButton37.Checked = True Or RadioButton41.Checked = True Or RadioButton42.Checked = True Or RadioButton40.Checked = True Or RadioButton34.Checked = True Or RadioButton35.Checked = True Or RadioButton32.Checked = True Or RadioButton33.Checked = True Or RadioButton31.Checked = True Or RadioButton53.Checked = True Or RadioButton54.Checked = True Or RadioButton59.Checked = True Or RadioButton60.Checked = True Or RadioButton58.Checked = True Or RadioButton51.Checked = True Or RadioButton52.Checked = True Or RadioButton56.Checked = True Or RadioButton57.Checked = True Or RadioButton55.Checked = True Or RadioButton49.Checked = True Or RadioButton50.Checked = True Or RadioButton47.Checked = True Or RadioButton48.Checked = True Or RadioButton46.Checked = True) AndAlso pri(42) <> "foi" Then
                pri(42) = "foi"
                ' As on the left, one blank row comes first, then the heading, then the organ
                ' lines with no blank rows between them.
                registro = registro + 1
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1
                e.Graphics.DrawString("Pulsologia, pulso direito: Resultado de batimentos por ciclo respiratório ", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())

                linha = linha + 20

                ' For Intestino grosso, RadioButton38 and 39 give the quality, and RadioButton44,
                ' 45 and 43 give more than five, four to five, and fewer than four beats.
                If RadioButton38.Checked = True And RadioButton44.Checked = True Then
                    ' Example: only Pulmão pleno e forte with more than five beats, from row 60,
                    ' leaves row 60 blank, puts the heading on 61 and the Pulmão line on 62, with
                    ' registro at 63.
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton38.Checked = True And RadioButton45.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton38.Checked = True And RadioButton43.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton39.Checked = True And RadioButton44.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton39.Checked = True And RadioButton45.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton39.Checked = True And RadioButton43.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Intestino grosso fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Estômago, RadioButton36 and 37 give the quality, and RadioButton41, 42 and
                ' 40 give the beat counts.
                If RadioButton36.Checked = True And RadioButton41.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton36.Checked = True And RadioButton42.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton36.Checked = True And RadioButton40.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton37.Checked = True And RadioButton41.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton37.Checked = True And RadioButton42.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton37.Checked = True And RadioButton40.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Estômago fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Triplo aquecedor, RadioButton34 and 35 give the quality, and RadioButton32,
                ' 33 and 31 give the beat counts.
                If RadioButton34.Checked = True And RadioButton32.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton34.Checked = True And RadioButton33.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton34.Checked = True And RadioButton31.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton35.Checked = True And RadioButton32.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton35.Checked = True And RadioButton33.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton35.Checked = True And RadioButton31.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Triplo aquecedor fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If

                ' For Pulmão, RadioButton53 and 54 give the quality, and RadioButton59, 60 and 58
                ' give the beat counts.
                If RadioButton53.Checked = True And RadioButton59.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton53.Checked = True And RadioButton60.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton53.Checked = True And RadioButton58.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton54.Checked = True And RadioButton59.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton54.Checked = True And RadioButton60.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton54.Checked = True And RadioButton58.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pulmão fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Baço pâncreas, RadioButton51 and 52 give the quality, and RadioButton56, 57
                ' and 55 give the beat counts.
                If RadioButton51.Checked = True And RadioButton56.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton51.Checked = True And RadioButton57.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton51.Checked = True And RadioButton55.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton52.Checked = True And RadioButton56.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton52.Checked = True And RadioButton57.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton52.Checked = True And RadioButton55.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Baço pâncreas fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If

                ' For Pericárdio, RadioButton49 and 50 give the quality, and RadioButton47, 48 and
                ' 46 give the beat counts.
                If RadioButton49.Checked = True And RadioButton47.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton49.Checked = True And RadioButton48.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1

                End If
                If RadioButton49.Checked = True And RadioButton46.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio pleno e forte com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton50.Checked = True And RadioButton47.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com mais de cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton50.Checked = True And RadioButton48.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com quatro a cinco batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
                If RadioButton50.Checked = True And RadioButton46.Checked = True Then
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Pericárdio fino e fraco com menos de quatro batimentos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                End If
            End If
        End If

        'Palpação Mo - 2ª parte
        If registro <= 55 Then
            ' Here the room check is a fixed row 55 rather than a count. With all 12 points set
            ' from row 55, the heading goes on 55 and the points on 56 to 67.
            acabou(40) = "sim"
            ' pri(40) is the same flag the first Mo block sets, so once either block has drawn the
            ' points this condition is false.
            If (RadioButton128.Checked = True Or RadioButton129.Checked = True Or RadioButton130.Checked = True Or RadioButton131.Checked = True Or RadioButton132.Checked = True Or RadioButton133.Checked = True Or RadioButton152.Checked = True Or RadioButton153.Checked = True Or RadioButton154.Checked = True Or RadioButton155.Checked = True Or RadioButton156.Checked = True Or RadioButton157.Checked = True Or RadioButton158.Checked = True Or RadioButton159.Checked = True Or RadioButton160.Checked = True Or RadioButton161.Checked = True Or RadioButton162.Checked = True Or RadioButton163.Checked = True Or RadioButton164.Checked = True Or RadioButton165.Checked = True Or RadioButton166.Checked = True Or RadioButton167.Checked = True Or RadioButton168.Checked = True Or RadioButton169.Checked = True) AndAlso pri(40) <> "foi" Then
                pri(40) = "foi"
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1
                e.Graphics.DrawString("Palpação pontos Mo:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                registro = registro + 1

                If RadioButton128.Checked = True Or RadioButton129.Checked = True Then
                    If RadioButton128.Checked = True Then
                        e.Graphics.DrawString("P1 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("P1 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton130.Checked = True Or RadioButton131.Checked = True Then
                    If RadioButton130.Checked = True Then
                        e.Graphics.DrawString("VC17 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC17 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton132.Checked = True Or RadioButton133.Checked = True Then
                    If RadioButton132.Checked = True Then
                        e.Graphics.DrawString("VC14 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC14 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton152.Checked = True Or RadioButton153.Checked = True Then
                    If RadioButton152.Checked = True Then
                        e.Graphics.DrawString("F13 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("F13 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton154.Checked = True Or RadioButton155.Checked = True Then
                    If RadioButton154.Checked = True Then
                        e.Graphics.DrawString("F14 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("F14 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton156.Checked = True Or RadioButton157.Checked = True Then
                    If RadioButton156.Checked = True Then
                        e.Graphics.DrawString("VB25 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VB25 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton158.Checked = True Or RadioButton159.Checked = True Then
                    If RadioButton158.Checked = True Then
                        e.Graphics.DrawString("E25 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("E25 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton160.Checked = True Or RadioButton161.Checked = True Then
                    If RadioButton160.Checked = True Then
                        e.Graphics.DrawString("VC5 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC5 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton162.Checked = True Or RadioButton163.Checked = True Then
                    If RadioButton162.Checked = True Then
                        e.Graphics.DrawString("VC4 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC4 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton164.Checked = True Or RadioButton165.Checked = True Then
                    If RadioButton164.Checked = True Then
                        e.Graphics.DrawString("VC12 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC12 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton166.Checked = True Or RadioButton167.Checked = True Then
                    If RadioButton166.Checked = True Then
                        e.Graphics.DrawString("VB24 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VB24 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
                If RadioButton168.Checked = True Or RadioButton169.Checked = True Then
                    If RadioButton168.Checked = True Then
                        e.Graphics.DrawString("VC3 superficial", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    Else
                        e.Graphics.DrawString("VC3 profundo", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        registro = registro + 1

                    End If
                End If
            End If
        End If

        'Diagnostico
        Dim haF As String
        ' haF starts as "sim" on every call and only the scan below can lower it.
        haF = "sim"
        ' The diagnosis, the ear points, the chiropractic line and the consent block all wait for
        ' haF. haF stays "sim" only if acabou is "sim" for every section from 7 to 41, meaning
        ' each one has been reached with room, on this call or an earlier one. The first section
        ' still pending sets haF to "nao" and ends the scan.
        For i = 7 To 41
            ' Example: if acabou(7) to acabou(20) are "sim" and acabou(21) is not, the scan stops
            ' at 21 with haF at "nao", and no block after this point prints on this call.
            If acabou(i) <> "sim" Then
                haF = "nao"
                Exit For
            End If

        Next
        ' The diagnosis block reserves one row per treatment point. From a start r, with all six
        ' diagnosis and goal texts filled, the points begin on row r + 22 and end on row r + 21 +
        ' count. With the limit at 49 minus the count, the last point lands on row 69 at most.
        ' Example: 5 points give a limit of 44, and a start on row 43 puts them on rows 65 to 69.
        paradiminuir = 49 - pontostratado.Items.Count
        ' Example: with 3 treatment points the limit is 46, so the diagnosis can begin with
        ' registro at 45 at most. With an empty list the limit is 49.
        If registro < paradiminuir And haF = "sim" Then
            ' One blank row goes above the diagnosis heading.
            registro = registro + 1
            ' alturaimp is the heading's row, one row below where registro stood on entry.
            alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
            ' acabou(44) is set before the pri(44) test, so on later calls the diagnosis still
            ' counts as reached after it has been drawn.
            acabou(44) = "sim"
            If pri(44) <> "foi" Then
                pri(44) = "foi"
                ' The heading prints only when one of the three diagnosis texts has something in
                ' it. pri(44) is set either way, so with all three texts empty the block still
                ' counts as drawn, and the goals and treatment points below are still tried.
                If DIAG.Text <> "" Or DIAG2.Text <> "" Or DIAGYINYANG.Text <> "" Then
                    e.Graphics.DrawString("Diagnóstico terapêutico oriental:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    ' Example: with all three texts filled, from a start on row 30, the heading
                    ' goes on 31, DIAG on 32, DIAG2 on 35 and DIAGYINYANG on 38, and registro ends
                    ' at 40.
                    If DIAG.Text <> "" Then
                        ' Each diagnosis text is drawn in a rectangle that starts on its own row
                        ' and is as wide as the margin box, so a long text wraps onto the
                        ' following rows.
                        Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                        e.Graphics.DrawString("- " + DIAG.Text, TextoNeg, Brushes.Black, areaimpTitulo1, formatoLinha)
                        linha = linha + 20
                        ' Each of the first two diagnosis entries is given 3 rows and the third is
                        ' given 2, whatever the length of the text. The text is wrapped inside a
                        ' rectangle as wide as the margins.
                        registro = registro + 3
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    End If
                    If DIAG2.Text <> "" Then
                        Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAG2.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                        e.Graphics.DrawString("- " + DIAG2.Text, TextoNeg, Brushes.Black, areaimpTitulo1, formatoLinha)
                        linha = linha + 20
                        registro = registro + 3
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    End If
                    If DIAGYINYANG.Text <> "" Then
                        Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + DIAGYINYANG.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                        e.Graphics.DrawString("- " + DIAGYINYANG.Text, TextoNeg, Brushes.Black, areaimpTitulo1, formatoLinha)
                        linha = linha + 20
                        registro = registro + 2
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    End If
                End If
                ' One blank row goes between the diagnosis and the goals.
                registro = registro + 1
                alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                ' With all three goal texts empty, no goal heading prints, and registro keeps only
                ' the blank row added above.
                If Not obje1.Text = "" Or Not obje2.Text = "" Or Not objeyinyang.Text = "" And haF = "sim" Then
                    e.Graphics.DrawString("Objetivo:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    ' Example: with only obje2 filled, from row s, Objetivo goes on s and the goal
                    ' on s+1, and registro ends at s+4.
                    If Not obje1.Text = "" Then
                        Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje1.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                        e.Graphics.DrawString("- " + obje1.Text, TextoNeg, Brushes.Black, areaimpTitulo1, formatoLinha)
                        linha = linha + 20
                        registro = registro + 3
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    End If
                    If Not obje2.Text = "" Then
                        Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + obje2.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                        e.Graphics.DrawString("- " + obje2.Text, TextoNeg, Brushes.Black, areaimpTitulo1, formatoLinha)
                        linha = linha + 20
                        registro = registro + 3
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    End If
                    If Not objeyinyang.Text = "" Then
                        Dim areaimpTitulo1 As New RectangleF(e.MarginBounds.Left, alturaimp, e.MarginBounds.Width, e.MarginBounds.Height)
                        e.Graphics.MeasureString("- " + objeyinyang.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                        e.Graphics.DrawString("- " + objeyinyang.Text, TextoNeg, Brushes.Black, areaimpTitulo1, formatoLinha)
                        linha = linha + 20
                        registro = registro + 2
                        alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    End If
                End If

                ' This needs at least one item in pontostratado. Each item must have three
                ' columns, because SubItems(1) and (2) are read whenever column 0 is not empty.
                If (pontostratado.Items.Count - 1 >= 0) And haF = "sim" Then
                    ' A blank row comes first, then the heading, then one row per point.
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    e.Graphics.DrawString("Conduta definida pelo profissional:", Label3, Brushes.Black, areaS, alturaimp, New StringFormat())
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    ' Items are read in list order. Example: three items whose column 0 is filled
                    ' put the heading on one row and the three points on the next three rows.
                    For i = 0 To pontostratado.Items.Count - 1
                        If pontostratado.Items(i).SubItems(0).Text <> "" Then
                            ' Each point prints as "col0 - col1 - col2" on one row at the margin.
                            ' Items with an empty first column are skipped and take no row.
                            e.Graphics.DrawString(pontostratado.Items(i).SubItems(0).Text + " - " + pontostratado.Items(i).SubItems(1).Text + " - " + pontostratado.Items(i).SubItems(2).Text, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                            registro = registro + 1
                            alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                        End If
                    Next
                End If
            End If
        End If

        ' Ear points come only after the diagnosis has been drawn (pri(44) = "foi"), on this call
        ' or an earlier one, and only once haF is "sim".
        If registro < 65 And haF = "sim" And pri(44) = "foi" Then
            alturaimp = registro * TextoNeg.GetHeight(e.Graphics)
            ' acabou(43) is set before the pri(43) test, so the ear points count as reached on
            ' every call that passes this check.
            acabou(43) = "sim"

            If pri(43) <> "foi" Then
                pri(43) = "foi"
                Dim db As String
                db = ""

                ' The connection is closed and then reopened through AbrirBanco before the query
                ' below is loaded.
                oDB.Close()
                AbrirBanco()
                db = ""
                ' Ear points are selected by a prefix match on the patient name plus an exact
                ' match on busca, and sorted by ponto. Single quotes are doubled in both values,
                ' so a name containing an apostrophe stays inside its string literal. With
                ' TextBox1 empty the pattern is just '%', and busca alone decides which rows come
                ' back.
                db = " SELECT * FROM auricula  WHERE nome LIKE '" + Replace(TextBox1.Text, "'", "''") + "%'  AND busca = '" + Replace(tud.Text, "'", "''") + "' ORDER BY ponto "

                ' The loop below reads oDataTable, so it relies on CarregarDataSet having just
                ' filled it from this query.
                CarregarDataSet(db)
                unun = ""
                ' oqueemextenso counts the rows read, starting at 1, so only the first row is
                ' taken without a leading separator.
                Dim oqueemextenso As Integer = 1
                ' The point names are joined with ", " in ponto order, and the first row gets no
                ' leading separator.
                For Each oDataRow In oDataTable.Rows
                    If oDataRow IsNot DBNull.Value Then
                        If oqueemextenso = 1 Then
                            ' The first row's ponto value starts the joined list.
                            unun = oDataRow("ponto")
                        End If
                        If oqueemextenso <> 1 Then
                            ' Each later row's ponto is appended after ", ". Example: rows with
                            ' ponto values X, Y and Z give "X, Y, Z".
                            unun = unun + ", " + oDataRow("ponto")
                        End If
                        oqueemextenso = oqueemextenso + 1
                    End If
                Next
                ' The joined ear points go into unir.Text, which both the drawn string and the row
                ' estimate below read.
                unir.Text = unun
                ' When no rows match, unun stays empty and nothing is printed or reserved, but the
                ' section still counts as reached because acabou(43) was already set.
                If unun <> "" Then
                    ' Example: from row 50 with 200 characters of points, row 50 stays blank and
                    ' the text goes on row 51. registro moves to 52 and then, with Int(2.22) = 2,
                    ' to 54.
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1

                    ' The text starts 8 units, a little over half a row, below its row, and wraps
                    ' across the margin width.
                    Dim areaimpTitulo4 As New RectangleF(e.MarginBounds.Left, alturaimp + 8, e.MarginBounds.Width, e.MarginBounds.Height)
                    e.Graphics.MeasureString("Pontos auriculares: " + unir.Text, TextoNeg, areaimpSizeF, formatoLinha, 50, 15)
                    e.Graphics.DrawString("Pontos auriculares: " + unir.Text, TextoNeg, Brushes.Black, areaimpTitulo4, formatoLinha)


                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    ' This uses the same 90-characters-a-row estimate for the ear points. Example:
                    ' 300 characters add 3 rows, and a list under 90 characters gets 5 rows.
                    If Int(Len(unir.Text) / 90) > 0 Then
                        registro = registro + Int(Len(unir.Text) / 90)

                    Else
                        registro = registro + 5
                    End If
                End If
                ' unir is cleared whether or not any point matched, so the ear text cannot reach a
                ' later step that reads unir.
                unir.Text = ""

            End If
        End If
        ' The chiropractic line also comes after the diagnosis. It uses one row after a blank row.
        If registro <= 66 And haF = "sim" And pri(44) = "foi" Then
            ' unun is cleared on entry and again on exit, so the vertebra text never reaches any
            ' other step that reads unun.
            unun = ""
            ' acabou(45) is set before the pri(45) test, so the consent block's check sees the
            ' chiropractic line as reached on every call that passes this room check.
            acabou(45) = "sim"
            If pri(45) <> "foi" Then
                pri(45) = "foi"
                ' Items(0) is taken without checking whether its text is empty. Later items with
                ' empty text are skipped.
                If Listquiro.Items.Count - 1 >= 0 Then
                    unun = Listquiro.Items(0).SubItems(0).Text
                    For i = 1 To Listquiro.Items.Count - 1
                        If Not Listquiro.Items(i).SubItems(0).Text = "" Then
                            unun = unun + ", " + Listquiro.Items(i).SubItems(0).Text
                        End If
                    Next
                    ' Example: from row 60, row 60 stays blank, the vertebra line goes on 61, and
                    ' registro ends at 62.
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    ' The vertebra list is drawn at a point, so it stays on a single row and is
                    ' not wrapped.
                    e.Graphics.DrawString("Quiropraxia - Executar a técnica nas vértebras: " + unun, TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    linha = linha + 20
                End If
            End If
            unun = ""
        End If

        ' The consent and signature block needs haF and a start no lower than row 55. Below, it
        ' also needs every section from 7 to 45 marked as reached, which includes the ear points,
        ' the diagnosis and the chiropractic line.
        If registro <= 55 And haF = "sim" Then
            ' acabou(46) is set as soon as this room check and haF pass, before the wider check
            ' below.
            acabou(46) = "sim"
            Dim qualFIM As String
            qualFIM = "sim"
            ' This check is wider than haF: the range 7 to 45 also takes in sections 43, 44 and
            ' 45, which are set just above.
            For i = 7 To 45
                If acabou(i) <> "sim" Then
                    qualFIM = "nao"
                    Exit For
                End If

            Next
            ' The consent block prints only when every section from 7 to 45 has been reached on
            ' this call or an earlier one.
            If qualFIM = "sim" Then
                If pri(46) <> "foi" Then
                    ' pula is set to "nao" at the same moment pri(46) marks the consent block as
                    ' drawn.
                    pula = "nao"
                    pri(46) = "foi"
                    ' The row walk from a start r is as follows. The consent text goes on rows
                    ' r+2, r+3 and r+4, the place-and-date line on r+9, the signature line on r+15
                    ' and its caption on r+16. From the limit of 55, the caption lands on row 71.
                    registro = registro + 2
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))

                    ' Example: from row 40, registro moves to 42 and then 43, and the first
                    ' consent row is drawn on 42.
                    registro = registro + 1
                    ' Text drawn at a point does not wrap, so the consent wording is fixed in
                    ' three rows. The runs of blanks in these strings are printed exactly as
                    ' written, so editing them changes the width of each row.
                    e.Graphics.DrawString("Eu, ___________________________ RG n° __________________/___________, autorizo  e me submeto aos ", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("procedimentos   terapêuticos   adotados   em   decorrência  ao   quadro   clínico  ao  qual me encontro e às", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1
                    e.Graphics.DrawString("informações por mim fornecidas nessa ficha de anamnese, não podendo alegar ignorância desse fato.", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())
                    ' Rows r+5 to r+8 stay blank between the consent text and the place-and-date
                    ' line.
                    registro = registro + 4
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    ' The place-and-date line goes on row r+9 at the left margin. It is drawn at a
                    ' point, so its length is fixed by the underscores in the string.
                    e.Graphics.DrawString("___________________________, ______ de ______________________ de ___________", TextoNeg, Brushes.Black, areaS, alturaimp, New StringFormat())

                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    ' Six rows, about 0.9 inch, lie between the date line and the signature line.
                    registro = registro + 6
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    ' The underscores are measured in TextoNeg, the font they are drawn in, so the
                    ' centring below uses their real printed width.
                    tamanhoString = e.Graphics.MeasureString("_______________________", TextoNeg, e.PageBounds.Width)
                    ' The line is centred on the full page width, not on the margin box. Example:
                    ' on an A4 page 827 units wide, a line measuring 150 units starts at (827 -
                    ' 150) / 2 = 338.5.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    ' Example: from a start of 55, the signature line is drawn on row 70 and its
                    ' caption on row 71.
                    e.Graphics.DrawString("_______________________", TextoNeg, Brushes.Black, x, alturaimp, New StringFormat())
                    registro = registro + 1
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    tamanhoString = e.Graphics.MeasureString("Assinatura do cliente", TextoNeg, e.PageBounds.Width)
                    ' The caption is centred the same way on its own measured width, so the two
                    ' lines share a centre but not a left edge.
                    x = (e.PageBounds.Width - tamanhoString.Width) / 2
                    e.Graphics.DrawString("Assinatura do cliente", TextoNeg, Brushes.Black, x, alturaimp, New StringFormat())
                    alturaimp = desanterior + (registro * TextoNeg.GetHeight(e.Graphics))
                    registro = registro + 1

                End If
            End If

        End If
        ' PaginaAtual is set to 6 for this page and is left at 7 when the call ends.
        PaginaAtual = 6
        ' This is the closing rule, drawn 10 units (0.1 inch) above the bottom margin edge, from
        ' the left margin to the right margin.
        e.Graphics.DrawLine(caneta, areaS, areaW - 10, areaX, areaW - 10) ' imprime linha final
        Dim data As Date
        ' Passing through the short date format drops the time of day, so the footer shows only
        ' the date, in the machine's short date style.
        data = FormatDateTime(System.DateTime.Now, DateFormat.ShortDate)
        ' The footer text starts at the bottom margin edge, so it prints inside the bottom margin,
        ' under the rule.
        e.Graphics.DrawString(rodinha + " -- Data da impressão " & data, rodape3, Brushes.Black, areaS, areaW, New StringFormat())

        ' The page number is fixed text. It starts 50 units (half an inch) left of the right
        ' margin edge.
        e.Graphics.DrawString("Página : 6", rodape3, Brushes.Black, areaX - 50, areaW, New StringFormat)
        PaginaAtual += 1
        ' The pen, the fonts and the string formats created at the top are released here, after
        ' all drawing on the page is done. The images were already released by their Using blocks.
        caneta.Dispose()
        TextoNeg.Dispose()
        Label3.Dispose()
        TitleFont.Dispose()
        Titlesublinhado.Dispose()
        SubTitleFont.Dispose()
        rodape3.Dispose()
        TextFont.Dispose()
        formatoLinha.Dispose()
        pontoImp.Dispose()
        MyFleft.Dispose()
    End Sub


#End Region

End Class
