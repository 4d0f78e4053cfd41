' Implements a rich-text editor form around the RichTextBox Ed, with menu and toolbar handlers
' that open, save, print and format its content. The main Open commands send a chosen file, by its
' extension, to separate modal viewers (textoConsulta for .txt and .rtf, texto for .htm and
' .html). The Open button loads into Ed itself, and the save commands write Ed to the shared path
' editando or to a chosen file. Formatting handlers change Ed's selection font, alignment, bullets
' and indents, and clicadu reads those back into the toolbar's checked states and font combo
' boxes. Printing runs through PrintDocument1, with checkPrint carrying the character position
' from page to page.
Imports System.IO
Imports RichTextBoxPrintCtrl

Public Class criandoED

  ''' <summary>
  ''' Path of the last file opened through the Open toolbar button; only OpenToolStripButton_Click
  ''' assigns it.
  ''' </summary>
  Private nomi As String


  ''' <summary>
  ''' Resets the print position before each print job, so a second print or a preview starts from
  ''' the first character instead of where the last job ended.
  ''' </summary>
  Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
    checkPrint = 0
  End Sub

  Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

    ' Ed.Print renders characters from checkPrint up to TextLength onto this page and returns the
    ' position it reached, which becomes the start of the next page.
    checkPrint = Ed.Print(checkPrint, Ed.TextLength, e)

    ' More pages are requested until the returned position reaches the end of the text. Example:
    ' 5000 characters with 2100 fitting on page one gives 2100 < 5000, so a second page is
    ' requested.
    If checkPrint < Ed.TextLength Then
      e.HasMorePages = True
    Else
      e.HasMorePages = False
    End If

  End Sub

  'Font Setup
  Dim F As Drawing.Font
  Dim leitor As StringReader
  Dim furinho
  Private WithEvents pdoc As New Printing.PrintDocument

  ''' <summary>
  ''' Character index of the next character to print, shared between BeginPrint and PrintPage.
  ''' </summary>
  Private checkPrint As Integer

  ''' <summary>
  ''' Only ever incremented, so window numbers keep rising after child windows are closed.
  ''' </summary>
  Private m_ChildFormNumber As Integer = 0
  Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click
    Dim ChildForm As New System.Windows.Forms.Form

    ChildForm.MdiParent = Me

    m_ChildFormNumber += 1
    ChildForm.Text = "Window " & m_ChildFormNumber

    ChildForm.Show()
  End Sub

#Region "opcao Arquivo"

  ''' <summary>
  ''' Opens a file in a separate modal viewer chosen by its extension, leaving Ed untouched.
  ''' </summary>
  Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click
    On Error Resume Next
    On Error Resume Next
    LimparClipboard()
    Dim sOpenFileName As String
    Dim OpenRich As New OpenFileDialog
    OpenRich.Title = "Abrir Arquivo"
    OpenRich.InitialDirectory = "C:\"
    OpenRich.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt|Htm Documents *.htm|*.htm|Html Documents *.html|*.html"
    OpenRich.ShowDialog()
    ' The last four characters pick the viewer. Example: "report.html" gives "HTML" and
    ' "notes.txt" gives ".TXT". If the dialog is cancelled, FileName is empty, Substring raises,
    ' the error is skipped, and sOpenFileName stays Nothing, so no case matches and nothing opens.
    sOpenFileName = OpenRich.FileName.Substring(OpenRich.FileName.Length - 4).ToUpper

    Select Case sOpenFileName

      Case ".TXT"
        Dim edita As New textoConsulta
        edita.textor.LoadFile(OpenRich.FileName, RichTextBoxStreamType.PlainText)
        edita.ShowDialog()
      Case ".RTF"
        Dim edita As New textoConsulta
        edita.textor.LoadFile(OpenRich.FileName, RichTextBoxStreamType.RichText)
        edita.ShowDialog()
      ' A ".html" name yields "HTML" with no dot, because only four characters are taken.
      Case "HTML"
        Dim editar As New texto
        editar.textos.Navigate(OpenRich.FileName)
        editar.ShowDialog()
      Case ".HTM"
        Dim editar As New texto
        editar.textos.Navigate(OpenRich.FileName)
        editar.ShowDialog()

    End Select

  End Sub

#End Region


#Region "Opcao Edit "

  Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
    On Error Resume Next
    Dim SaveRich As New SaveFileDialog
    SaveRich.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt"
    If SaveRich.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      Dim sevar = SaveRich.FileName
      ' FilterIndex is 1-based and follows the filter string's order (1 = rtf, 2 = txt).
      ' TipoPeloFiltro turns it into the stream type that SaveFile writes.
      Ed.SaveFile(sevar, TipoPeloFiltro(SaveRich.FilterIndex))
    End If
  End Sub


  Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
    On Error Resume Next
    ' Empties the clipboard and the editor before the form closes.
    LimparClipboard()
    Ed.Clear()
    Me.Close()
  End Sub


  Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
    On Error Resume Next
    LimparClipboard()
    Ed.Cut()
    Ed.Focus()
  End Sub

  Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
    On Error Resume Next
    LimparClipboard()
    Ed.Copy()
    Ed.Focus()
  End Sub

  Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
    On Error Resume Next
    Ed.Paste()

    Ed.Focus()
  End Sub


  Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' Closes every MDI child of this form. The For Each walks the MdiChildren array taken when the
    ' loop starts.
    For Each ChildForm As Form In Me.MdiChildren
      ChildForm.Close()
    Next
  End Sub

  Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
    On Error Resume Next
    LimparClipboard()
    ' Err is cleared first so the check below sees only an error raised by SaveFile, not one left
    ' over from LimparClipboard.
    Err.Clear()
    ' Always writes RTF to the shared path editando, whatever format the file had when it was
    ' opened.
    Ed.SaveFile(editando, RichTextBoxStreamType.RichText)
    If Err.Number <> 0 Then
      MsgBox(Err.Description)
    End If
  End Sub

  Private Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

#End Region

#Region "Opçao View "
  Private Sub Cor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' Reuses the color dialog handler, then assigns CD.Color again. CD.Color holds either the
    ' picked color or the selection color read when the dialog opened, so a cancelled dialog
    ' leaves the color as it was.
    Font_color_Click(sender, e)
    Ed.SelectionColor = CD.Color

  End Sub

  Private Sub Font_color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cor.Click
    On Error Resume Next
    ' Preloads the dialog with the current selection color so it opens on that color.
    CD.Color = Ed.SelectionColor
    If CD.ShowDialog() = Windows.Forms.DialogResult.OK Then
      Ed.SelectionColor = CD.Color
    End If
  End Sub

  Private Sub font_col()
    On Error Resume Next
    CD.Color = Ed.SelectionColor
  End Sub

  Private Sub fonte_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fonte.Click
    On Error Resume Next
    ' SelectionFont is Nothing when the selection mixes fonts. The dialog is then given Nothing,
    ' which resets it to its default font.
    If Me.Ed.SelectionFont IsNot Nothing Then
      Me.FontDialog1.Font = Me.Ed.SelectionFont
    Else
      Me.FontDialog1.Font = Nothing
    End If
    FontDialog1.ShowApply = True

    If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
      Me.Ed.SelectionFont = Me.FontDialog1.Font
    End If
  End Sub
#End Region

  Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
    On Error Resume Next
    LimparClipboard()
    Err.Clear()
    Ed.SaveFile(editando, RichTextBoxStreamType.RichText)
    If Err.Number <> 0 Then
      MsgBox(Err.Description)
    Else
      ' On success, shows the path that was written.
      MsgBox(editando)
    End If
  End Sub

  Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
    On Error Resume Next
    Dim OpenRich As New OpenFileDialog
    OpenRich.Title = "Abrir Arquivo"

    OpenRich.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt"
    If OpenRich.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
      Dim Abrir = OpenRich.FileName
      ' The title and nomi are set before LoadFile, so they change even if loading fails.
      Me.nomi = Abrir
      Me.Text = Abrir
      ' Loads the file into Ed itself, using the stream type that TipoPeloFiltro gives for the
      ' chosen filter entry (1 = rtf, 2 = txt).
      Ed.LoadFile(Abrir.ToString, TipoPeloFiltro(OpenRich.FilterIndex))

    End If

  End Sub

  Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
    On Error Resume Next
    Ed.SelectAll()

    Ed.Focus()
  End Sub

  Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
    On Error Resume Next
    Ed.Undo()
    Ed.Focus()
  End Sub

  Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
    On Error Resume Next
    Ed.Redo()
    Ed.Focus()
  End Sub

  Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

    If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
      PrintDocument1.Print()
    End If

  End Sub

  ''' <summary>
  ''' The key, click and text-change handlers all funnel into clicadu so the toolbar follows the
  ''' caret.
  ''' </summary>
  Private Sub Ed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    clicadu()
  End Sub

  Private Sub Ed_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    clicadu()
  End Sub

  Private Sub Ed_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    clicadu()
  End Sub

  Private Sub Ed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    clicadu()
  End Sub

  ''' <summary>
  ''' Mirrors the current selection's formatting onto the toolbar: style toggles, alignment buttons,
  ''' bullet and indent state, and the font name and size boxes. When the selection mixes fonts,
  ''' SelectionFont is Nothing, and the errors that raises are absorbed by On Error Resume Next.
  ''' </summary>
  Private Sub clicadu()
    On Error Resume Next
    If Ed.SelectionFont.Bold Then
      Me.negrito.Checked = True
    Else
      Me.negrito.Checked = False
    End If
    If Ed.SelectionFont.Italic Then
      Me.italico.Checked = True
    Else
      Me.italico.Checked = False
    End If
    If Ed.SelectionFont.Underline Then
      Me.sublinhado.Checked = True
    Else
      Me.sublinhado.Checked = False
    End If
    If Ed.SelectionAlignment = HorizontalAlignment.Center Then
      Me.ToolStripButton5.Checked = True
    Else
      Me.ToolStripButton5.Checked = False
    End If
    If Ed.SelectionAlignment = HorizontalAlignment.Left Then
      Me.ToolStripButton4.Checked = True
    Else
      Me.ToolStripButton4.Checked = False
    End If
    If Ed.SelectionAlignment = HorizontalAlignment.Right Then
      Me.ToolStripButton6.Checked = True
    Else
      Me.ToolStripButton6.Checked = False
    End If

    If Ed.SelectionBullet Then
      Me.bullet.Checked = True
    Else
      Me.bullet.Checked = False
    End If

    ' The 15-pixel threshold matches the step used by tabmais and tabmenos, so the pulo button
    ' shows checked after at least one indent step.
    If Ed.SelectionIndent >= 15 Then
      Me.pulo.Checked = True
    Else
      Me.pulo.Checked = False
    End If
    ' A font not yet in the list, for example one that came from a loaded RTF, is added so the
    ' combo box can show its name.
    If Not C_PoliceBox.Items.Contains(Ed.SelectionFont.Name) Then
      C_PoliceBox.Items.Add(Ed.SelectionFont.Name)
    End If


    C_PoliceBox.Text = Ed.SelectionFont.Name
    C_SizeBox.Text = Ed.SelectionFont.Size
  End Sub

  Private Sub ToolStripButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
    On Error Resume Next
    Ed.SelectionAlignment = HorizontalAlignment.Left
  End Sub

  Private Sub ToolStripButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
    On Error Resume Next
    Ed.SelectionAlignment = HorizontalAlignment.Center
  End Sub

  Private Sub ToolStripButton6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
    On Error Resume Next
    Ed.SelectionAlignment = HorizontalAlignment.Right
  End Sub

  Private Sub procurar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles procurar.Click
    On Error Resume Next
    Dim Retour As String
    ' InputBox returns an empty string both for empty input and for Cancel, so both leave through
    ' the check below.
    Retour = InputBox("Digite o que Procurar", "Procura")

    If Retour = "" Then
      Exit Sub
    End If

    ' Find searches the whole text and selects the first match, so repeating the same search lands
    ' on the same match. The returned index is ignored.
    Ed.Find(Retour)
  End Sub

  Private Sub visualiza()

  End Sub

  Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
    PrintPreviewDialog1.ShowDialog()
  End Sub

  ''' <summary>
  ''' Tells whether a font family name is installed. GDI+ substitutes another family when the name
  ''' is unknown, so the created font's name only matches the request when the family really exists.
  ''' The comparison ignores case, so "arial" matches "Arial".
  ''' </summary>
  Private Function is_font(ByVal obj As String) As Boolean
    Try
      Using testFont As Font = New Font(obj, 8, FontStyle.Regular, GraphicsUnit.Document, 0)
        If testFont.Name.ToLower = obj.ToLower Then
          Return True
        End If
      End Using
    Catch ex As Exception
      ' Any failure while building the test font counts as not a font.
      Return False
    End Try
    Return False
  End Function

  Private Sub ToolStripComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_PoliceBox.Click

  End Sub
  Private Sub C_PoliceBox_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles C_PoliceBox.DragDrop

  End Sub

  Private Sub C_PoliceBox_SelectedIndexChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_PoliceBox.SelectedIndexChanged
    On Error Resume Next
    Dim font_name As String = Me.C_PoliceBox.Text
    If is_font(font_name) Then
      ' Keeps the selection's size, style, unit and character set and changes only the family.
      ' Names that fail is_font are ignored.
      Ed.SelectionFont = New Font(font_name, Ed.SelectionFont.Size, Ed.SelectionFont.Style, Ed.SelectionFont.Unit, Ed.SelectionFont.GdiCharSet)
    End If

    Ed.Focus()
  End Sub

  Private Sub bullet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bullet.Click
    On Error Resume Next
    If Not Ed.SelectionBullet Then
      Ed.SelectionBullet = True

    Else
      Ed.SelectionBullet = False
    End If
    ' The button's checked state is re-read from Ed rather than set directly, so it reflects what
    ' the control actually applied.
    bullet.Checked = Ed.SelectionBullet

  End Sub

  Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pulo.Click
    On Error Resume Next
    ' The pulo button clears the left indent entirely instead of stepping it back.
    Ed.SelectionIndent = 0
  End Sub

  Private Sub tabmais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabmais.Click
    On Error Resume Next
    Ed.SelectionIndent += 15
  End Sub

  Private Sub tabmenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabmenos.Click
    On Error Resume Next
    ' Steps down only while at least 15 remain, so the indent never goes negative. Example: 30 →
    ' 15 → 0, and a further click leaves 0.
    If Ed.SelectionIndent >= 15 Then
      Ed.SelectionIndent -= 15
    End If
  End Sub

  Private Sub bulletmenos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bulletmenos.Click
    On Error Resume Next
    ' Decreases only when the result stays at 1 or more. Example: 16 → 1, while 15 stays 15
    ' because 0 fails the test.
    If Ed.BulletIndent - 15 >= 1 Then
      Ed.BulletIndent -= 15
    End If
  End Sub

  Private Sub bulletmais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bulletmais.Click
    On Error Resume Next
    Ed.BulletIndent += 15

  End Sub

  ''' <summary>
  ''' Toggles bold. New Font(prototype, style) replaces the whole style, so each branch rebuilds the
  ''' other two flags (italic, underline) alongside the new bold state. Example: Bold+Italic becomes
  ''' Italic, and Underline becomes Bold+Underline. A Strikeout flag is not carried into the new
  ''' font.
  ''' </summary>
  Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles negrito.Click
    On Error Resume Next
    Dim myfont As Font = Ed.SelectionFont
    If myfont.Bold Then
      negrito.Checked = Ed.SelectionFont.Bold
      If myfont.Underline And Not myfont.Italic Then
        myfont = New Font(myfont, FontStyle.Underline)
      ElseIf myfont.Italic And Not myfont.Underline Then
        myfont = New Font(myfont, FontStyle.Italic)
      ElseIf myfont.Italic And myfont.Underline Then
        myfont = New Font(myfont, FontStyle.Italic Or FontStyle.Underline)
      Else
        myfont = New Font(myfont, FontStyle.Regular)
      End If

    Else
      If myfont.Underline And Not myfont.Italic Then

        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Underline)
      ElseIf myfont.Italic And Not myfont.Underline Then

        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Italic)
      ElseIf myfont.Italic And myfont.Underline Then

        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
      Else

        myfont = New Font(myfont, FontStyle.Bold)
      End If
    End If
    ' The button's checked state is taken from the font just built, so it matches what is applied
    ' to Ed on the next line.
    Me.negrito.Checked = myfont.Bold
    Ed.SelectionFont = myfont
  End Sub

  ''' <summary>
  ''' Toggles italic in the same way as the bold handler, rebuilding bold and underline around it.
  ''' Example: Italic+Underline becomes Underline, and Bold becomes Bold+Italic.
  ''' </summary>
  Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles italico.Click
    On Error Resume Next
    Dim myfont As Font = Ed.SelectionFont
    If myfont.Italic Then

      If myfont.Underline And Not myfont.Bold Then
        myfont = New Font(myfont, FontStyle.Underline)
      ElseIf myfont.Bold And Not myfont.Underline Then
        myfont = New Font(myfont, FontStyle.Bold)
      ElseIf myfont.Bold And myfont.Underline Then
        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Underline)
      Else
        myfont = New Font(myfont, FontStyle.Regular)
      End If
    Else
      If myfont.Underline And Not myfont.Bold Then

        myfont = New Font(myfont, FontStyle.Italic Or FontStyle.Underline)
      ElseIf myfont.Bold And Not myfont.Underline Then

        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Italic)
      ElseIf myfont.Bold And myfont.Underline Then

        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
      Else

        myfont = New Font(myfont, FontStyle.Italic)
      End If
    End If
    italico.Checked = myfont.Italic
    Ed.SelectionFont = myfont
  End Sub

  ''' <summary>
  ''' Toggles underline, rebuilding bold and italic around it. Example: Bold+Italic+Underline
  ''' becomes Bold+Italic, and Regular becomes Underline.
  ''' </summary>
  Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sublinhado.Click
    On Error Resume Next
    Dim myfont As Font = Ed.SelectionFont

    If myfont.Underline Then

      If myfont.Bold And Not myfont.Italic Then
        myfont = New Font(myfont, FontStyle.Bold)
      ElseIf myfont.Italic And Not myfont.Bold Then
        myfont = New Font(myfont, FontStyle.Italic)
      ElseIf myfont.Italic And myfont.Bold Then
        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Italic)
      Else
        myfont = New Font(myfont, FontStyle.Regular)
      End If

    Else
      If myfont.Bold And Not myfont.Italic Then

        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Underline)
      ElseIf myfont.Italic And Not myfont.Bold Then

        myfont = New Font(myfont, FontStyle.Italic Or FontStyle.Underline)
      ElseIf myfont.Italic And myfont.Bold Then

        myfont = New Font(myfont, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
      Else
        myfont = New Font(myfont, FontStyle.Underline)
      End If
    End If
    Me.sublinhado.Checked = myfont.Underline
    Ed.SelectionFont = myfont
  End Sub


  Private Sub C_SizeBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_SizeBox.Click

  End Sub

  Private Sub C_SizeBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C_SizeBox.KeyDown

  End Sub

  Private Sub C_SizeBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_SizeBox.SelectedIndexChanged
    On Error Resume Next
    ' CSng parses the typed or chosen size, so "12" gives 12.0. Non-numeric text raises, the error
    ' is skipped, and the font stays as it was. Name, style, unit and character set are kept.
    Ed.SelectionFont = New Font(Ed.SelectionFont.Name, CSng(C_SizeBox.Text), Ed.SelectionFont.Style, Ed.SelectionFont.Unit, Ed.SelectionFont.GdiCharSet)
    Ed.Focus()
  End Sub

  Private Sub fundo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fundo.Click
    On Error Resume Next
    ' Preloads the dialog with the selection's background color, so a cancelled dialog changes
    ' nothing.
    CD.Color = Ed.SelectionBackColor
    If CD.ShowDialog() = Windows.Forms.DialogResult.OK Then
      Ed.SelectionBackColor = CD.Color
    End If
    Ed.Focus()
  End Sub

  Private Sub criando_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' The title is built from the shared value quitovendo when the form loads.
    Me.Text = "FENLALOR Editor - " & quitovendo
  End Sub

  Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click

  End Sub
  Private Sub MatériaCriadaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatériaCriadaToolStripMenuItem.Click
    ' Clearing file_name1 first means a path left from an earlier pick is not reopened if the
    ' chooser closes without setting a new one.
    file_name1 = ""
    LimparClipboard()

    Dim eescolha As New EscolherMateria
    eescolha.ShowDialog()

    If file_name1 <> "" Then
      Dim tt As New textoConsulta
      ' Whatever path the chooser left in file_name1 is read as RTF into a modal viewer, not into
      ' Ed.
      tt.textor.LoadFile(file_name1, RichTextBoxStreamType.RichText)
      tt.ShowDialog()

    End If

  End Sub
  Private Sub YinYangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YinYangToolStripMenuItem.Click
    ' Same pattern as the menu item above but with the escolher chooser: clear the shared path,
    ' show the chooser, then open its result as RTF if one was set.
    file_name1 = ""
    LimparClipboard()

    Dim eescolha As New escolher
    eescolha.ShowDialog()

    If file_name1 <> "" Then
      Dim tt As New textoConsulta
      tt.textor.LoadFile(file_name1, RichTextBoxStreamType.RichText)
      tt.ShowDialog()
    End If
  End Sub

  Private Sub ToolStrip_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip.ItemClicked

  End Sub

  Private Sub PrintPreviewToolStripButton_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
    PrintPreviewDialog1.ShowDialog()

  End Sub

  Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click

    If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
      PrintDocument1.Print()
    End If
  End Sub

  Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
    ' Opens the page setup dialog. Its settings affect printing through whatever document the
    ' dialog is bound to.
    PageSetupDialog1.ShowDialog()
  End Sub


  Private Sub DesfazerCtrlZToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesfazerCtrlZToolStripMenuItem.Click
    On Error Resume Next
    Ed.Undo()
    Ed.Focus()
  End Sub

  Private Sub ColarCtrlVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColarCtrlVToolStripMenuItem.Click
    On Error Resume Next
    Ed.Paste()
    Ed.Focus()
  End Sub

  Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
    On Error Resume Next
    Ed.Copy()
    Ed.Focus()
  End Sub

  ''' <summary>
  ''' Uses the same extension-based routing as OpenFile, including the four-character check that
  ''' maps ".html" to "HTML" and the no-op when the dialog is cancelled.
  ''' </summary>
  Private Sub EdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdToolStripMenuItem.Click
    On Error Resume Next
    LimparClipboard()
    Dim sOpenFileName As String
    Dim OpenRich As New OpenFileDialog
    OpenRich.Title = "Abrir Arquivo"
    OpenRich.InitialDirectory = "C:\"
    OpenRich.Filter = "Rich Text Format *.rtf|*.rtf|Text Documents *.txt|*.txt|Htm Documents *.htm|*.htm|Html Documents *.html|*.html"
    OpenRich.ShowDialog()
    sOpenFileName = OpenRich.FileName.Substring(OpenRich.FileName.Length - 4).ToUpper

    Select Case sOpenFileName

      Case ".TXT"
        Dim edita As New textoConsulta
        edita.textor.LoadFile(OpenRich.FileName, RichTextBoxStreamType.PlainText)
        edita.ShowDialog()
      Case ".RTF"
        Dim edita As New textoConsulta
        edita.textor.LoadFile(OpenRich.FileName, RichTextBoxStreamType.RichText)
        edita.ShowDialog()
      Case "HTML"
        Dim editar As New texto
        editar.textos.Navigate(OpenRich.FileName)
        editar.ShowDialog()
      Case ".HTM"
        Dim editar As New texto
        editar.textos.Navigate(OpenRich.FileName)
        editar.ShowDialog()

    End Select

  End Sub

End Class
