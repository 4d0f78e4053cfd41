' Stand-in for CloudToolkitN6 (a library of gradient-painted controls that no registry here
' serves): the drawing that CloudStartMenuButton, W7Button and CloudHeader share, and the two buttons' base.
Imports System.Drawing.Drawing2D

Namespace Global.CloudToolkitN6

    Friend Module CloudPaint

        ' A rectangle with corners rounded by radius.
        Function RoundedRect(ByVal r As Rectangle, ByVal radius As Integer) As GraphicsPath
            Dim path As New GraphicsPath
            Dim d As Integer = Math.Min(radius * 2, Math.Min(r.Width, r.Height))
            If d < 2 Then
                path.AddRectangle(r)
                Return path
            End If
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function

        ' Fills path with a top-to-bottom gradient; alpha (0-255) is the opacity.
        Sub FillGradient(ByVal g As Graphics, ByVal path As GraphicsPath, ByVal r As Rectangle, ByVal c1 As Color, ByVal c2 As Color, ByVal alpha As Integer)
            If r.Width < 1 OrElse r.Height < 1 Then Return
            alpha = Math.Max(0, Math.Min(255, alpha))
            Using b As New LinearGradientBrush(r, Color.FromArgb(alpha * c1.A \ 255, c1), Color.FromArgb(alpha * c2.A \ 255, c2), LinearGradientMode.Vertical)
                g.FillPath(b, path)
            End Using
        End Sub

        ' Draws image and text in r; imageFirst puts the image left of the text, else above it.
        Sub DrawContent(ByVal g As Graphics, ByVal r As Rectangle, ByVal img As Image, ByVal imageFirst As Boolean, ByVal text As String,
                        ByVal font As Font, ByVal color As Color, ByVal centred As Boolean)
            If img IsNot Nothing Then
                If imageFirst Then
                    g.DrawImage(img, r.X, r.Y + (r.Height - img.Height) \ 2, img.Width, img.Height)
                    r = New Rectangle(r.X + img.Width + 4, r.Y, Math.Max(0, r.Width - img.Width - 4), r.Height)
                Else
                    g.DrawImage(img, r.X + (r.Width - img.Width) \ 2, r.Bottom - img.Height, img.Width, img.Height)
                    r = New Rectangle(r.X, r.Y, r.Width, Math.Max(0, r.Height - img.Height))
                End If
            End If
            If String.IsNullOrEmpty(text) Then Return
            Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix
            If centred Then flags = flags Or TextFormatFlags.HorizontalCenter
            TextRenderer.DrawText(g, text, font, r, color, flags)
        End Sub

    End Module

    ' The Button under the mouse (hovering) or held down by its left button (pressed) that
    ' CloudStartMenuButton and W7Button paint from; each change repaints it.
    Public MustInherit Class CloudButton
        Inherits Button

        Protected hovering As Boolean
        Protected pressed As Boolean

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            hovering = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            hovering = False
            pressed = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal mevent As MouseEventArgs)
            pressed = (mevent.Button = MouseButtons.Left)
            Invalidate()
            MyBase.OnMouseDown(mevent)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal mevent As MouseEventArgs)
            pressed = False
            Invalidate()
            MyBase.OnMouseUp(mevent)
        End Sub
    End Class

End Namespace
