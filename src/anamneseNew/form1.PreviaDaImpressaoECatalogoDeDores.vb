' Builds the printed anamnesis form as a chain of up to eight print-preview dialogs, switches the
' Krypton palette and window border from two check sets, prepares the form on load, and fills a
' ListView with pain entries for the body region picked in ComboBox1. Button6_Click runs
' muitacoisa, gravei and calculei, then clears the shared arrays pri and acabou and the field pula
' before any page handler draws. After the first preview closes, each later preview opens only
' while pula is not "nao". The first document's EndPrint handler closes oDB, which Form1_Load
' reopens through AbrirBanco.
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' The CheckedIndex of this check set picks the global palette in
    ''' kryptonCheckSetPalettes_CheckedButtonChanged. Form1_Load sets it to 1 when the current
    ''' global palette is Office2007Black.
    ''' </summary>
    Private kryptonCheckSetPalettes As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    ''' <summary>
    ''' The CheckedIndex of this check set, 0 to 6, picks the form's FormBorderStyle in
    ''' kryptonCheckSetStyles_CheckedButtonChanged.
    ''' </summary>
    Private kryptonCheckSetStyles As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    ''' <summary>
    ''' Its GlobalPaletteMode is set to Office2010Silver on load and changed again whenever the
    ''' palette check set changes.
    ''' </summary>
    Private kryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager

    ''' <summary>
    ''' ComboBox1_SelectedIndexChanged rebuilds this list. Each row is a text followed by one or
    ''' more pairs of subitems, a short code and then "+" or "-". Most rows carry one pair, some
    ''' carry two, and one carries four, so the number of cells per row varies.
    ''' </summary>
    Friend WithEvents dortodas As System.Windows.Forms.ListView

    Dim frio As String
    ''' <summary>
    ''' Button6_Click resets this to empty before the first preview. After that, a value of "nao"
    ''' skips every remaining sheet, because each later block tests it before building its document.
    ''' </summary>
    Public pula As String
    Dim dores As String
#Region "imprimir2"
    '....pdd1
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Both report titles are cleared so that no title from an earlier print run carries into
        ' this one.
        Me.RelatorioTitulo = ""
        Me.RelatorioTitulo2 = ""
        ' These three calls run in the same order as in qTabPage9_Enter. They come before the
        ' array clearing below, so anything they leave in pri or acabou is wiped before any page
        ' is drawn.
        muitacoisa()
        gravei()
        calculei()
        pula = ""
        ' This clears indexes 0 to 59, which is 60 slots in each array. Both pri and acabou must
        ' have at least 60 elements, or an IndexOutOfRangeException is thrown here, before any
        ' preview opens.
        For j = 0 To 59
            pri(j) = ""
            acabou(j) = ""
        Next

        Dim MyPrintDocument As Drawing.Printing.PrintDocument
        MyPrintDocument = New Drawing.Printing.PrintDocument
        Dim MyPrintDialog1 As New PrintDialog
        Dim MyPrintDialog2 As New PrintDialog
        ' Only this first document gets BeginPrint and EndPrint handlers. End_Print closes oDB, so
        ' the database is closed once the first sheet finishes rendering, and also again if the
        ' user prints from that preview.
        Dim prtApp As New Drawing.Printing.PrintDocument
        AddHandler prtApp.PrintPage, AddressOf pdRelatorios_PrintPage
        AddHandler prtApp.BeginPrint, AddressOf Begin_Print
        AddHandler prtApp.EndPrint, AddressOf End_Print
        '.....PRIMEIA FOLHA
        Dim Dialog As New PrintPreviewDialog()
        ' The Try covers only this preview. An exception is shown with its full ToString text, and
        ' the method then goes on to dispose the objects and to the next sheets.
        Try
            With Dialog
                .Document = prtApp
                .WindowState = FormWindowState.Maximized
                ' A zoom of 1.0 opens the preview at 100 percent instead of fitting the whole
                ' page.
                .PrintPreviewControl.Zoom = 1.0
                .Text = "Impressão - Ficha de anamnese"
                ' ShowDialog blocks until the user closes the preview, so the sheets appear
                ' strictly one after another. The preview also raises PrintPage while rendering,
                ' so the page handlers run before the next block tests pula.
                .ShowDialog()
                .Dispose()
                prtApp.Dispose()

            End With
        Catch ex As Exception
            MessageBox.Show(ex.ToString())
        End Try
        ' These objects are disposed again after the Try, so they are also released when
        ' ShowDialog threw before the Dispose calls inside the With block ran.
        Dialog.Dispose()
        prtApp.Dispose()
        MyPrintDocument.Dispose()
        MyPrintDialog1.Dispose()
        MyPrintDialog2.Dispose()

        '....SEGUNDA FICHA
        If pula <> "nao" Then
            Dim prtApp2 As New Drawing.Printing.PrintDocument
            AddHandler prtApp2.PrintPage, AddressOf pdd2_PrintPage
            Dim Dialog2 As New PrintPreviewDialog()
            Try
                With Dialog2
                    .Document = prtApp2
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                    .Dispose()
                    prtApp2.Dispose()

                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            End Try
            Dialog2.Dispose()
            prtApp2.Dispose()
        End If
        '....TERCEIRA FICHA
        If pula <> "nao" Then
            Dim prtApp3 As New Drawing.Printing.PrintDocument
            AddHandler prtApp3.PrintPage, AddressOf pdd3_PrintPage
            Dim Dialog3 As New PrintPreviewDialog()
            Try
                With Dialog3
                    .Document = prtApp3
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                    .Dispose()
                    prtApp3.Dispose()

                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            End Try
            Dialog3.Dispose()
            prtApp3.Dispose()
        End If
        '....QUARTA FICHA
        If pula <> "nao" Then
            Dim prtApp4 As New Drawing.Printing.PrintDocument
            AddHandler prtApp4.PrintPage, AddressOf pdd4_PrintPage
            Dim Dialog4 As New PrintPreviewDialog()
            Try
                With Dialog4
                    .Document = prtApp4
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                    .Dispose()
                    prtApp4.Dispose()

                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            End Try
            Dialog4.Dispose()
            prtApp4.Dispose()
        End If
        '....QUINTA FICHA
        If pula <> "nao" Then
            Dim prtApp5 As New Drawing.Printing.PrintDocument
            AddHandler prtApp5.PrintPage, AddressOf pdd5_PrintPage
            Dim Dialog5 As New PrintPreviewDialog()
            Try
                With Dialog5
                    .Document = prtApp5
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                    .Dispose()
                    prtApp5.Dispose()

                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            End Try
            Dialog5.Dispose()
            prtApp5.Dispose()
        End If
        '....SEXTA FICHA
        If pula <> "nao" Then
            Dim prtApp6 As New Drawing.Printing.PrintDocument
            AddHandler prtApp6.PrintPage, AddressOf pdd6_PrintPage
            Dim Dialog6 As New PrintPreviewDialog()
            Try
                With Dialog6
                    .Document = prtApp6
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                    .Dispose()
                    prtApp6.Dispose()

                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            End Try
            Dialog6.Dispose()
            prtApp6.Dispose()
        End If
        '....sétima FICHA IMPRESSAO
        If pula <> "nao" Then
            Dim prtApp7 As New Drawing.Printing.PrintDocument
            AddHandler prtApp7.PrintPage, AddressOf pdd7_PrintPage
            Dim Dialog7 As New PrintPreviewDialog()
            Try
                With Dialog7
                    .Document = prtApp7
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                    .Dispose()
                    prtApp7.Dispose()

                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            End Try
            Dialog7.Dispose()
            prtApp7.Dispose()
        End If
        ' ....oitava FICHA IMPRESSAO
        If pula <> "nao" Then
            Dim prtApp8 As New Drawing.Printing.PrintDocument
            AddHandler prtApp8.PrintPage, AddressOf pdd8_PrintPage
            Dim Dialog8 As New PrintPreviewDialog()
            Try
                With Dialog8
                    .Document = prtApp8
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1.0
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                    .Dispose()
                    prtApp8.Dispose()

                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString())
            End Try
            Dialog8.Dispose()
            prtApp8.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' This handler is attached only to the first preview's document, and it closes the connection
    ''' that Form1_Load opens through AbrirBanco.
    ''' </summary>
    Private Sub End_Print(ByVal sender As Object, ByVal byvale As System.Drawing.Printing.PrintEventArgs)
        oDB.Close()
    End Sub
#End Region
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Me.Controls holds only the form's direct children, so text boxes placed inside panels or tab
    ''' pages keep their text. TextBox1.Focus runs on every pass, which leaves TextBox1 focused at
    ''' the end.
    ''' </summary>
    Private Sub Limpar()
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Then ctrl.Text = ""
            Me.TextBox1.Focus()
        Next
    End Sub
    ''' <summary>
    ''' This clears only TextBox1, unlike Limpar, which clears every TextBox that is a direct child
    ''' of the form.
    ''' </summary>
    Private Sub limpei()
        Me.TextBox1.Text = ""
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' This clears the selection of RadioButton1, RadioButton2, RadioButton4, RadioButton5 and
    ''' RadioButton6 by unchecking each one.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
    End Sub
    Private Sub kryptonCheckSetPalettes_CheckedButtonChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Change the non-client area for main form immediately
        RecalcNonClient()

        ' The index maps to a palette, for example 3 to Office2007Blue and 6 to Office2010Silver.
        ' An index outside 0 to 6, such as -1 when no button is checked, matches no case and
        ' leaves the palette unchanged.
        Select Case kryptonCheckSetPalettes.CheckedIndex
            Case 0
                ' Set the global palette to use system colors
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalSystem
            Case 1
                ' Set the global palette to use Office2007 Black colors
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Black
            Case 2
                ' Set the global palette to use Office2007 Silver colors
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver
            Case 3
                ' Set the global palette to use Office2007 Blue colors
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
            Case 4
                ' Set the global palette to use Office2003 colors
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalOffice2003
            Case 5
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Blue
            Case 6
                kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
        End Select
    End Sub


    Private Sub kryptonCheckSetStyles_CheckedButtonChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' For example, index 6 sets the style to None, which removes the window frame entirely.
        Select Case kryptonCheckSetStyles.CheckedIndex
            Case 0
                FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Case 1
                FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
            Case 2
                FormBorderStyle = Windows.Forms.FormBorderStyle.SizableToolWindow
            Case 3
                FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
            Case 4
                FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
            Case 5
                FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            Case 6
                FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End Select

        ' Change the non-client area for main form immediately
        RecalcNonClient()
    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The check set is synchronised with the palette that is current before load. The next
        ' line then forces Office2010Silver regardless of which button this left checked.
        If ComponentFactory.Krypton.Toolkit.KryptonManager.CurrentGlobalPalette Is ComponentFactory.Krypton.Toolkit.KryptonManager.PaletteOffice2007Black Then
            kryptonCheckSetPalettes.CheckedIndex = 1
        End If

        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver
        ' oDB is closed before AbrirBanco is called. End_Print also closes this same oDB after the
        ' first print preview.
        LimparClipboard()
        oDB.Close()
        AbrirBanco()
        Timer1.Start()
        Me.ToolTip1.BackColor = Color.MediumBlue
        Me.ToolTip1.ForeColor = Color.White
        NUMBRO()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each region branch clears the list and then refills it, so at most one branch applies.
        ' If the text matches none of the six region names, the list keeps whatever it held
        ' before. For example, "Membros" leaves 5 rows, and "Abdominal" leaves 19.
        If ComboBox1.Text = "Cabeça" Then
            dortodas.Items.Clear()
            Dim item1 As ListViewItem
            ' This row carries two code pairs, F/+ and VB/+, so it fills four subitem cells, while
            ' the other five "Cabeça" rows fill two.
            item1 = dortodas.Items.Add("Enxaqueca")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")
            item1.SubItems.Add("VB")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Nevralgia do trigêmeo")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")
            item1.SubItems.Add("E")
            item1.SubItems.Add("+")
            item1 = dortodas.Items.Add("Dor e rigidez na nuca")
            item1.SubItems.Add("ID")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor de cabeça")
            item1.SubItems.Add("B")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor de cabeça frontal e temporal")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor em distensão na cabeça")
            item1.SubItems.Add("C")
            item1.SubItems.Add("+")

        End If

        If ComboBox1.Text = "Tórax" Then
            dortodas.Items.Clear()
            Dim item1 As ListViewItem
            item1 = dortodas.Items.Add("Dor torácia com taquipnéia, calor e escarro ferruginoso")
            item1.SubItems.Add("P")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor torácica")
            item1.SubItems.Add("P")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor dorsal alta")
            item1.SubItems.Add("P")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor no coração")
            item1.SubItems.Add("PC")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor na axila e margem costal")
            item1.SubItems.Add("VB")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor na axila")
            item1.SubItems.Add("PC")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor no peito")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

        End If
        If ComboBox1.Text = "Abdominal" Then
            dortodas.Items.Clear()
            Dim item1 As ListViewItem
            item1 = dortodas.Items.Add("Sensação de distensão e plenitude no hipocrôndrio")
            item1.SubItems.Add("F")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor no epigástrio")
            item1.SubItems.Add("E")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor surda no epigástrio")
            item1.SubItems.Add("E")
            item1.SubItems.Add("-")

            ' The text ends in a trailing space, so any exact comparison against this row's text
            ' must include that space.
            item1 = dortodas.Items.Add("Sensação de plenitude no epigástrio ")
            item1.SubItems.Add("BP")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor e distensão epigástrica")
            item1.SubItems.Add("IG")
            item1.SubItems.Add("+")

            ' This row is the longest in the catalog, with four pairs (F, R, IG and ID, each "-")
            ' for nine cells in total.
            item1 = dortodas.Items.Add("Dor no abdome inferior")
            item1.SubItems.Add("F")
            item1.SubItems.Add("-")
            item1.SubItems.Add("R")
            item1.SubItems.Add("-")
            item1.SubItems.Add("IG")
            item1.SubItems.Add("-")
            item1.SubItems.Add("ID")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor abdominal repentina")
            item1.SubItems.Add("IG")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor abdominal")
            item1.SubItems.Add("IG")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor ardente ao nível do estômago")
            item1.SubItems.Add("E")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Gastrite")
            item1.SubItems.Add("E")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Distensão gástrica dor e sensação de frio na região epigástrica")
            item1.SubItems.Add("E")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Gastrite crônica")
            item1.SubItems.Add("E")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Úlcera no estômago")
            item1.SubItems.Add("E")
            item1.SubItems.Add("-")

            ' This row carries two pairs, BP/+ and TA/+, unlike the single-pair rows around it.
            item1 = dortodas.Items.Add("Distensão abdominal")
            item1.SubItems.Add("BP")
            item1.SubItems.Add("+")
            item1.SubItems.Add("TA")
            item1.SubItems.Add("+")


            item1 = dortodas.Items.Add("Dor epigástrica que alivia com a pressão e calor")
            item1.SubItems.Add("BP")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dores e frio no ventre")
            item1.SubItems.Add("BP")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor no ventre sob as costelas")
            item1.SubItems.Add("F")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor abdominal que se irradia até os testículos")
            item1.SubItems.Add("F")
            item1.SubItems.Add("-")


            item1 = dortodas.Items.Add("Dor no abdome inferior e testículos")
            item1.SubItems.Add("F")
            item1.SubItems.Add("-")

        End If

        If ComboBox1.Text = "Membros" Then
            dortodas.Items.Clear()
            Dim item1 As ListViewItem
            item1 = dortodas.Items.Add("Dor nos ombros e braços")
            item1.SubItems.Add("P")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor nas pernas e joelhos")
            item1.SubItems.Add("IG")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor aguda nas articulações")
            item1.SubItems.Add("BP")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor no trajeto do meridiano do coração")
            item1.SubItems.Add("C")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor nos braços e ombros ao caminhar")
            item1.SubItems.Add("F")
            item1.SubItems.Add("-")

        End If
        If ComboBox1.Text = "Coluna vertebral" Then
            dortodas.Items.Clear()
            Dim item1 As ListViewItem
            item1 = dortodas.Items.Add("Rigidez no pescoço")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Torcicolo")
            item1.SubItems.Add("ID")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor aguda nas costas, lombar e na perna")
            item1.SubItems.Add("B")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor lombar")
            item1.SubItems.Add("R")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Lombalgia com sensação de frio")
            item1.SubItems.Add("R")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Lombos e coluna frios e doloridos")
            item1.SubItems.Add("R")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor ao longo do meridiano do triplo aquecedor")
            item1.SubItems.Add("TA")
            item1.SubItems.Add("+")


            item1 = dortodas.Items.Add("Lombalgia com sensação de estar sentado na água com o corpo pesado")
            item1.SubItems.Add("BP")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Lombalgia em agulhada, fixa, início repentino, contínua e com rigidez")
            item1.SubItems.Add("F")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Lombalgia com dor surda e contínua")
            item1.SubItems.Add("R")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor e ardor nas costas")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Lombalgia tipo plenitude, agravada pelo frio e umidade e aliviada pelo calor")
            item1.SubItems.Add("B")
            item1.SubItems.Add("-")


        End If

        If ComboBox1.Text = "Outras dores" Then
            dortodas.Items.Clear()
            Dim item1 As ListViewItem
            item1 = dortodas.Items.Add("Reumatismo cuja as dores imigram")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor em tração (espasmo e breve)")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor nos órgãos genitais")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor nos músculos com sensação quente na pele")
            item1.SubItems.Add("E")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor articular migratória")
            item1.SubItems.Add("F")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor resistente (fixa e forte)")
            item1.SubItems.Add("R")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor com edema e parestesia")
            item1.SubItems.Add("BP")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor cutânea")
            item1.SubItems.Add("P")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Anus ardente")
            item1.SubItems.Add("IG")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dor na uretra")
            item1.SubItems.Add("ID")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Dores aliviadas por pressão")
            item1.SubItems.Add("ID")
            item1.SubItems.Add("-")

            item1 = dortodas.Items.Add("Dor durante micção")
            item1.SubItems.Add("B")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Prostatite")
            item1.SubItems.Add("B")
            item1.SubItems.Add("+")

            item1 = dortodas.Items.Add("Gota")
            item1.SubItems.Add("R")
            item1.SubItems.Add("-")


            ' This is the last of the 15 rows in the "Outras dores" region, following the same
            ' pattern of a code and then a sign.
            item1 = dortodas.Items.Add("Frio e dores localizadas")
            item1.SubItems.Add("R")
            item1.SubItems.Add("+")

        End If


    End Sub

    ''' <summary>
    ''' This runs muitacoisa, gravei and calculei in the same order as the start of Button6_Click.
    ''' Unlike that handler, it leaves pri, acabou and pula untouched.
    ''' </summary>
    Private Sub qTabPage9_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        muitacoisa()
        gravei()
        calculei()

    End Sub
End Class
End Namespace
