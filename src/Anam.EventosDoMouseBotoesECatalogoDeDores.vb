' Partial Windows Forms class for the Anam form. Its form-level mouse, keyboard and lifecycle
' handlers all call LimparClipboard. Its buttons remove rows from patient list views, save and
' close, open a patient-data dialog, or print a sheet through a chain of up to eight print
' documents. The print chain depends on the shared field pula: it is reset first, and the second
' through eighth documents run only while pula is not "nao". Several combo boxes turn dependent
' fields on or off from "Sim"/"Não" answers, and ComboBox1 refills dortodas with a fixed pain
' catalog for the chosen body region.
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    Dim frio As String
    Dim dores As String

    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' List view that ComboBox1_SelectedIndexChanged1 clears and refills. Each row holds a
    ''' description, then one or more pairs of code and "+" or "-" sign subitems.
    ''' </summary>
    Friend WithEvents dortodas As System.Windows.Forms.ListView
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Patient symptom list view; CloudStartMenuButton2_Click removes rows from it through
    ''' RemoveSelectedListViewItems.
    ''' </summary>
    Friend WithEvents sintomaspaciente As System.Windows.Forms.ListView
    ''' <summary>
    ''' Region picker whose Text chooses which catalog block fills dortodas.
    ''' </summary>
    Friend WithEvents ComboBox1 As Qios.DevSuite.Components.QComboBox

    ''' <summary>
    ''' This handler and each form handler below it, through Anam_VisibleChanged, ignores its event
    ''' arguments and only calls LimparClipboard. The same call therefore runs on mouse input,
    ''' scrolling, key preview, showing, validation, parent change and visibility change.
    ''' </summary>
    Private Sub Anam_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub
    Private Sub Anam_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub
    Private Sub RichTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter (character 13) inserts a line break. A Backspace keystroke is then queued to
        ' whichever control has focus, which takes it out again.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            SendKeys.Send("{BACKSPACE}")
        End If
    End Sub
    Private Sub RichTextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tabe2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Passes dorpaciente to RemoveSelectedListViewItems, so which rows go is decided by that
    ''' helper, not here.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click

        RemoveSelectedListViewItems(Me.dorpaciente)

    End Sub
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click

        RemoveSelectedListViewItems(Me.sintomaspaciente)

    End Sub
    ''' <summary>
    ''' gravar runs first, while the form's controls still hold the entered values. Timer1 is
    ''' stopped before Close so its ticks do not run while the form is closing.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        gravar()
        Timer1.Stop()
        Me.Close()
    End Sub
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        ' Each click builds a new dadosP form and copies the t, m and c1 values into its controls
        ' before showing it. The values go in one way: edits made in the dialog are not read back
        ' here.
        Dim DADOSPaciente As New dadosP
        DADOSPaciente.TextBox1.Text = t1
        DADOSPaciente.TextBox2.Text = t2
        DADOSPaciente.TextBox3.Text = t3
        DADOSPaciente.TextBox8.Text = t8
        DADOSPaciente.TextBox7.Text = t7
        DADOSPaciente.TextBox10.Text = t10
        DADOSPaciente.MaskedTextBox3.Text = m3
        DADOSPaciente.TextBox9.Text = t9
        DADOSPaciente.MaskedTextBox1.Text = m1
        ' m2 is parsed with CDate and turned back to text with CStr, so the date is shown in the
        ' current culture's format. If m2 is empty or not a valid date, CDate throws
        ' InvalidCastException and the dialog never opens.
        DADOSPaciente.MaskedTextBox2.Text = CStr(CDate(m2))
        DADOSPaciente.TextBox4.Text = t4
        DADOSPaciente.TextBox5.Text = t5
        DADOSPaciente.TextBox6.Text = t6
        DADOSPaciente.MaskedTextBox4.Text = m4
        DADOSPaciente.combobox1.Text = c1
        ' ShowDialog is modal, so this handler does not return until the dialog is closed.
        DADOSPaciente.ShowDialog()
    End Sub
    ''' <summary>
    ''' Printing only starts after the user answers Yes. Any other answer leaves every print field
    ''' untouched.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        If MsgBox("Imprimir ficha?", MsgBoxStyle.YesNo, "FENLALOR") = MsgBoxResult.Yes Then
            ' Both report titles are blanked, then muitacoisa, gravei and calculei run in the same
            ' order as in QTabPage7_Enter, so the printed data is prepared before any page handler
            ' reads it.
            RelatorioTitulo = ""
            RelatorioTitulo2 = ""
            muitacoisa()
            gravei()
            calculei()
            ' pula is reset so that a "nao" left over from an earlier print run cannot skip pages
            ' in this one.
            pula = ""
            ' Indices 0 to 59 of both pri and acabou are blanked, so both arrays must hold at
            ' least 60 elements or this loop throws IndexOutOfRangeException.
            For i As Integer = 0 To 59
                pri(i) = ""
                acabou(i) = ""
            Next i
            ' Each PrintDocument is created new with a single PrintPage handler and the default
            ' printer settings. Print returns only after that document's pages have been produced,
            ' so the documents run strictly one after another.
            With New System.Drawing.Printing.PrintDocument()
                AddHandler .PrintPage, AddressOf pdRelatorios_PrintPage
                .Print()
            End With
            ' pula is checked again before each later document. Once a page handler sets it to
            ' "nao", every remaining document is skipped, because nothing between the checks
            ' resets it. For example, if pdd3_PrintPage sets "nao", then pdd4 through pdd8 do not
            ' print.
            If pula <> "nao" Then
                With New System.Drawing.Printing.PrintDocument()
                    AddHandler .PrintPage, AddressOf pdd2_PrintPage
                    .Print()
                End With
            End If
            If pula <> "nao" Then
                With New System.Drawing.Printing.PrintDocument()
                    AddHandler .PrintPage, AddressOf pdd3_PrintPage
                    .Print()
                End With
            End If
            If pula <> "nao" Then
                With New System.Drawing.Printing.PrintDocument()
                    AddHandler .PrintPage, AddressOf pdd4_PrintPage
                    .Print()
                End With
            End If
            If pula <> "nao" Then
                With New System.Drawing.Printing.PrintDocument()
                    AddHandler .PrintPage, AddressOf pdd5_PrintPage
                    .Print()
                End With
            End If
            If pula <> "nao" Then
                With New System.Drawing.Printing.PrintDocument()
                    AddHandler .PrintPage, AddressOf pdd6_PrintPage
                    .Print()
                End With
            End If
            If pula <> "nao" Then
                With New System.Drawing.Printing.PrintDocument()
                    AddHandler .PrintPage, AddressOf pdd7_PrintPage
                    .Print()
                End With
            End If
            If pula <> "nao" Then
                With New System.Drawing.Printing.PrintDocument()
                    AddHandler .PrintPage, AddressOf pdd8_PrintPage
                    .Print()
                End With
            End If
        End If
    End Sub
    ''' <summary>
    ''' Passes tratamento and a tab separator to CopyCheckedListViewRows, then calls Eliminar on
    ''' pontostratado and finally NUMBRO. The call order is the same as in RibbonButton2_Click.
    ''' </summary>
    Private Sub RibbonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CopyCheckedListViewRows(Me.tratamento, vbTab)
        Eliminar(pontostratado)
        NUMBRO()
    End Sub
    ''' <summary>
    ''' Checks every row of tratamento first, so the copy step that follows takes all rows rather
    ''' than only those the user checked.
    ''' </summary>
    Private Sub RibbonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            With tratamento
                ' BeginUpdate holds off redrawing while many items change. EndUpdate sits in
                ' Finally so redrawing resumes even if checking an item throws.
                .BeginUpdate()
                For Each lvi As ListViewItem In .Items
                    lvi.Checked = True
                Next lvi
            End With
        Catch ex As Exception
            MessageBox.Show("Error while checking items", "Check Error", MessageBoxButtons.OK)
        Finally
            tratamento.EndUpdate()
        End Try
        ' This runs after the Try block whether or not checking failed, so after an error any rows
        ' already checked are still copied.
        CopyCheckedListViewRows(Me.tratamento, vbTab)
        Eliminar(pontostratado)
        NUMBRO()
    End Sub
    ''' <summary>
    ''' NUMBRO runs after the removal, so it sees pontostratado without the removed rows.
    ''' </summary>
    Private Sub RibbonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RemoveSelectedListViewItems(Me.pontostratado)
        NUMBRO()
    End Sub
    Private Sub QTabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Closes without calling gravar, unlike CloudStartMenuButton3_Click.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub
    Private Sub QTabPage7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Entering the tab runs the same three preparation calls, in the same order, that printing
    ''' runs before its first page.
    ''' </summary>
    Private Sub QTabPage7_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        muitacoisa()
        gravei()
        calculei()
    End Sub
    ''' <summary>
    ''' Only the exact text "Não" enables the four follow-up combos. Any other text, including empty
    ''' or "Sim", disables those four and the three answer fields that depend on them.
    ''' </summary>
    Private Sub ComboBox19_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        If ComboBox19.Text = "Não" Then
            Me.afetahumor.Enabled = True
            Me.afetafun.Enabled = True
            Me.houvele.Enabled = True
            Me.estadodegeneracao.Enabled = True

            If Me.houvele.Text = "Sim" Then Me.lesa.Enabled = True
            ' funca and humo are switched both ways here from their combos' current answers, so
            ' returning to "Não" restores the state those answers imply.
            If Me.afetafun.Text = "Sim" Then Me.funca.Enabled = True Else Me.funca.Enabled = False
            If Me.afetahumor.Text = "Sim" Then Me.humo.Enabled = True Else Me.humo.Enabled = False
        Else
            Me.afetahumor.Enabled = False
            Me.afetafun.Enabled = False
            Me.houvele.Enabled = False
            Me.estadodegeneracao.Enabled = False
            Me.humo.Enabled = False
            Me.funca.Enabled = False
            Me.lesa.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Any answer other than "Sim" disables humo and also clears its text, so an answer typed
    ''' earlier does not survive a change to "Não".
    ''' </summary>
    Private Sub afetahumor_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles afetahumor.SelectedIndexChanged
        If Me.afetahumor.Text = "Sim" Then
            Me.humo.Enabled = True
        Else
            Me.humo.Enabled = False
            Me.humo.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Same rule as afetahumor: only "Sim" enables funca, and any other answer disables it and
    ''' blanks its text.
    ''' </summary>
    Private Sub afetafun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles afetafun.SelectedIndexChanged
        If Me.afetafun.Text = "Sim" Then
            Me.funca.Enabled = True
        Else
            Me.funca.Enabled = False
            Me.funca.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Only "Sim" enables lesa. Any other answer blanks and disables it.
    ''' </summary>
    Private Sub houvele_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles houvele.SelectedIndexChanged
        If Me.houvele.Text = "Sim" Then
            Me.lesa.Enabled = True
        Else
            Me.lesa.Text = ""
            Me.lesa.Enabled = False
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub ComboBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Each region block clears dortodas before adding its rows, so the list shows one region at a
    ''' time. If the text matches none of the six labels, dortodas keeps its previous rows. The
    ''' blocks are separate If statements, but the labels differ, so at most one block runs.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged1(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lvi As ListViewItem
        ' Six rows. The first two carry two code/sign pairs each, and the others carry one pair.
        If ComboBox1.Text = "Cabeça" Then
            dortodas.Items.Clear()
            ' lvi is reassigned for each new row, and each SubItems.Add appends a column to the
            ' row added last. Here the row ends with four subitems after its text: F, +, VB, +.
            lvi = dortodas.Items.Add("Enxaqueca")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Nevralgia do trigêmeo")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor e rigidez na nuca")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor de cabeça")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor de cabeça frontal e temporal")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor em distensão na cabeça")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")
        End If
        ' Seven rows, each with a single code/sign pair.
        If ComboBox1.Text = "Tórax" Then
            dortodas.Items.Clear()
            lvi = dortodas.Items.Add("Dor torácia com taquipnéia, calor e escarro ferruginoso")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor torácica")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor dorsal alta")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor no coração")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor na axila e margem costal")
            lvi.SubItems.Add("VB")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor na axila")
            lvi.SubItems.Add("PC")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor no peito")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
        End If
        ' Nineteen rows. Most have one pair, but "Dor no abdome inferior" has four pairs and
        ' "Distensão abdominal" has two.
        If Me.ComboBox1.Text = "Abdominal" Then
            dortodas.Items.Clear()
            lvi = dortodas.Items.Add("Sensação de distensão e plenitude no hipocrôndrio")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor no epigástrio")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor surda no epigástrio")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            ' The description keeps its trailing space, so any exact comparison against this text
            ' must include it.
            lvi = dortodas.Items.Add("Sensação de plenitude no epigástrio ")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor e distensão epigástrica")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            ' Four pairs give eight added subitems. With the item text at index 0, SubItems.Count
            ' is 9 for this row.
            lvi = dortodas.Items.Add("Dor no abdome inferior")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor abdominal repentina")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor abdominal")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor ardente ao nível do estômago")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Gastrite")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Distensão gástrica dor e sensação de frio na região epigástrica")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Gastrite crônica")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Úlcera no estômago")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("-")
            ' Two pairs, BP + and TA +, so SubItems.Count is 5 for this row.
            lvi = dortodas.Items.Add("Distensão abdominal")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")
            lvi.SubItems.Add("TA")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor epigástrica que alivia com a pressão e calor")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dores e frio no ventre")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor no ventre sob as costelas")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor abdominal que se irradia até os testículos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor no abdome inferior e testículos")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
        End If
        ' Five rows, each with a single code/sign pair.
        If Me.ComboBox1.Text = "Membros" Then
            dortodas.Items.Clear()
            lvi = dortodas.Items.Add("Dor nos ombros e braços")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor nas pernas e joelhos")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor aguda nas articulações")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor no trajeto do meridiano do coração")
            lvi.SubItems.Add("C")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor nos braços e ombros ao caminhar")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
        End If
        ' Twelve rows, each with a single code/sign pair.
        If Me.ComboBox1.Text = "Coluna vertebral" Then
            dortodas.Items.Clear()
            lvi = dortodas.Items.Add("Rigidez no pescoço")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Torcicolo")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor aguda nas costas, lombar e na perna")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor lombar")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Lombalgia com sensação de frio")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Lombos e coluna frios e doloridos")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor ao longo do meridiano do triplo aquecedor")
            lvi.SubItems.Add("TA")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Lombalgia com sensação de estar sentado na água com o corpo pesado")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Lombalgia em agulhada, fixa, início repentino, contínua e com rigidez")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Lombalgia com dor surda e contínua")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor e ardor nas costas")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Lombalgia tipo plenitude, agravada pelo frio e umidade e aliviada pelo calor")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("-")
        End If
        ' Fifteen rows, each with a single code/sign pair.
        If Me.ComboBox1.Text = "Outras dores" Then
            dortodas.Items.Clear()
            lvi = dortodas.Items.Add("Reumatismo cuja as dores imigram")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor em tração (espasmo e breve)")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor nos órgãos genitais")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor nos músculos com sensação quente na pele")
            lvi.SubItems.Add("E")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor articular migratória")
            lvi.SubItems.Add("F")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor resistente (fixa e forte)")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor com edema e parestesia")
            lvi.SubItems.Add("BP")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor cutânea")
            lvi.SubItems.Add("P")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Anus ardente")
            lvi.SubItems.Add("IG")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dor na uretra")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Dores aliviadas por pressão")
            lvi.SubItems.Add("ID")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Dor durante micção")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Prostatite")
            lvi.SubItems.Add("B")
            lvi.SubItems.Add("+")
            lvi = dortodas.Items.Add("Gota")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("-")
            lvi = dortodas.Items.Add("Frio e dores localizadas")
            lvi.SubItems.Add("R")
            lvi.SubItems.Add("+")
        End If
    End Sub
    Private Sub ComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
End Class
