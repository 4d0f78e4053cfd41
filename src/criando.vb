''' <summary>
''' Wraps a RichTextBox named Ed in an editor window with file, clipboard, formatting, indentation,
''' search and printing commands, most of them guarded by On Error Resume Next so a failing step is
''' skipped instead of raising. Files are opened and saved as RTF or plain text according to the
''' chosen dialog filter. Toolbar and menu handlers change Ed's selection, and clicadu runs after
''' every key, click and text change to copy the selection's font, alignment, bullet and indent
''' state back onto the toggle buttons and combo boxes. Printing and preview hand the PD,
''' PrintDocument1 and PrintPreview dialogs the current document, and leitor is rebuilt from Ed.Rtf
''' before some of them run.
''' </summary>
Public Class criando
    ''' <summary>
    ''' Full path of the last file opened through either open command; saving does not read it.
    ''' </summary>
    Private nomi As String
    Private F As Font
    ''' <summary>
    ''' Reader over a snapshot of Ed.Rtf, replaced before preview and before the toolbar print so
    ''' each run reads from the start of the current text.
    ''' </summary>
    Private leitor As IO.StringReader
    Private furinho As Object

    Private WithEvents pdoc As New System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Only ever increases, so titles keep counting up after children close, e.g. the third New
    ''' gives "Window 3" even if the first two are gone.
    ''' </summary>
    Private m_ChildFormNumber As Integer = 0

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click
        ' Create a new instance of the form and make it the 
        ' MDI child of this form.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Setting MdiParent before Show makes the new window open inside this form's client area.
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber

        ChildForm.Show()
    End Sub


    ''' <summary>
    ''' The menu command and OpenToolStripButton_Click run the same steps, so a change to one should
    ''' be made to both.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        On Error Resume Next
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.Title = "Abrir Arquivo"
        ' Filter index 1 is the RTF entry and 2 the text entry; TipoPeloFiltro turns that index
        ' into the stream type for LoadFile, so reordering these entries changes how files are
        ' read.
        OpenFileDialog.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt"
        If OpenFileDialog.ShowDialog(Me) = DialogResult.OK Then
            Dim FileName As String
            FileName = OpenFileDialog.FileName
            nomi = FileName
            Me.Text = FileName
            ' LoadFile replaces Ed's whole content; an unreadable file is skipped silently by On
            ' Error Resume Next, leaving the title and nomi already pointing at the new path.
            Ed.LoadFile(FileName.ToString, TipoPeloFiltro(OpenFileDialog.FilterIndex))
        End If
    End Sub


    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        On Error Resume Next
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt"
        If SaveFileDialog.ShowDialog(Me) = DialogResult.OK Then
            Dim FileName As String
            FileName = SaveFileDialog.FileName
            ' Saves in the format of the chosen filter entry, not the file's extension, so a .txt
            ' name with the RTF entry still writes RTF.
            Ed.SaveFile(FileName, TipoPeloFiltro(SaveFileDialog.FilterIndex))
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Clearing first discards the text before the window closes, so no content survives a
        ' later reopen of the same form instance.
        Ed.Clear()
        Me.Close()
    End Sub
    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        On Error Resume Next
        Ed.Cut()
        Ed.Focus()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        On Error Resume Next
        Ed.Copy()
        Ed.Focus()
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        On Error Resume Next
        Ed.Paste()
        Ed.Focus()
    End Sub



    ''' <summary>
    ''' Closes every MDI child one by one; each child's own closing events still run.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Close all child forms of the parent.
        Dim ChildForm As System.Windows.Forms.Form
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub


    Private Sub SaveToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        On Error Resume Next
        ' Writes RTF to the path in editando with no dialog, and a failure is shown.
        Ed.SaveFile(editando, RichTextBoxStreamType.RichText)
        ' Err.Number stays 0 when SaveFile succeeded, so the message only appears on failure, e.g.
        ' a missing folder or a locked file.
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
    End Sub
    Private Sub PrintPreviewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        With PrintPreviewDialog1
            .Document = PD
            .ShowDialog()
        End With
    End Sub
    Private Sub Cor_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Font_color_Click already applies the colour on OK; on cancel CD.Color still holds the
        ' selection colour it was preset to, so the next line leaves the text unchanged.
        Font_color_Click(sender, e)
        Ed.SelectionColor = CD.Color
    End Sub

    Private Sub Font_color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cor.Click
        On Error Resume Next
        ' Presetting the dialog to the current selection colour makes it open on that colour, and
        ' cancel leaves the selection as it was.
        CD.Color = Ed.SelectionColor
        If CD.ShowDialog = DialogResult.OK Then
            Ed.SelectionColor = CD.Color
        End If

    End Sub


    Private Sub font_col()
        On Error Resume Next
        CD.Color = Ed.SelectionColor
    End Sub

    Private Sub fonte_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fonte.Click
        On Error Resume Next
        ' SelectionFont is Nothing when the selection mixes fonts, so the dialog falls back to its
        ' default font in that case.
        If Ed.SelectionFont IsNot Nothing Then
            FontDialog1.Font = Ed.SelectionFont
        Else
            FontDialog1.Font = Nothing
        End If

        FontDialog1.ShowApply = True
        ' Only OK assigns the font here; the Apply button shown by ShowApply has no handler in
        ' this class.
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            Ed.SelectionFont = FontDialog1.Font
        End If
    End Sub
    Private Sub SaveToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        On Error Resume Next
        ' Writes RTF to the path in editando with no dialog, and a failure is shown.
        Ed.SaveFile(editando, RichTextBoxStreamType.RichText)
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
    End Sub


    Private Sub OpenToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        On Error Resume Next
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.Title = "Abrir Arquivo"
        OpenFileDialog.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt"
        If OpenFileDialog.ShowDialog(Me) = DialogResult.OK Then
            Dim FileName As String
            FileName = OpenFileDialog.FileName
            nomi = FileName
            Me.Text = FileName
            Ed.LoadFile(FileName.ToString, TipoPeloFiltro(OpenFileDialog.FilterIndex))
        End If
    End Sub


    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        On Error Resume Next
        Ed.SelectAll()
        Ed.Focus()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        On Error Resume Next
        Ed.Undo()
        Ed.Focus()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        On Error Resume Next
        Ed.Redo()
        Ed.Focus()
    End Sub
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        On Error Resume Next

        ' PD is printed straight away to the default printer settings, with no print dialog.
        Me.PP.Document = PD
        Dim texto As String = Ed.Text
        PD.Print()
    End Sub

    Private Sub Ed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Ed.KeyDown
        ' Key, keypress, mouse click and text change all refresh the toolbar so it follows the
        ' caret and the selection.
        clicadu()
    End Sub

    Private Sub Ed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ed.KeyPress
        clicadu()
    End Sub

    Private Sub Ed_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ed.MouseClick
        clicadu()
    End Sub

    Private Sub Ed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ed.TextChanged
        clicadu()
    End Sub
    ''' <summary>
    ''' Sets each toggle to match the current selection, so after moving into bold centred text the
    ''' bold and centre buttons show checked and the others unchecked.
    ''' </summary>
    Private Sub clicadu()
        On Error Resume Next
        ' The Nothing check keeps a mixed-font selection from failing here and shows it as not
        ' bold.
        If Ed.SelectionFont IsNot Nothing AndAlso Ed.SelectionFont.Bold Then
            negrito.Checked = True
        Else
            negrito.Checked = False
        End If

        If Ed.SelectionFont IsNot Nothing AndAlso Ed.SelectionFont.Italic Then
            italico.Checked = True
        Else
            italico.Checked = False
        End If

        If Ed.SelectionFont IsNot Nothing AndAlso Ed.SelectionFont.Underline Then
            sublinhado.Checked = True
        Else
            sublinhado.Checked = False
        End If
        If Ed.SelectionAlignment = HorizontalAlignment.Center Then
            ToolStripButton5.Checked = True
        Else
            ToolStripButton5.Checked = False
        End If
        If Ed.SelectionAlignment = HorizontalAlignment.Left Then
            ToolStripButton4.Checked = True
        Else
            ToolStripButton4.Checked = False
        End If
        If Ed.SelectionAlignment = HorizontalAlignment.Right Then
            ToolStripButton6.Checked = True
        Else
            ToolStripButton6.Checked = False
        End If
        If Ed.SelectionBullet Then
            bullet.Checked = True
        Else
            bullet.Checked = False
        End If


        ' Any indent of 15 or more counts as indented, matching the 15-pixel steps of tabmais and
        ' tabmenos.
        If Ed.SelectionIndent >= 15 Then
            pulo.Checked = True
        Else
            pulo.Checked = False
        End If

        ' Contains returns a Boolean, and False compared with Nothing is True, so a font name not
        ' yet listed, e.g. one loaded from a file, is added before it is shown.
        If Me.C_PoliceBox.Items.Contains(Ed.SelectionFont.Name) = Nothing Then
            Me.C_PoliceBox.Items.Add(Ed.SelectionFont.Name)
        End If
        C_PoliceBox.Text = Ed.SelectionFont.Name
        ' Size is a Single shown as text, e.g. 10.5 appears as "10.5".
        C_SizeBox.Text = Ed.SelectionFont.Size

    End Sub

    Private Sub PrintPreviewToolStripButton_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
        Try

            ' Resets leitor to the start of the current RTF before the preview renders PD.
            Dim txt As String = Me.Ed.Rtf
            leitor = New IO.StringReader(txt)
            Dim previa As PrintPreviewDialog

            previa = New PrintPreviewDialog

            With previa
                .Document = PD
                .Text = "FENLALOR - Visualizando a impressão"
                .WindowState = FormWindowState.Maximized
                ' Zoom 1 shows the page at full size, and the maximised window gives it room.
                .PrintPreviewControl.Zoom = 1
                .FormBorderStyle = FormBorderStyle.Fixed3D
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Critical, "Erro na visualização da impressão")
        End Try


    End Sub

    Private Sub ToolStripButton4_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        On Error Resume Next
        Ed.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub ToolStripButton5_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        On Error Resume Next
        Ed.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub ToolStripButton6_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        On Error Resume Next
        Ed.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub procurar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles procurar.Click
        On Error Resume Next
        ' InputBox returns an empty string when the user cancels or enters nothing, which ends the
        ' search.
        Dim word As String = InputBox("Digite o que Procurar", "Procura")
        If word = "" Then Exit Sub
        ' Find searches the whole text and selects the first match; when there is none it returns
        ' -1 and the selection stays as it was.
        Ed.Find(word)
    End Sub
    ''' <summary>
    ''' Same preview as the toolbar button, but it does not rebuild leitor and keeps the dialog's
    ''' default border.
    ''' </summary>
    Private Sub visualiza()

        Try

            Dim txt As String = Ed.Rtf
            Dim previa As PrintPreviewDialog

            previa = New PrintPreviewDialog

            With previa
                .Document = PD
                .Text = "Visualizando a impressão"
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Critical, "Erro na visualização da impressão")
        End Try
    End Sub


    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        On Error Resume Next
        visualiza()
    End Sub


    ''' <summary>
    ''' A Font built from a name that is not installed falls back to another family, so comparing
    ''' names case-insensitively tells a real font from a substitute, e.g. "arial" matches "Arial"
    ''' when Arial is installed.
    ''' </summary>
    Private Function is_font(ByVal obj As String) As Boolean
        Try
            Using fonte As New Font(obj, 8, FontStyle.Regular, GraphicsUnit.Document, 0)
                If fonte.Name.ToLower = obj.ToLower Then
                    Return True
                End If
            End Using
        Catch ex As Exception
            ' A name the constructor rejects gives False; a mismatched name leaves the function
            ' without a Return, which also yields False.
            Return False
        End Try
    End Function
    Private Sub ToolStripComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_PoliceBox.Click

    End Sub


    Private Sub C_PoliceBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles C_PoliceBox.DragDrop

    End Sub

    Private Sub C_PoliceBox_SelectedIndexChanged1(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_PoliceBox.SelectedIndexChanged
        On Error Resume Next
        Dim fontName As String
        fontName = C_PoliceBox.Text
        If is_font(fontName) Then
            ' Keeps the current size, style, unit and character set and changes only the family; a
            ' mixed-font selection has no SelectionFont, and that failure is skipped by On Error
            ' Resume Next.
            Ed.SelectionFont = New Font(fontName, Ed.SelectionFont.Size, Ed.SelectionFont.Style, Ed.SelectionFont.Unit, Ed.SelectionFont.GdiCharSet)
        End If
        Ed.Focus()
    End Sub
    Private Sub bullet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bullet.Click
        On Error Resume Next
        ' Flips the bullet state of the selected paragraphs and then shows the new state on the
        ' button.
        If Ed.SelectionBullet = False Then
            Ed.SelectionBullet = True
        Else
            Ed.SelectionBullet = False
        End If
        bullet.Checked = Ed.SelectionBullet
    End Sub


    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pulo.Click
        On Error Resume Next

        ' Removes all left indent at once, whatever tabmais added.
        Ed.SelectionIndent = 0

    End Sub

    Private Sub tabmais_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabmais.Click
        On Error Resume Next
        ' Each press adds 15 pixels of left indent to the selected paragraphs.
        Ed.SelectionIndent += 15
    End Sub

    Private Sub tabmenos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabmenos.Click
        On Error Resume Next
        ' Stepping down only from 15 or more keeps the indent from going negative, e.g. 20 becomes
        ' 5 and 5 stays 5.
        If Ed.SelectionIndent >= 15 Then
            Ed.SelectionIndent -= 15
        End If
    End Sub


    Private Sub bulletmenos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bulletmenos.Click
        On Error Resume Next
        ' Only reduces when at least 1 pixel would remain, e.g. 16 becomes 1 while 15 stays 15.
        If Ed.BulletIndent - 15 >= 1 Then
            Ed.BulletIndent -= 15
        End If
    End Sub

    Private Sub bulletmais_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bulletmais.Click
        On Error Resume Next
        Ed.BulletIndent += 15
    End Sub

    ''' <summary>
    ''' Flips bold and keeps italic and underline as they were, e.g. bold+italic becomes italic and
    ''' underline becomes bold+underline; New Font(A, style) keeps A's family and size.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles negrito.Click
        On Error Resume Next
        Dim A As Font
        A = Ed.SelectionFont
        If A.Bold Then
            ' This value is overwritten further down by the state of the rebuilt font.
            negrito.Checked = Ed.SelectionFont.Bold
            If A.Underline And Not A.Italic Then
                A = New Font(A, FontStyle.Underline)
            ElseIf A.Italic And Not A.Underline Then
                A = New Font(A, FontStyle.Italic)
            ElseIf A.Italic And A.Underline Then
                A = New Font(A, FontStyle.Italic Or FontStyle.Underline)
            Else
                A = New Font(A, FontStyle.Regular)
            End If
        Else
            If A.Underline And Not A.Italic Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Underline)
            ElseIf A.Italic And Not A.Underline Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Italic)
            ElseIf A.Italic And A.Underline Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
            Else
                A = New Font(A, FontStyle.Bold)
            End If
        End If
        negrito.Checked = A.Bold

        Ed.SelectionFont = A

    End Sub

    ''' <summary>
    ''' Flips italic and keeps bold and underline, e.g. bold+underline becomes
    ''' bold+italic+underline.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles italico.Click
        On Error Resume Next
        Dim A As Font
        A = Ed.SelectionFont
        If A.Italic Then
            If A.Underline And Not A.Bold Then
                A = New Font(A, FontStyle.Underline)
            ElseIf A.Bold And Not A.Underline Then
                A = New Font(A, FontStyle.Bold)
            ElseIf A.Bold And A.Underline Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Underline)
            Else
                A = New Font(A, FontStyle.Regular)
            End If
        Else
            If A.Underline And Not A.Bold Then
                A = New Font(A, FontStyle.Italic Or FontStyle.Underline)
            ElseIf A.Bold And Not A.Underline Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Italic)
            ElseIf A.Bold And A.Underline Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
            Else
                A = New Font(A, FontStyle.Italic)
            End If
        End If
        italico.Checked = A.Italic

        Ed.SelectionFont = A
    End Sub

    ''' <summary>
    ''' Flips underline and keeps bold and italic, e.g. italic+underline becomes italic.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sublinhado.Click
        On Error Resume Next
        Dim A As Font
        A = Ed.SelectionFont
        If A.Underline Then
            If A.Bold And Not A.Italic Then
                A = New Font(A, FontStyle.Bold)
            ElseIf A.Italic And Not A.Bold Then
                A = New Font(A, FontStyle.Italic)
            ElseIf A.Italic And A.Bold Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Italic)
            Else
                A = New Font(A, FontStyle.Regular)
            End If

        Else
            If A.Bold And Not A.Italic Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Underline)
            ElseIf A.Italic And Not A.Bold Then
                A = New Font(A, FontStyle.Italic Or FontStyle.Underline)
            ElseIf A.Italic And A.Bold Then
                A = New Font(A, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
            Else
                A = New Font(A, FontStyle.Underline)
            End If
        End If
        sublinhado.Checked = A.Underline
        Ed.SelectionFont = A
    End Sub
    Private Sub C_SizeBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_SizeBox.Click

    End Sub

    Private Sub C_SizeBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C_SizeBox.KeyDown


    End Sub


    Private Sub C_SizeBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_SizeBox.SelectedIndexChanged
        On Error Resume Next
        ' The combo text is converted to a size number; text that is not a number fails and is
        ' skipped, so the font keeps its old size.
        Ed.SelectionFont = New Font(Ed.SelectionFont.Name, C_SizeBox.Text, Ed.SelectionFont.Style, Ed.SelectionFont.Unit, Ed.SelectionFont.GdiCharSet)
        Ed.Focus()
    End Sub
    Private Sub fundo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fundo.Click
        On Error Resume Next
        ' Presetting the dialog to the highlight colour means cancel leaves the background
        ' unchanged.
        CD.Color = Ed.SelectionBackColor
        If CD.ShowDialog = DialogResult.OK Then
            Ed.SelectionBackColor = CD.Color
        End If
        Ed.Focus()
    End Sub

    Private Sub PrintToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

        ' This path prints through PrintDocument1 after the user confirms the print dialog, unlike
        ' the menu command, which prints PD directly.
        Me.PrintDialog1.Document = PrintDocument1

        Dim txt As String
        txt = Ed.Rtf
        leitor = New IO.StringReader(txt)

        If Me.PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.Print()
        End If
    End Sub

    Private Sub criando_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title shows the product name followed by the value of quitovendo when the form
        ' loads.
        Me.Text = "FENLALOR Editor - " & quitovendo

    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click

    End Sub

    Private Sub MatériaCriadaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MatériaCriadaToolStripMenuItem.Click
        ' MsgBox returns MsgBoxResult, whose Yes value equals DialogResult.Yes, so the comparison
        ' below works on the Integer result.
        Dim resposta As Integer = MsgBox("Ao escolher uma Matéria seu texto atual será apagado, seguir?", MsgBoxStyle.YesNo, "FENLALOR - Escolher Matérias já Cadastradas para o editor")
        If resposta = DialogResult.Yes Then
            Dim verfm As EscolherMateria = New EscolherMateria
            ' The chooser is modal, so file_name1 is read only after it closes; an empty
            ' file_name1 leaves the current text in place.
            verfm.ShowDialog()
            If resposta = DialogResult.Yes Then If file_name1 <> "" Then Me.Ed.LoadFile(file_name1, RichTextBoxStreamType.RichText)
        End If
    End Sub

    Private Sub YinYangToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles YinYangToolStripMenuItem.Click
        Dim resposta As Integer = MsgBox("Ao escolher uma Matéria seu texto atual será apagado, seguir?", MsgBoxStyle.YesNo, "FENLALOR - Escolher Matérias já Cadastradas para o editor")
        If resposta = DialogResult.Yes Then
            ' Same flow as the matéria command but through the escolher chooser; the file is again
            ' loaded as RTF.
            Dim verfm As escolher = New escolher
            verfm.ShowDialog()
            If resposta = DialogResult.Yes Then If file_name1 <> "" Then Me.Ed.LoadFile(file_name1, RichTextBoxStreamType.RichText)
        End If
    End Sub

    Private Sub ToolStrip_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip.ItemClicked

    End Sub
End Class
