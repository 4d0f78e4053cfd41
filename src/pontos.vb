''' <summary>
''' Shows one acupuncture point across five tabs. Many form events clear the Clipboard, so anything
''' copied is erased as the user interacts with this window. Clipboard.Clear can throw
''' ExternalException if another process holds the clipboard, so each goes through LimparClipboard.
''' </summary>
Public Class Pontos


    ''' <summary>
    ''' Activated and Deactivate together clear the clipboard on both sides of a focus switch, so
    ''' text copied elsewhere is wiped on return and text copied here is wiped on leaving.
    ''' </summary>
    Private Sub pontos_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LimparClipboard()
    End Sub

    Private Sub pontos_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        LimparClipboard()
    End Sub


    ''' <summary>
    ''' Closing a window raises FormClosing and then FormClosed, so a close clears the clipboard
    ''' twice, and the FormClosing clear happens even when the close is later cancelled.
    ''' </summary>
    Private Sub pontos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LimparClipboard()
    End Sub

    Private Sub pontos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Invalidated is raised whenever any part of the form is marked for repaint, so this clear
    ''' runs very often while the window is in use.
    ''' </summary>
    Private Sub pontos_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        LimparClipboard()
    End Sub

    Private Sub pontos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        LimparClipboard()
    End Sub
    ''' <summary>
    ''' The only setup is a tooltip for the exit button; the tab contents come from the designer.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Balao.SetToolTip(saida, "Retornar")


    End Sub

    ''' <summary>
    ''' Close raises FormClosing and FormClosed, so leaving through this button also clears the
    ''' clipboard.
    ''' </summary>
    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        Close()
    End Sub


    Private Sub pontos_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseClick, MouseDown, MouseMove and MouseUp are the form's own events, so they fire only
    ''' over the form surface and not over child controls such as the tabs.
    ''' </summary>
    Private Sub pontos_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        LimparClipboard()
    End Sub

    Private Sub pontos_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseMove fires on every pointer step, so the clipboard is cleared continuously while the
    ''' mouse moves over the form.
    ''' </summary>
    Private Sub pontos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LimparClipboard()
    End Sub

    Private Sub pontos_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Move fires repeatedly while the window is dragged, clearing the clipboard at each step.
    ''' </summary>
    Private Sub pontos_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        LimparClipboard()
    End Sub

    Private Sub pontos_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' PreviewKeyDown runs before KeyDown and KeyPress, so a single keystroke can clear the
    ''' clipboard more than once.
    ''' </summary>
    Private Sub pontos_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()
    End Sub

    Private Sub pontos_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        LimparClipboard()
    End Sub

    Private Sub pontos_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        LimparClipboard()
    End Sub

    Private Sub pontos_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        LimparClipboard()
    End Sub

    Private Sub pontos_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' e.Cancel is left unchanged, so validation always proceeds after the clear.
    ''' </summary>
    Private Sub pontos_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' VisibleChanged fires both when the form is shown and when it is hidden.
    ''' </summary>
    Private Sub pontos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        LimparClipboard()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Alterarform As New zoom
        Dim imagemcaminho As String
        imagemcaminho = FIGURADERMATOMO.Image.ToString
        Alterarform.figurazoom.Image = FIGURADERMATOMO.Image
        Alterarform.ShowDialog()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Alterarform As New zoom
        Dim imagemcaminho As String
        imagemcaminho = FIGURADERMATOMO.Image.ToString
        Alterarform.figurazoom.Image = FIGURANERVO.Image
        Alterarform.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Alterarform As New zoom
        Dim imagemcaminho As String
        imagemcaminho = FIGURADERMATOMO.Image.ToString
        Alterarform.figurazoom.Image = agulha.Image
        Alterarform.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim alterarform As New textoPonto
        alterarform.textor.ZoomFactor = 1.0F
        alterarform.textor.ZoomFactor += 1.0F
        alterarform.textor.Text = rtbdoc.Text.ToString
        alterarform.ShowDialog()
    End Sub

    ''' <summary>
    ''' FIGURADERMATOMO.Image.ToString throws if the picture box has no image, so the dialog opens
    ''' only when an image is loaded. ShowDialog does not dispose the form on close, which is why
    ''' Dispose follows it.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Alterarform As New zoom
        Dim imagemcaminho As String
        imagemcaminho = FIGURADERMATOMO.Image.ToString
        Alterarform.figurazoom.Image = FIGURADERMATOMO.Image
        Alterarform.ShowDialog()
        Alterarform.Dispose()
    End Sub

    ''' <summary>
    ''' The dermatome image is read here even though the nerve image is shown. This button therefore
    ''' also throws when FIGURADERMATOMO is empty.
    ''' </summary>
    Private Sub KryptonButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Alterarform As New zoom
        Dim imagemcaminho As String
        imagemcaminho = FIGURADERMATOMO.Image.ToString
        Alterarform.figurazoom.Image = FIGURANERVO.Image
        Alterarform.ShowDialog()
        Alterarform.Dispose()
    End Sub

    ''' <summary>
    ''' ZoomFactor is set to 1 and then raised by 1, so the text opens at 2, twice normal size. Only
    ''' the plain Text of rtbdoc is copied, so its formatting does not carry over.
    ''' </summary>
    Private Sub KryptonButton1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim alterarform As New textoPonto
        alterarform.textor.ZoomFactor = 1.0F
        alterarform.textor.ZoomFactor += 1.0F
        alterarform.textor.Text = rtbdoc.Text.ToString
        alterarform.ShowDialog()
        alterarform.Dispose()
    End Sub

    ''' <summary>
    ''' This is the same modal zoom pattern, showing the needle image. It also depends on
    ''' FIGURADERMATOMO holding an image.
    ''' </summary>
    Private Sub KryptonButton1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Alterarform As New zoom
        Dim imagemcaminho As String
        imagemcaminho = FIGURADERMATOMO.Image.ToString
        Alterarform.figurazoom.Image = agulha.Image
        Alterarform.ShowDialog()
        Alterarform.Dispose()
    End Sub

   
End Class
