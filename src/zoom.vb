Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms


''' <summary>
''' Fixed-size picture viewer. figurazoom uses Zoom mode, which keeps the aspect ratio: a 1872x650
''' image in the 936x650 box is drawn at 936x325 with blank bands above and below. This class never
''' assigns the picture; figurazoom is Friend, so other code in the assembly sets it.
''' </summary>
Public Class zoom


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The clipboard is shared by every program, so each Clear also discards what the user copied
    ''' elsewhere; coming back to this window empties it. Clipboard calls need an STA thread.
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
    ''' Disposed follows Close only for a form opened with Show; ShowDialog leaves disposal to the
    ''' caller.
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
    ''' Invalidated, like Layout below, fires on every redraw, so the clipboard is emptied over and
    ''' over while the window is on screen.
    ''' </summary>
    Private Sub zoom_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Key events reach the form only while it holds focus itself; KeyPreview is left off, so keys
    ''' going to the button skip these handlers.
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
    ''' Form mouse events fire only over the margin not covered by figurazoom or the button, since
    ''' those controls take their own mouse input.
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

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Close raises FormClosing and FormClosed, which clear the clipboard again.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Me.Close()
    End Sub
End Class
