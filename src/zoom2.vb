Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' Same viewer as zoom, with a plain button at the lower right and a larger 992x720 box; in Zoom
''' mode a 1984x720 image is drawn at 992x360. The picture is assigned from outside this class.
''' </summary>
Public Class zoom2

    ''' <summary>
    ''' Closing raises FormClosing and FormClosed, so the clipboard is cleared twice more on the way
    ''' out.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' As in zoom, each Clear empties the system-wide clipboard, including data copied in other
    ''' programs, and must run on an STA thread.
    ''' </summary>
    Private Sub zoom_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LimparClipboard()
    End Sub

    Private Sub zoom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        LimparClipboard()
    End Sub

    Private Sub zoom_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.CursorChanged
        LimparClipboard()
    End Sub

    Private Sub zoom_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Disposed follows Close only when the form was shown modeless; ShowDialog leaves disposal to
    ''' the caller.
    ''' </summary>
    Private Sub zoom_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        LimparClipboard()
    End Sub

    Private Sub zoom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        LimparClipboard()
    End Sub

    Private Sub zoom_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        LimparClipboard()
    End Sub

    Private Sub zoom_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DragLeave
        LimparClipboard()
    End Sub

    Private Sub zoom_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        LimparClipboard()
    End Sub

    Private Sub zoom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        LimparClipboard()
    End Sub

    Private Sub zoom_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LimparClipboard()
    End Sub

    Private Sub zoom_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        LimparClipboard()
    End Sub

    Private Sub zoom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        LimparClipboard()
    End Sub

    Private Sub zoom_HandleDestroyed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleDestroyed
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Invalidated, like Layout below, fires on every repaint, so the clearing repeats constantly
    ''' while the window is visible.
    ''' </summary>
    Private Sub zoom_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Key events reach the form only while it holds focus; with KeyPreview off, presses handled by
    ''' Button1 bypass these handlers.
    ''' </summary>
    Private Sub zoom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        LimparClipboard()
    End Sub

    Private Sub zoom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        LimparClipboard()
    End Sub

    Private Sub zoom_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        LimparClipboard()
    End Sub

    Private Sub zoom_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        LimparClipboard()
    End Sub

    Private Sub zoom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        LimparClipboard()
    End Sub

    Private Sub zoom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimparClipboard()
    End Sub

    Private Sub zoom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        LimparClipboard()
    End Sub

    Private Sub zoom_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Raised only over the strip of form left uncovered; figurazoom and Button1 take mouse input
    ''' over their own areas.
    ''' </summary>
    Private Sub zoom_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        LimparClipboard()
    End Sub

    Private Sub zoom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()
    End Sub

    Private Sub zoom_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LimparClipboard()
    End Sub

    Private Sub zoom_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        LimparClipboard()
    End Sub

    Private Sub zoom_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        LimparClipboard()
    End Sub

    Private Sub zoom_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        LimparClipboard()
    End Sub

    Private Sub zoom_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()
    End Sub

    Private Sub zoom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        LimparClipboard()
    End Sub

    Private Sub zoom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        LimparClipboard()
    End Sub
End Class
