' Fills and reacts to several controls on the anamnesis form. A body-region choice in ComboBox1
' reloads the pain list dortodas with fixed entries, each a description followed by pairs of a
' code and a "+" or "-" sign. Yes/No combo boxes enable their follow-up questions. Each Timer1
' tick calls RELOGIOPISCA, which turns the current hour and MinutoAtual into a minute count and
' shows the matching organ name in rere, alternating between white and an organ colour so the
' label blinks. Buttons move rows between treatment and point lists through the shared acres
' arrays, and query the auricula table to fill a point dialog.
Imports ComponentFactory.Krypton.Toolkit
Imports Qios.DevSuite.Components
Imports System.Linq
Imports System.Windows.Forms
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace anamneseNew
Partial Public Class form1 : Inherits KryptonForm

#Region "Auricular"
    'relogio
    Dim muitu As Double
    ''' <summary>
    ''' converti holds the hour parsed from the "HH" text, and muitu above it holds the hour times
    ''' 60 plus MinutoAtual. RELOGIOPISCA sets both before it reads them, so they only carry values
    ''' between ticks.
    ''' </summary>
    Dim converti As Double
    ''' <summary>
    ''' Every branch clears dortodas before adding its rows, so choosing a region replaces the list
    ''' rather than adding to it. Text that matches no branch, including empty text or partial
    ''' typing, leaves the current rows as they are. Each row adds one or more code and sign pairs
    ''' as subitems, so an entry with two pairs fills two more columns than an entry with one.
    ''' </summary>
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        If ComboBox1.Text = "Cabeça" Then
            dortodas.Items.Clear()
            ' Enxaqueca is one of the entries that lists two code and sign pairs, so its row
            ' carries four subitems after the description.
            With dortodas.Items.Add("Enxaqueca")
                .SubItems.Add("F")
                .SubItems.Add("+")
                .SubItems.Add("VB")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Nevralgia do trigêmeo")
                .SubItems.Add("F")
                .SubItems.Add("+")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor e rigidez na nuca")
                .SubItems.Add("ID")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor de cabeça")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor de cabeça frontal e temporal")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor em distensão na cabeça")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
        End If


        If ComboBox1.Text = "Tórax" Then
            dortodas.Items.Clear()
            With dortodas.Items.Add("Dor torácia com taquipnéia, calor e escarro ferruginoso")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor torácica")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor dorsal alta")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor no coração")
                .SubItems.Add("PC")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor na axila e margem costal")
                .SubItems.Add("VB")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor na axila")
                .SubItems.Add("PC")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor no peito")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
        End If


        If ComboBox1.Text = "Abdominal" Then
            dortodas.Items.Clear()
            With dortodas.Items.Add("Sensação de distensão e plenitude no hipocrôndrio")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor no epigástrio")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor surda no epigástrio")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Sensação de plenitude no epigástrio ")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor e distensão epigástrica")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            ' This entry lists four code and sign pairs, eight subitems in all. It is the widest
            ' row in the catalogue, so the ListView needs that many columns to show all of them.
            With dortodas.Items.Add("Dor no abdome inferior")
                .SubItems.Add("F")
                .SubItems.Add("-")
                .SubItems.Add("R")
                .SubItems.Add("-")
                .SubItems.Add("IG")
                .SubItems.Add("-")
                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor abdominal repentina")
                .SubItems.Add("IG")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor abdominal")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor ardente ao nível do estômago")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Gastrite")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Distensão gástrica dor e sensação de frio na região epigástrica")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Gastrite crônica")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Úlcera no estômago")
                .SubItems.Add("E")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Distensão abdominal")
                .SubItems.Add("BP")
                .SubItems.Add("+")
                .SubItems.Add("TA")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor epigástrica que alivia com a pressão e calor")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dores e frio no ventre")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor no ventre sob as costelas")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor abdominal que se irradia até os testículos")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor no abdome inferior e testículos")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With

        End If


        If ComboBox1.Text = "Membros" Then
            dortodas.Items.Clear()
            With dortodas.Items.Add("Dor nos ombros e braços")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor nas pernas e joelhos")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor aguda nas articulações")
                .SubItems.Add("BP")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor no trajeto do meridiano do coração")
                .SubItems.Add("C")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor nos braços e ombros ao caminhar")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
        End If

        If ComboBox1.Text = "Coluna vertebral" Then
            dortodas.Items.Clear()
            With dortodas.Items.Add("Rigidez no pescoço")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Torcicolo")
                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor aguda nas costas, lombar e na perna")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor lombar")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Lombalgia com sensação de frio")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Lombos e coluna frios e doloridos")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor ao longo do meridiano do triplo aquecedor")
                .SubItems.Add("TA")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Lombalgia com sensação de estar sentado na água com o corpo pesado")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Lombalgia em agulhada, fixa, início repentino, contínua e com rigidez")
                .SubItems.Add("F")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Lombalgia com dor surda e contínua")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor e ardor nas costas")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Lombalgia tipo plenitude, agravada pelo frio e umidade e aliviada pelo calor")
                .SubItems.Add("B")
                .SubItems.Add("-")
            End With
        End If


        If ComboBox1.Text = "Outras dores" Then
            dortodas.Items.Clear()
            With dortodas.Items.Add("Reumatismo cuja as dores imigram")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor em tração (espasmo e breve)")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor nos órgãos genitais")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor nos músculos com sensação quente na pele")
                .SubItems.Add("E")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor articular migratória")
                .SubItems.Add("F")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor resistente (fixa e forte)")
                .SubItems.Add("R")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor com edema e parestesia")
                .SubItems.Add("BP")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor cutânea")
                .SubItems.Add("P")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Anus ardente")
                .SubItems.Add("IG")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dor na uretra")
                .SubItems.Add("ID")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Dores aliviadas por pressão")
                .SubItems.Add("ID")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Dor durante micção")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Prostatite")
                .SubItems.Add("B")
                .SubItems.Add("+")
            End With
            With dortodas.Items.Add("Gota")
                .SubItems.Add("R")
                .SubItems.Add("-")
            End With
            With dortodas.Items.Add("Frio e dores localizadas")
                .SubItems.Add("R")
                .SubItems.Add("+")
            End With
        End If
    End Sub

    ''' <summary>
    ''' Joins the chosen column's text from every selected row, one row per line. Column 0 reads the
    ''' item text. It returns Nothing when the column index is past the last column, when nothing is
    ''' selected, or when an exception is caught. For example, selected rows "A" and "B" first build
    ''' "A" &amp; vbCrLf &amp; "B" &amp; vbCrLf, and after the final line break is cut the result is
    ''' "A" &amp; vbCrLf &amp; "B".
    ''' </summary>
    Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, ByVal Column As Byte) As String
        Dim Cell As String = ""
        Dim Cells As String = ""

        'Teste para verificar se a coluna existe
        If Column <= lvwView.Columns.Count - 1 Then
            Try
                'Ir por cada item que esteja selecionado
                With lvwView
                    For Each Lvi As ListViewItem In .SelectedItems
                        ' Column 0 is the item's own text, and higher columns read a subitem. An
                        ' item with fewer subitems than Column gives an empty line.
                        If Column = 0 Then
                            'obter o texto do item
                            Cell = (Lvi.Text)
                            'acrescentar esse texto a uma string com um quebra de linha no fim
                            Cells = Cells & Cell & vbCrLf
                        Else
                            'obter o texto do sub item
                            Cell = ""
                            ' A row without that subitem still adds a line break. One selected row
                            ' with no such subitem therefore builds just vbCrLf, and after
                            ' trimming the function returns an empty string, not Nothing.
                            If Lvi.SubItems.Count > Column Then Cell = (Lvi.SubItems(Column).Text)
                            'acrescentar esse texto a uma string com um quebra de linha no fim
                            Cells = Cells & Cell & vbCrLf
                        End If
                    Next
                End With
                ' retirar dois caracteres a string
                If Cells.Length > 0 Then
                    ' Cutting exactly two characters removes the last vbCrLf, which every loop
                    ' pass appends. This keeps a trailing empty line out of the result.
                    Cells = Cells.Substring(0, Len(Cells) - 2)
                    Return Cells
                End If
            Catch ex As Exception
                Return Nothing
            End Try
        End If
        Return Nothing
    End Function

    Private Sub Button52_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub dormerapid_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub sonh_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The follow-up combo is enabled only when the answer is exactly "Sim". Any other text,
        ' including empty text, disables it.
        If sonh.Text = "Sim" Then
            comosaosonhos.Enabled = True
        Else
            comosaosonhos.Enabled = False
        End If
    End Sub
    Private Sub algoolhos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' This uses the same rule as sonh: only the exact text "Sim" enables sentenosolhos.
        If algoolhos.Text = "Sim" Then
            sentenosolhos.Enabled = True
        Else
            sentenosolhos.Enabled = False
        End If
    End Sub
    Private Sub senteouvidu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only the exact text "Sim" enables quesenteouvidos. Anything else disables it.
        If senteouvidu.Text = "Sim" Then
            quesenteouvidos.Enabled = True
        Else
            quesenteouvidos.Enabled = False
        End If
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloudStartMenuButton1.Click
        ' Removes whatever rows are selected in the patient's pain list. The shared helper does
        ' the work, so this handler holds no logic of its own.
        RemoveSelectedListViewItems(dorpaciente)
    End Sub

    Private Sub KryptonButton1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles CloudStartMenuButton2.Click
        ' Does the same as the button above, but for the patient's symptom list.
        RemoveSelectedListViewItems(sintomaspaciente)
    End Sub

    ''' <summary>
    ''' Called once per Timer1 tick. pisca alternates the call between a white pass and a coloured
    ''' pass, so the organ label changes colour on every tick.
    ''' </summary>
    Public Sub RELOGIOPISCA()
        pisca = pisca + 1

        ' The "HH" format gives the 24-hour hour as two digits, so 7 in the morning reads "07",
        ' and CDbl turns it into 7.
        HoraAtual = Format(DateTime.Now, "HH")
        converti = CDbl(HoraAtual)
        ' For example, hour 14 with MinutoAtual 30 gives 14 * 60 + 30 = 870. That value falls in
        ' the 780 to 899 band below.
        muitu = converti * 60 + MinutoAtual

        ' Trace from pisca = 0: the increment makes it 1, so this block runs. It resets pisca to
        ' 0, sets the white text, and increments back to 1, so the blocks for 2 and 3 are skipped.
        ' On the next tick pisca becomes 2, the coloured block runs and leaves it at 3, and the
        ' last check returns it to 0.
        If pisca = 1 Then
            pisca = 0
            ' Each organ owns a 120-minute band starting at minute 60. The bands are not exclusive
            ' through Else, but they do not overlap, so at most one of them sets the text. The
            ' text is re followed by the organ name.
            If muitu >= 60 And muitu <= 179 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Fígado")

            End If
            If muitu >= 180 And muitu <= 299 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Pulmão")

            End If
            If muitu >= 300 And muitu <= 419 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Intestino grosso")

            End If
            If muitu >= 420 And muitu <= 539 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Estômago")

            End If
            If muitu >= 540 And muitu <= 659 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Baço Pâncreas")

            End If
            If muitu >= 660 And muitu <= 779 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Coração")

            End If
            If muitu >= 780 And muitu <= 899 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Intestino delgado")

            End If
            If muitu >= 900 And muitu <= 1019 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Bexiga")
            End If
            If muitu >= 1020 And muitu <= 1139 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Rim")
            End If
            If muitu >= 1140 And muitu <= 1259 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Pericárdio")
            End If
            If muitu >= 1260 And muitu <= 1379 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Triplo aquecedor")
            End If
            ' Minutes 1380 to 1439 and 0 to 59 both show the same organ. Together they form one
            ' band that wraps across midnight, from 23:00 to 00:59.
            If muitu >= 1380 And muitu <= 1439 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Vesícula biliar")
            End If
            If muitu >= 0 And muitu <= 59 Then
                rere.ForeColor = Color.White
                rere.Text = (re) + ("Vesícula biliar")
            End If


            pisca = pisca + 1


        End If

        ' These are the same bands as the white pass, but each organ has its own colour. For
        ' example, minute 870 shows Red here and White on the other tick.
        If pisca = 2 Then

            If muitu >= 60 And muitu <= 179 Then
                rere.ForeColor = Color.Green
                rere.Text = (re) + ("Fígado")

            End If
            If muitu >= 180 And muitu <= 299 Then
                rere.ForeColor = Color.WhiteSmoke
                rere.Text = (re) + ("Pulmão")

            End If
            If muitu >= 300 And muitu <= 419 Then
                rere.ForeColor = Color.WhiteSmoke
                rere.Text = (re) + ("Intestino grosso")

            End If
            If muitu >= 420 And muitu <= 539 Then
                rere.ForeColor = Color.Yellow
                rere.Text = (re) + ("Estômago")

            End If
            If muitu >= 540 And muitu <= 659 Then
                rere.ForeColor = Color.Orange
                rere.Text = (re) + ("Baço Pâncreas")

            End If
            If muitu >= 660 And muitu <= 779 Then
                rere.ForeColor = Color.Red
                rere.Text = (re) + ("Coração")

            End If
            If muitu >= 780 And muitu <= 899 Then
                rere.ForeColor = Color.Red
                rere.Text = (re) + ("Intestino delgado")

            End If
            If muitu >= 900 And muitu <= 1019 Then
                rere.ForeColor = Color.Black
                rere.Text = (re) + ("Bexiga")
            End If
            If muitu >= 1020 And muitu <= 1139 Then
                rere.ForeColor = Color.Black
                rere.Text = (re) + ("Rim")
            End If
            If muitu >= 1140 And muitu <= 1259 Then
                rere.ForeColor = Color.Red
                rere.Text = (re) + ("Pericárdio")
            End If
            If muitu >= 1260 And muitu <= 1379 Then
                rere.ForeColor = Color.Red
                rere.Text = (re) + ("Triplo aquecedor")
            End If
            If muitu >= 1380 And muitu <= 1439 Then
                rere.ForeColor = Color.Green
                rere.Text = (re) + ("Vesícula biliar")
            End If
            If muitu >= 0 And muitu <= 59 Then
                rere.ForeColor = Color.Green
                rere.Text = (re) + ("Vesícula biliar")
            End If

            pisca = pisca + 1
        End If

        ' The coloured pass leaves pisca at 3. Resetting it to 0 lets the next call start the
        ' white pass again, so the counter cycles through 1, 2 and back to 0.
        If pisca = 3 Then
            pisca = 0
        End If

    End Sub

    ''' <summary>
    ''' The timer's interval sets how fast the label blinks. Each tick is one half of the white and
    ''' colour cycle.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        RELOGIOPISCA()
    End Sub

    Private Sub KryptonButton1_Click_3(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton1.Click
        ' Every row of tratamento is checked between BeginUpdate and EndUpdate, which keeps the
        ' list from redrawing once per row. EndUpdate sits in Finally so that drawing resumes even
        ' if checking fails.
        Try
            With tratamento
                .BeginUpdate()
                For Each lvwItems As ListViewItem In .Items
                    lvwItems.Checked = True
                Next lvwItems
            End With
        Catch ex As Exception
            MessageBox.Show("Error while checking items", "Check Error", MessageBoxButtons.OK)
        Finally
            tratamento.EndUpdate()
        End Try

        ' Every row was just checked, so the copy helper receives every row of tratamento, joined
        ' with tabs. This step has to come after the checking loop above.
        CopyCheckedListViewRows(tratamento, vbTab)
        Eliminar(pontostratado)
        NUMBRO()
    End Sub


    Private Sub KryptonButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton2.Click
        ' Removes the selected treatment points, then calls NUMBRO.
        RemoveSelectedListViewItems(pontostratado)
        NUMBRO()
    End Sub
    Private Sub KryptonButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton4.Click
        Dim x As Integer
        Dim form As New acrescentarponto
        Dim importedItems(10) As String
        Dim lvi As ListViewItem
        ' The shared arrays are cleared for indices 0 to 50 before the dialog opens. Otherwise
        ' entries left from an earlier use would be added to pontostratado again after this dialog
        ' closes.
        For x = 0 To 50
            acres(x) = ""
            acres1(x) = ""
            acres2(x) = ""
        Next
        ' Every row of pontostratado must have at least three columns, because subitems 0 to 2 are
        ' read directly. The fourth column in the dialog list is always the fixed text "FENLALOR".
        For x = 0 To pontostratado.Items.Count - 1
            importedItems(0) = pontostratado.Items(x).SubItems(0).Text

            importedItems(1) = pontostratado.Items(x).SubItems(1).Text
            importedItems(2) = pontostratado.Items(x).SubItems(2).Text
            ' Each pontostratado row is copied into the new dialog's poshu list, so the dialog
            ' opens with the current points already listed.
            lvi = form.poshu.Items.Add(importedItems(0))
            lvi.SubItems.Add(importedItems(1))
            lvi.SubItems.Add(importedItems(2))
            lvi.SubItems.Add("FENLALOR")

        Next
        ' ShowDialog blocks until the dialog closes. Only after that are the acres arrays read.
        form.ShowDialog()
        ' Any non-empty acres entry becomes a new row with acres1 and acres2 as its subitems, for
        ' slots 0 to 50. Empty acres entries are skipped, even if acres1 or acres2 hold text.
        For x = 0 To 50
            If acres(x) <> "" Then
                With pontostratado.Items.Add(acres(x))
                    .SubItems.Add(acres1(x))
                    .SubItems.Add(acres2(x))
                End With
            End If
        Next
        ' After the new rows are added, the list is passed to Eliminar, given alternating white
        ' and orange row colours, and NUMBRO is called.
        Eliminar(pontostratado)
        ColorStripeListViewRowsBackColor(pontostratado, Color.White, Color.Orange)
        NUMBRO()

    End Sub


    Private Sub KryptonButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton5.Click
        Dim form As New auricular
        Dim sql As String = ""
        ' The database connection is closed and then reopened through AbrirBanco before each
        ' query.
        oDB.Close()
        AbrirBanco()
        sql = ""
        ' Single quotes in both search values are doubled before they are put into the SQL
        ' literals. For example, a'b becomes a''b, so the quote does not end the string early.
        sql = " SELECT * FROM auricula " & _
        " WHERE nome = '" & Replace(TextBox1.Text, "'", "''") & "' " & _
        " AND busca = '" & Replace(tud.Text, "'", "''") & "' ORDER BY ponto "
        Dim busquedapcita As String

        CarregarDataSet(sql)
        tudu1 = tud.Text

        auricular.pontoauricular.Items.Clear()
        busquedapcita = ""
        ' Each row's busca value is compared again with tud.Text before its point is added. The
        ' point name is trimmed, and the row's radio value is added as a subitem.
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                busquedapcita = CStr(oDataRow("busca"))
                If busquedapcita = tud.Text Then
                    form.pontoauricular.Items.Add(Trim(CStr(oDataRow("ponto")))).SubItems.Add(oDataRow("radio"))
                    ' poo keeps the untrimmed ponto of the last matching row. Because the query
                    ' orders by ponto, this is the last match in that order.
                    poo = CStr(oDataRow("ponto"))
                End If
            End If
        Next

        RemoveSelectedListViewItems(form.pontoauricular)
        ' The dialog's point list gets alternating white and orange rows, and NUMBRO is called
        ' before the modal dialog opens.
        ColorStripeListViewRowsBackColor(form.pontoauricular, Color.White, Color.Orange)
        NUMBRO()

        form.ShowDialog()
    End Sub
#End Region

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' These three pairs work together: sonh, algoolhos and senteouvidu are Yes/No answers, and
    ''' each one enables or disables its follow-up combo box, comosaosonhos, sentenosolhos or
    ''' quesenteouvidos.
    ''' </summary>
    Friend WithEvents quesenteouvidos As System.Windows.Forms.ComboBox
    Friend WithEvents senteouvidu As System.Windows.Forms.ComboBox
    Friend WithEvents comosaosonhos As System.Windows.Forms.ComboBox
    Friend WithEvents sonh As System.Windows.Forms.ComboBox
    Friend WithEvents sentenosolhos As System.Windows.Forms.ComboBox
    Friend WithEvents algoolhos As System.Windows.Forms.ComboBox
#End Region

End Class
End Namespace
