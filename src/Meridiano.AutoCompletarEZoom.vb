' Backs the Meridiano form with type-ahead completion for COMBO1, handlers that call
' LimparClipboard on many form events, and buttons that open modal viewers. Picture buttons give
' one of FIGURADERMATOMO, FIGURANERVO or agulha's image to a new zoom form's figurazoom. Text
' buttons put rtbdoc or sobremeridiano text into a new textoPonto form's textor at zoom factor 2.
' Each viewer is created on the click, shown with ShowDialog, then disposed, so nothing carries
' over between clicks. The Handles clauses, not the method names, decide which control runs which
' handler.
Imports System.Data.SqlClient
Imports CloudToolkitN6

Partial Public Class Meridiano
    Inherits System.Windows.Forms.Form

#Region "Funcões"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works on COMBO1. It predicts the text the combo will hold after this key, finds the first
    ''' list item starting with it through FindString, and selects that item with the completed tail
    ''' highlighted so the next key overwrites it.
    ''' </summary>
    Public Sub AutoComplete2(ByRef cb As System.Byte, ByVal e As System.Windows.Forms.KeyPressEventArgs, Optional ByVal blnLimitToList As Boolean = False)

        Dim strFind As System.String
        Dim intFoundIndex As System.Int32

        'handle backspaces
        If e.KeyChar = Chr(CInt(Keys.Back)) Then
            'check selection start for roll up of AutoComplete
            If COMBO1.SelectionStart <= 1 Then
                COMBO1.Text = ""
                Exit Sub
            End If

            ' With nothing selected, backspace drops the last character wherever the caret is,
            ' e.g. "Rim" becomes "Ri".
            If COMBO1.SelectionLength = 0 Then
                'set the length of the selection to be rolled back
                strFind = COMBO1.Text.Substring(0, COMBO1.Text.Length - 1)
            Else
                ' With a completed tail selected, the tail and the character before it go: caret 3
                ' in "Pulmão" gives "Pu".
                strFind = COMBO1.Text.Substring(0, COMBO1.SelectionStart - 1)
            End If
        Else
            ' A typed key is inserted at the caret when nothing is selected.
            If COMBO1.SelectionLength = 0 Then
                'insert new character at the caret in combo box .text
                strFind = COMBO1.Text.Insert(COMBO1.SelectionStart, e.KeyChar.ToString())
            Else
                ' With a selection, the key replaces everything from the caret on: "Pulmão" with
                ' "lmão" selected and key "l" gives "Pul".
                strFind = COMBO1.Text.Substring(0, COMBO1.SelectionStart) & e.KeyChar
            End If
        End If

        intFoundIndex = -1
        'find index of match if any
        intFoundIndex = COMBO1.FindString(strFind)
        ' On a match, setting SelectedIndex loads the item's full text; the caret is then placed
        ' after the typed part and the rest is highlighted, e.g. "Pul" in "Pulmão" highlights
        ' "mão".
        If intFoundIndex <> -1 Then
            'select current match in combobox dropdown list
            COMBO1.SelectedText = ""
            COMBO1.SelectedIndex = intFoundIndex
            COMBO1.SelectionStart = strFind.Length
            COMBO1.SelectionLength = COMBO1.Text.Length
            ' The text is already set, so the key is marked handled to keep the control from
            ' inserting it again.
            e.Handled = True
        Else
            ' No match: with blnLimitToList the key is discarded and the text stays as it was;
            ' otherwise the control applies the key, including a normal backspace.
            If blnLimitToList = True Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        End If

    End Sub
#End Region

#Region "limpa buraco"
    Private Sub Meridianos_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly, so LimparClipboard runs many times while the pointer moves over
    ''' the form.
    ''' </summary>
    Private Sub Meridianos_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        LimparClipboard()
    End Sub

    Private Sub Meridianos_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()
    End Sub

    Private Sub Meridianos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LimparClipboard()
    End Sub

    Private Sub Meridianos_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        LimparClipboard()
    End Sub

    Private Sub Meridianos_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        LimparClipboard()
    End Sub

    Private Sub Meridianos_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()
    End Sub

    Private Sub Meridianos_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        LimparClipboard()
    End Sub

    Private Sub Meridianos_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        LimparClipboard()
    End Sub

    Private Sub Meridianos_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        LimparClipboard()
    End Sub

    Private Sub Meridianos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        LimparClipboard()
    End Sub
#End Region

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Hands FIGURADERMATOMO's image to a fresh zoom form and shows it modally.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim figuras As String
        Dim z As New zoom

        ' Reading FIGURADERMATOMO.Image.ToString needs that picture to hold an image before the
        ' viewer opens.
        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = FIGURADERMATOMO.Image
        z.ShowDialog()
        ' A form shown with ShowDialog is only hidden when it closes, so it is disposed here to
        ' release its resources.
        z.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim figuras As String
        Dim z As New zoom

        ' The FIGURADERMATOMO read here applies even though FIGURANERVO is the picture being
        ' shown.
        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = FIGURANERVO.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim figuras As String
        Dim z As New zoom

        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = agulha.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim texto As New textoPonto
        ' Setting 1.0 first and then adding 1 makes the viewer always open at 2.0, whatever factor
        ' it starts with.
        texto.textor.ZoomFactor = 1.0
        texto.textor.ZoomFactor += 1
        texto.textor.Text = rtbdoc.Text.ToString


        texto.ShowDialog()
        texto.Dispose()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim texto As New textoPonto
        texto.textor.ZoomFactor = 1.0
        texto.textor.ZoomFactor += 1
        texto.textor.Text = sobremeridiano.Text.ToString


        texto.ShowDialog()
        texto.Dispose()
    End Sub

    ''' <summary>
    ''' Same as Button2_Click; no Handles clause connects it here.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim figuras As String
        Dim z As New zoom

        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = FIGURADERMATOMO.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim figuras As String


        Dim z As New zoom

        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = FIGURANERVO.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim texto As New textoPonto
        texto.textor.ZoomFactor = 1.0
        texto.textor.ZoomFactor += 1
        texto.textor.Text = rtbdoc.Text.ToString

        texto.ShowDialog()
        texto.Dispose()
    End Sub

    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim figuras As String
        Dim z As New zoom

        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = agulha.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim texto As New textoPonto
        texto.textor.ZoomFactor = 1.0
        texto.textor.ZoomFactor += 1
        texto.textor.Text = sobremeridiano.Text.ToString

        texto.ShowDialog()
        texto.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a new Medidas dialog modally and disposes it after it closes.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim s As New Medidas

        s.ShowDialog()
        s.Dispose()
    End Sub

    ''' <summary>
    ''' Same dialog flow as CloudStartMenuButton1_Click_1, wired to KryptonButton2.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Dim s As New Medidas

        s.ShowDialog()
        s.Dispose()
    End Sub

#Region "Motor de busca no Textbox"
    ''' <summary>
    ''' Runs for Button2 and shows FIGURADERMATOMO's image.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim figuras As String
        Dim z As New zoom

        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = FIGURADERMATOMO.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for Button3 and shows FIGURANERVO's image.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim figuras As String
        Dim z As New zoom

        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = FIGURANERVO.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for Button5 and shows rtbdoc's text at zoom factor 2.
    ''' </summary>
    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim texto As New textoPonto
        texto.textor.ZoomFactor = 1.0
        texto.textor.ZoomFactor += 1
        texto.textor.Text = rtbdoc.Text.ToString

        texto.ShowDialog()
        texto.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for Button4 and shows agulha's image.
    ''' </summary>
    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim figuras As String
        Dim z As New zoom

        figuras = FIGURADERMATOMO.Image.ToString

        z.figurazoom.Image = agulha.Image
        z.ShowDialog()
        z.Dispose()
    End Sub

    ''' <summary>
    ''' Runs for Button6 and shows sobremeridiano's text at zoom factor 2.
    ''' </summary>
    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim texto As New textoPonto
        texto.textor.ZoomFactor = 1.0
        texto.textor.ZoomFactor += 1
        texto.textor.Text = sobremeridiano.Text.ToString

        texto.ShowDialog()
        texto.Dispose()
    End Sub

#End Region

End Class
