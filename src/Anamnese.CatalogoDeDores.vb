 ' Fills a ListView with a fixed list of pain descriptions for the body region picked in a combo
 ' box, and reads back one column of the rows the user has selected. Each row has the description
 ' as its text, followed by one or more pairs of subitems: a short code, then a "+" or "-" sign.
 ' The combo handler clears and refills dortodas. GetSelectedColumnItemsInListView then joins one
 ' column of the selected rows into a line-separated string, so its output depends on which rows
 ' the last fill added. Entering TabPage9 runs three form routines in a fixed order.
 Imports System.Data.OleDb.OleDbConnection
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.ListView
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form


    Dim frio As String
    Dim dores As String
    ''' <summary>
    ''' The Text of ComboBox1 picks the region whose list ComboBox1_SelectedIndexChanged loads into
    ''' dortodas.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each dortodas row holds a pain description as its item text, followed by code/sign subitem
    ''' pairs. Because Items.Add puts the text at SubItems(0), codes always sit at odd indices and
    ''' signs at the even index after them.
    ''' </summary>
    Friend WithEvents dortodas As System.Windows.Forms.ListView

    ''' <summary>
    ''' Chooses the list by the Text of ComboBox1: "Cabeça", "Tórax", "Abdominal", "Membros",
    ''' "Coluna vertebral" or "Outras dores". Each matching branch clears dortodas first, so rows
    ''' from the previous region never remain. Any other text leaves the list as it was. The checks
    ''' are separate Ifs, but no two labels are equal, so at most one branch runs per call.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If ComboBox1.Text = "Cabeça" Then
            dortodas.Items.Clear()
            ' Enxaqueca gets four subitems: "F" at 1, "+" at 2, "VB" at 3 and "+" at 4. That makes
            ' it a two-pair row, while most rows here carry a single pair at indices 1 and 2.
            Dim ListItem As ListViewItem = dortodas.Items.Add("Enxaqueca")
            ListItem.SubItems.Add("F")
            ListItem.SubItems.Add("+")
            ListItem.SubItems.Add("VB")
            ListItem.SubItems.Add("+")
            ListItem = dortodas.Items.Add("Nevralgia do trigêmeo")
            ListItem.SubItems.Add("F")
            ListItem.SubItems.Add("+")
            ListItem.SubItems.Add("E")
            ListItem.SubItems.Add("+")
            ' This row has a single pair, so it has only SubItems 0 to 2. Reading column 3 or 4
            ' from it gives an empty line in GetSelectedColumnItemsInListView.
            ListItem = dortodas.Items.Add("Dor e rigidez na nuca")
            ListItem.SubItems.Add("ID")
            ListItem.SubItems.Add("+")
            ListItem = dortodas.Items.Add("Dor de cabeça")
            ListItem.SubItems.Add("B")
            ListItem.SubItems.Add("+")
            ListItem = dortodas.Items.Add("Dor de cabeça frontal e temporal")
            ListItem.SubItems.Add("F")
            ListItem.SubItems.Add("+")
            ListItem = dortodas.Items.Add("Dor em distensão na cabeça")
            ListItem.SubItems.Add("C")
            ListItem.SubItems.Add("+")
        End If
        If ComboBox1.Text = "Tórax" Then
            dortodas.Items.Clear()
            ' Same layout as the head rows: one code/sign pair per row, so every Tórax row has
            ' SubItems 0 to 2.
            Dim listItem0 As ListViewItem = dortodas.Items.Add("Dor torácia com taquipnéia, calor e escarro ferruginoso")
            listItem0.SubItems.Add("P")
            listItem0.SubItems.Add("+")
            listItem0 = dortodas.Items.Add("Dor torácica")
            listItem0.SubItems.Add("P")
            listItem0.SubItems.Add("+")
            listItem0 = dortodas.Items.Add("Dor dorsal alta")
            listItem0.SubItems.Add("P")
            listItem0.SubItems.Add("+")
            listItem0 = dortodas.Items.Add("Dor no coração")
            listItem0.SubItems.Add("PC")
            listItem0.SubItems.Add("+")
            listItem0 = dortodas.Items.Add("Dor na axila e margem costal")
            listItem0.SubItems.Add("VB")
            listItem0.SubItems.Add("+")
            listItem0 = dortodas.Items.Add("Dor na axila")
            listItem0.SubItems.Add("PC")
            listItem0.SubItems.Add("+")
            listItem0 = dortodas.Items.Add("Dor no peito")
            listItem0.SubItems.Add("F")
            listItem0.SubItems.Add("+")
        End If
        If ComboBox1.Text = "Abdominal" Then
            dortodas.Items.Clear()
            ' From this branch on, both signs occur. "-" and "+" always follow their code
            ' directly, never on their own.
            Dim listItem1 As ListViewItem = dortodas.Items.Add("Sensação de distensão e plenitude no hipocrôndrio")
            listItem1.SubItems.Add("F")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dor no epigástrio")
            listItem1.SubItems.Add("E")
            listItem1.SubItems.Add("+")
            listItem1 = dortodas.Items.Add("Dor surda no epigástrio")
            listItem1.SubItems.Add("E")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Sensação de plenitude no epigástrio ")
            listItem1.SubItems.Add("BP")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dor e distensão epigástrica")
            listItem1.SubItems.Add("IG")
            listItem1.SubItems.Add("+")
            ' Four code/sign pairs sit at indices 1 through 8, the widest row in any list.
            ' GetSelectedColumnItemsInListView can reach index 8 only if the view defines at least
            ' nine header columns, because its bound uses Columns.Count rather than the subitem
            ' count.
            listItem1 = dortodas.Items.Add("Dor no abdome inferior")
            listItem1.SubItems.Add("F")
            listItem1.SubItems.Add("-")
            listItem1.SubItems.Add("R")
            listItem1.SubItems.Add("-")
            listItem1.SubItems.Add("IG")
            listItem1.SubItems.Add("-")
            listItem1.SubItems.Add("ID")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dor abdominal repentina")
            listItem1.SubItems.Add("IG")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dor abdominal")
            listItem1.SubItems.Add("IG")
            listItem1.SubItems.Add("+")
            listItem1 = dortodas.Items.Add("Dor ardente ao nível do estômago")
            listItem1.SubItems.Add("E")
            listItem1.SubItems.Add("+")
            listItem1 = dortodas.Items.Add("Gastrite")
            listItem1.SubItems.Add("E")
            listItem1.SubItems.Add("+")
            listItem1 = dortodas.Items.Add("Distensão gástrica dor e sensação de frio na região epigástrica")
            listItem1.SubItems.Add("E")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Gastrite crônica")
            listItem1.SubItems.Add("E")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Úlcera no estômago")
            listItem1.SubItems.Add("E")
            listItem1.SubItems.Add("-")
            ' Two pairs: "BP" and "+" at 1 and 2, then "TA" and "+" at 3 and 4.
            listItem1 = dortodas.Items.Add("Distensão abdominal")
            listItem1.SubItems.Add("BP")
            listItem1.SubItems.Add("+")
            listItem1.SubItems.Add("TA")
            listItem1.SubItems.Add("+")
            listItem1 = dortodas.Items.Add("Dor epigástrica que alivia com a pressão e calor")
            listItem1.SubItems.Add("BP")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dores e frio no ventre")
            listItem1.SubItems.Add("BP")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dor no ventre sob as costelas")
            listItem1.SubItems.Add("F")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dor abdominal que se irradia até os testículos")
            listItem1.SubItems.Add("F")
            listItem1.SubItems.Add("-")
            listItem1 = dortodas.Items.Add("Dor no abdome inferior e testículos")
            listItem1.SubItems.Add("F")
            listItem1.SubItems.Add("-")
        End If
        ' Shortest list, five rows, each with one pair.
        If ComboBox1.Text = "Membros" Then
            dortodas.Items.Clear()
            Dim listItem2 As ListViewItem = dortodas.Items.Add("Dor nos ombros e braços")
            listItem2.SubItems.Add("P")
            listItem2.SubItems.Add("+")
            listItem2 = dortodas.Items.Add("Dor nas pernas e joelhos")
            listItem2.SubItems.Add("IG")
            listItem2.SubItems.Add("+")
            listItem2 = dortodas.Items.Add("Dor aguda nas articulações")
            listItem2.SubItems.Add("BP")
            listItem2.SubItems.Add("+")
            listItem2 = dortodas.Items.Add("Dor no trajeto do meridiano do coração")
            listItem2.SubItems.Add("C")
            listItem2.SubItems.Add("+")
            listItem2 = dortodas.Items.Add("Dor nos braços e ombros ao caminhar")
            listItem2.SubItems.Add("F")
            listItem2.SubItems.Add("-")
        End If
        ' Same clear-then-add pattern. Rows appear in the order they are added here, since nothing
        ' in this handler sorts them.
        If ComboBox1.Text = "Coluna vertebral" Then
            dortodas.Items.Clear()
            Dim listItem3 As ListViewItem = dortodas.Items.Add("Rigidez no pescoço")
            listItem3.SubItems.Add("F")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Torcicolo")
            listItem3.SubItems.Add("ID")
            listItem3.SubItems.Add("-")
            listItem3 = dortodas.Items.Add("Dor aguda nas costas, lombar e na perna")
            listItem3.SubItems.Add("B")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Dor lombar")
            listItem3.SubItems.Add("R")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Lombalgia com sensação de frio")
            listItem3.SubItems.Add("R")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Lombos e coluna frios e doloridos")
            listItem3.SubItems.Add("R")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Dor ao longo do meridiano do triplo aquecedor")
            listItem3.SubItems.Add("TA")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Lombalgia com sensação de estar sentado na água com o corpo pesado")
            listItem3.SubItems.Add("BP")
            listItem3.SubItems.Add("-")
            listItem3 = dortodas.Items.Add("Lombalgia em agulhada, fixa, início repentino, contínua e com rigidez")
            listItem3.SubItems.Add("F")
            listItem3.SubItems.Add("-")
            listItem3 = dortodas.Items.Add("Lombalgia com dor surda e contínua")
            listItem3.SubItems.Add("R")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Dor e ardor nas costas")
            listItem3.SubItems.Add("F")
            listItem3.SubItems.Add("+")
            listItem3 = dortodas.Items.Add("Lombalgia tipo plenitude, agravada pelo frio e umidade e aliviada pelo calor")
            listItem3.SubItems.Add("B")
            listItem3.SubItems.Add("-")
        End If
        ' Last branch. Like the others, it rebuilds the whole list instead of appending to what
        ' another region left.
        If ComboBox1.Text = "Outras dores" Then
            dortodas.Items.Clear()
            Dim listItem4 As ListViewItem = dortodas.Items.Add("Reumatismo cuja as dores imigram")
            listItem4.SubItems.Add("F")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Dor em tração (espasmo e breve)")
            listItem4.SubItems.Add("F")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Dor nos órgãos genitais")
            listItem4.SubItems.Add("F")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Dor nos músculos com sensação quente na pele")
            listItem4.SubItems.Add("E")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Dor articular migratória")
            listItem4.SubItems.Add("F")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Dor resistente (fixa e forte)")
            listItem4.SubItems.Add("R")
            listItem4.SubItems.Add("-")
            listItem4 = dortodas.Items.Add("Dor com edema e parestesia")
            listItem4.SubItems.Add("BP")
            listItem4.SubItems.Add("-")
            listItem4 = dortodas.Items.Add("Dor cutânea")
            listItem4.SubItems.Add("P")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Anus ardente")
            listItem4.SubItems.Add("IG")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Dor na uretra")
            listItem4.SubItems.Add("ID")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Dores aliviadas por pressão")
            listItem4.SubItems.Add("ID")
            listItem4.SubItems.Add("-")
            listItem4 = dortodas.Items.Add("Dor durante micção")
            listItem4.SubItems.Add("B")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Prostatite")
            listItem4.SubItems.Add("B")
            listItem4.SubItems.Add("+")
            listItem4 = dortodas.Items.Add("Gota")
            listItem4.SubItems.Add("R")
            listItem4.SubItems.Add("-")
            listItem4 = dortodas.Items.Add("Frio e dores localizadas")
            listItem4.SubItems.Add("R")
            listItem4.SubItems.Add("+")

        End If
    End Sub
    ''' <summary>
    ''' Returns the text in one column of every selected row of lvwView, one line per row in
    ''' SelectedItems order, with the last line break removed. Column 0 reads the row's own Text;
    ''' other columns read that subitem. For example, selecting Enxaqueca and Dor de cabeça with
    ''' Column 1 gives "F" &amp; vbCrLf &amp; "B". The result is Nothing when the column is beyond
    ''' the header count, when nothing is selected, or when an exception is caught.
    ''' </summary>
    Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, ByVal Column As Byte) As String
        Dim li As ListViewItem
        Dim lvsi As ListViewItem.ListViewSubItem
        Dim sText As String = ""
        Dim sAllItems As String = ""
        ' Column is a Byte, so it is never negative. The bound counts header columns, not
        ' subitems. With no columns, Count - 1 is -1, every Column exits here, and the return
        ' value stays Nothing.
        If Column > lvwView.Columns.Count - 1 Then Exit Function
        Try
            With lvwView
                ' SelectedItems is read live. Whatever selection procc or the user has set at call
                ' time decides which rows appear.
                For Each li In .SelectedItems
                    If Column = 0 Then
                        sText = li.Text
                        sAllItems = sAllItems & sText & ControlChars.NewLine
                    Else
                        ' Rows have different subitem counts. A selected row that lacks the
                        ' requested column gives an empty line, so each line stays with its row.
                        ' For example, column 3 on "Dor e rigidez na nuca", which has only
                        ' subitems 0 to 2, gives "".
                        sText = ""
                        If li.SubItems.Count > Column Then
                            sText = li.SubItems(Column).Text
                        End If
                        sAllItems = sAllItems & sText & ControlChars.NewLine
                    End If
                Next
            End With
            ' ControlChars.NewLine is the two-character CR LF, so cutting two characters removes
            ' exactly the separator after the last row. Example: column 3 over Enxaqueca then Dor
            ' de cabeça builds "VB" CrLf CrLf and returns "VB" CrLf. With no selected rows this
            ' block is skipped and the return value is never assigned.
            If sAllItems.Length > 0 Then
                sAllItems = sAllItems.Substring(0, Len(sAllItems) - 2)
                GetSelectedColumnItemsInListView = sAllItems
            End If
        Catch ex As Exception
            ' vbNullString is Nothing, so on failure callers get the same value as for an
            ' out-of-range column or an empty selection.
            GetSelectedColumnItemsInListView = vbNullString
        End Try
    End Function

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Selects the first row, then loops over the item count between BeginUpdate and EndUpdate. It
    ''' needs at least one row: on an empty lvwView, Items(0) throws ArgumentOutOfRangeException
    ''' before BeginUpdate is reached.
    ''' </summary>
    Public Sub procc(ByRef lvwView As ListView, ByVal LightColor As Color, ByVal DarkColor As Color)

        Dim counter As Integer = 0
        Dim groupcounter As Double
        Dim cingauto As String = "1"
        Dim castwriteauto As String
        Dim cingendogauto As String = "2"
        Dim endogauto As String = "1"
        ' Setting Selected adds row 0 to SelectedItems, which is the collection
        ' GetSelectedColumnItemsInListView reads.
        lvwView.Items(0).Selected = True

        With lvwView
            ' BeginUpdate stops the view repainting until the matching EndUpdate, so the two calls
            ' must stay paired around the loop.
            .BeginUpdate()
            For groupcounter = 0 To .Items.Count - 1

                ' For a ListViewItem, Text and SubItems(0).Text are the same string, so both
                ' variables receive the first row's description on every pass.
                cingauto = lvwView.Items(0).Text
                castwriteauto = lvwView.Items(0).SubItems(0).Text

            Next
            .EndUpdate()
        End With


    End Sub

    ''' <summary>
    ''' Runs each time TabPage9 is entered, not only the first time. It calls muitacoisa, gravei and
    ''' calculei in that order, each starting only after the previous one returns.
    ''' </summary>
    Private Sub TabPage9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage9.Enter
        muitacoisa()
        gravei()
        calculei()

    End Sub
End Class
