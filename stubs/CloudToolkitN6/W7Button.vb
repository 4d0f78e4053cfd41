' Stand-in for CloudToolkitN6.W7Button (CloudToolkitN6, which no registry here serves): a Button
' painted as a rounded gradient face with a border, in its Normal_, Hover_ (mouse over) or
' Clicked_ (pressed) colours, showing its Icon (at IconOpacity) and Text.
Namespace Global.CloudToolkitN6

    Public Class W7Button
        Inherits CloudButton

        Private iconImage As Image

        Public Property Normal_FillColor1 As Color = SystemColors.ControlLightLight
        Public Property Normal_FillColor2 As Color = SystemColors.Control
        Public Property Normal_BorderColor As Color = SystemColors.ControlDark
        Public Property Hover_FillColor1 As Color = SystemColors.ControlLightLight
        Public Property Hover_FillColor2 As Color = SystemColors.ControlLight
        Public Property Hover_BorderColor As Color = SystemColors.Highlight
        Public Property Clicked_FillColor1 As Color = SystemColors.ControlLight
        Public Property Clicked_FillColor2 As Color = SystemColors.ControlDark
        Public Property Clicked_BorderColor As Color = SystemColors.ControlDarkDark
        Public Property ControlOpacity As Integer = 255
        Public Property CornerRadius As Integer
        Public Property IconOpacity As Single = 1

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Icon As Image
            Get
                Return iconImage
            End Get
            Set(ByVal value As Image)
                iconImage = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            Dim g As Graphics = pevent.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            If r.Width < 2 OrElse r.Height < 2 Then Return
            Dim fill1 As Color = Normal_FillColor1, fill2 As Color = Normal_FillColor2, border As Color = Normal_BorderColor
            If pressed Then
                fill1 = Clicked_FillColor1 : fill2 = Clicked_FillColor2 : border = Clicked_BorderColor
            ElseIf hovering Then
                fill1 = Hover_FillColor1 : fill2 = Hover_FillColor2 : border = Hover_BorderColor
            End If
            Using path As Drawing2D.GraphicsPath = CloudPaint.RoundedRect(r, CornerRadius)
                CloudPaint.FillGradient(g, path, r, fill1, fill2, ControlOpacity)
                Using p As New Pen(border)
                    g.DrawPath(p, path)
                End Using
            End Using
            Dim content As Rectangle = Rectangle.Inflate(r, -4, -4)
            If iconImage IsNot Nothing AndAlso IconOpacity > 0 Then
                Dim m As New Imaging.ColorMatrix With {.Matrix33 = Math.Min(1.0F, IconOpacity)}
                Using attrs As New Imaging.ImageAttributes
                    attrs.SetColorMatrix(m)
                    Dim dest As New Rectangle(content.X, content.Y + (content.Height - iconImage.Height) \ 2, iconImage.Width, iconImage.Height)
                    g.DrawImage(iconImage, dest, 0, 0, iconImage.Width, iconImage.Height, GraphicsUnit.Pixel, attrs)
                End Using
                content = New Rectangle(content.X + iconImage.Width + 4, content.Y, Math.Max(0, content.Width - iconImage.Width - 4), content.Height)
            End If
            CloudPaint.DrawContent(g, content, Nothing, True, Text, Font, If(Enabled, ForeColor, SystemColors.GrayText), True)
        End Sub
    End Class

End Namespace
