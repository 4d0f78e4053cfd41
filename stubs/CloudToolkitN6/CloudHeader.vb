' Stand-in for CloudToolkitN6.CloudHeader (CloudToolkitN6, which no registry here serves): a Panel
' painted as a header bar, a gradient FillColor1 to FillColor2 (FillColor2_1 to FillColor2_2
' under the mouse) within a BorderColor border, showing HeaderText in FontColorNormal
' (FontColorMouseOn under the mouse) and its Icon at the side that IconAlign names.
Namespace Global.CloudToolkitN6

    Public Class CloudHeader
        Inherits Panel

        Public Enum IconAlignement
            Left
            MiddleRight
        End Enum

        Private hovering As Boolean
        Private title As String = ""
        Private iconImage As Image

        Public Property FillColor1 As Color = SystemColors.ControlLightLight
        Public Property FillColor2 As Color = SystemColors.Control
        Public Property FillColor2_1 As Color = SystemColors.ControlLight
        Public Property FillColor2_2 As Color = SystemColors.Control
        Public Property BorderColor As Color = SystemColors.ControlDark
        Public Property BorderWidth As Single = 1
        Public Property FontColorNormal As Color = SystemColors.ControlText
        Public Property FontColorMouseOn As Color = SystemColors.HotTrack
        Public Property IconAlign As IconAlignement
        Public Property IconPadding As Integer
        Public Property ImageHeader As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property HeaderText As String
            Get
                Return title
            End Get
            Set(ByVal value As String)
                title = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property Icon As Image
            Get
                Return iconImage
            End Get
            Set(ByVal value As Image)
                iconImage = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            If r.Width < 2 OrElse r.Height < 2 Then Return
            Using path As Drawing2D.GraphicsPath = CloudPaint.RoundedRect(r, 0)
                If hovering Then
                    CloudPaint.FillGradient(g, path, r, FillColor2_1, FillColor2_2, 255)
                Else
                    CloudPaint.FillGradient(g, path, r, FillColor1, FillColor2, 255)
                End If
                If BorderWidth > 0 Then
                    Using p As New Pen(BorderColor, BorderWidth)
                        g.DrawPath(p, path)
                    End Using
                End If
            End Using
            Dim content As Rectangle = Rectangle.Inflate(r, -Math.Max(2, IconPadding), -1)
            If iconImage IsNot Nothing Then
                Dim x As Integer = If(IconAlign = IconAlignement.MiddleRight, content.Right - iconImage.Width, content.X)
                g.DrawImage(iconImage, x, content.Y + (content.Height - iconImage.Height) \ 2, iconImage.Width, iconImage.Height)
                content.Width = Math.Max(0, content.Width - iconImage.Width - IconPadding)
                If IconAlign <> IconAlignement.MiddleRight Then content.X += iconImage.Width + IconPadding
            End If
            CloudPaint.DrawContent(g, content, Nothing, True, title, Font, If(hovering, FontColorMouseOn, FontColorNormal), False)
        End Sub

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            hovering = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            hovering = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub
    End Class

End Namespace
