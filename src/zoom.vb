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
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Clipboard.Clear()
    End Sub

    Private Sub zoom_CursorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.CursorChanged
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Clipboard.Clear()
    End Sub

    ''' <summary>
    ''' Disposed follows Close only for a form opened with Show; ShowDialog leaves disposal to the
    ''' caller.
    ''' </summary>
    Private Sub zoom_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Clipboard.Clear()
    End Sub

    Private Sub zoom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Clipboard.Clear()
    End Sub

    Private Sub zoom_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        Clipboard.Clear()
    End Sub

    Private Sub zoom_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DragLeave
        Clipboard.Clear()
    End Sub

    Private Sub zoom_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        Clipboard.Clear()
    End Sub

    Private Sub zoom_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Clipboard.Clear()
    End Sub

    Private Sub zoom_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Clipboard.Clear()
    End Sub

    Private Sub zoom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Clipboard.Clear()
    End Sub

    Private Sub zoom_HandleDestroyed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleDestroyed
        Clipboard.Clear()
    End Sub

    ''' <summary>
    ''' Invalidated, like Layout below, fires on every redraw, so the clipboard is emptied over and
    ''' over while the window is on screen.
    ''' </summary>
    Private Sub zoom_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        Clipboard.Clear()
    End Sub

    ''' <summary>
    ''' Key events reach the form only while it holds focus itself; KeyPreview is left off, so keys
    ''' going to the button skip these handlers.
    ''' </summary>
    Private Sub zoom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Clipboard.Clear()
    End Sub

    Private Sub zoom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Clipboard.Clear()
    End Sub

    Private Sub zoom_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Clipboard.Clear()
    End Sub

    Private Sub zoom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Clipboard.Clear()
    End Sub

    Private Sub zoom_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged
        Clipboard.Clear()
    End Sub

    ''' <summary>
    ''' Form mouse events fire only over the margin not covered by figurazoom or the button, since
    ''' those controls take their own mouse input.
    ''' </summary>
    Private Sub zoom_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Clipboard.Clear()
    End Sub

    Private Sub zoom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Clipboard.Clear()
    End Sub

    Private Sub zoom_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Clipboard.Clear()
    End Sub

    Private Sub zoom_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        Clipboard.Clear()
    End Sub

    Private Sub zoom_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        Clipboard.Clear()
    End Sub

    Private Sub zoom_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        Clipboard.Clear()
    End Sub

    Private Sub zoom_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        Clipboard.Clear()
    End Sub

    Private Sub zoom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        Clipboard.Clear()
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
