' Stand-in for CloudToolkitN6.Windows.Vista.CloudStartMenuButton (CloudToolkitN6, which no
' registry here serves): a Button painted as a rounded start-menu tile. The upper half runs from
' colour 1 to 2, the lower half from 3 to 4 (NormalColors_*, ClickedColors_* while pressed);
' under the mouse a GlowColor wash of MaximumGlowOpacity lies on top. ButtonText is the Text.
Namespace Global.CloudToolkitN6.Windows.Vista

    Public Class CloudStartMenuButton
        Inherits CloudButton

        Public Enum TextIconRelation_Enum
            TextNextToIcon
            Icon_Left
            Text
            Text_above_image
            Text_LeftRelatively_Of_Icon
            AutoSize_TextOnly
        End Enum

        Private iconImage As Image

        Public Property NormalColors_1 As Color = SystemColors.ControlLight
        Public Property NormalColors_2 As Color = SystemColors.Control
        Public Property NormalColors_3 As Color = SystemColors.Control
        Public Property NormalColors_4 As Color = SystemColors.ControlLight
        Public Property ClickedColors_1 As Color = SystemColors.ControlDark
        Public Property ClickedColors_2 As Color = SystemColors.Control
        Public Property ClickedColors_3 As Color = SystemColors.Control
        Public Property ClickedColors_4 As Color = SystemColors.ControlDark
        Public Property GlowColor As Color = Color.White
        Public Property MaximumGlowOpacity As Double = 0.5
        Public Property AnimationOpacityChange As Double
        Public Property IsAnimated As Boolean
        Public Property ControlOpacity As Integer = 255
        Public Property CornerRadius As Integer
        Public Property DrawHoverOverIcon As Boolean
        Public Property StartMenuIndex As Integer
        Public Property TextCentered As Boolean
        Public Property TextDistanceFromBorder As Integer
        Public Property TextIconRelation As TextIconRelation_Enum

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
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

        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            Dim g As Graphics = pevent.Graphics
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            If r.Width < 2 OrElse r.Height < 2 Then Return
            Dim top As New Rectangle(r.X, r.Y, r.Width, r.Height \ 2 + 1)
            Dim bottom As New Rectangle(r.X, top.Bottom - 1, r.Width, r.Height - top.Height + 1)
            Using path As Drawing2D.GraphicsPath = CloudPaint.RoundedRect(r, CornerRadius)
                Dim saved As Region = g.Clip
                g.SetClip(path, Drawing2D.CombineMode.Intersect)
                Using upper As Drawing2D.GraphicsPath = CloudPaint.RoundedRect(top, 0), lower As Drawing2D.GraphicsPath = CloudPaint.RoundedRect(bottom, 0)
                    If pressed Then
                        CloudPaint.FillGradient(g, upper, top, ClickedColors_1, ClickedColors_2, ControlOpacity)
                        CloudPaint.FillGradient(g, lower, bottom, ClickedColors_3, ClickedColors_4, ControlOpacity)
                    Else
                        CloudPaint.FillGradient(g, upper, top, NormalColors_1, NormalColors_2, ControlOpacity)
                        CloudPaint.FillGradient(g, lower, bottom, NormalColors_3, NormalColors_4, ControlOpacity)
                    End If
                End Using
                If hovering AndAlso Not pressed Then
                    Using b As New SolidBrush(Color.FromArgb(CInt(Math.Max(0, Math.Min(1, MaximumGlowOpacity)) * 160), GlowColor))
                        g.FillPath(b, path)
                    End Using
                End If
                g.Clip = saved
                If Focused AndAlso ShowFocusCues Then ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(r, -3, -3))
            End Using
            Dim pad As Integer = Math.Max(2, TextDistanceFromBorder)
            Dim content As Rectangle = Rectangle.Inflate(r, -pad, -2)
            Dim img As Image = iconImage
            If TextIconRelation = TextIconRelation_Enum.Text OrElse TextIconRelation = TextIconRelation_Enum.AutoSize_TextOnly Then img = Nothing
            Dim fore As Color = If(Enabled, ForeColor, SystemColors.GrayText)
            Select Case TextIconRelation
                Case TextIconRelation_Enum.Text_above_image
                    CloudPaint.DrawContent(g, content, img, False, Text, Font, fore, True)
                Case TextIconRelation_Enum.Text_LeftRelatively_Of_Icon
                    If img IsNot Nothing Then
                        g.DrawImage(img, content.Right - img.Width, content.Y + (content.Height - img.Height) \ 2, img.Width, img.Height)
                        content.Width = Math.Max(0, content.Width - img.Width - 4)
                    End If
                    CloudPaint.DrawContent(g, content, Nothing, True, Text, Font, fore, TextCentered)
                Case Else
                    CloudPaint.DrawContent(g, content, img, True, Text, Font, fore, TextCentered)
            End Select
        End Sub
    End Class

End Namespace
