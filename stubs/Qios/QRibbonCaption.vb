' Stand-in for the Qios DevSuite caption bar and its composite items
' (Qios.DevSuite.Components.Ribbon.QRibbonCaption; QCompositeText, QCompositeMarkupText,
' QCompositeImage, QCompositeButton and QCompositeEventArgs). The outside library is not available
' here; this is a small replacement written from this project's callers: a strip that shows its
' caption text and its items, the buttons at the right raising ItemActivated when clicked.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace Global.Qios.DevSuite.Components

    Public Class QCompositeEventArgs
        Inherits EventArgs
    End Class

    Public Class QCompositeTextConfiguration
        Private _fontDefinition As QFontDefinition
        ''' <summary>Set by the owner item: called when the font changes.</summary>
        Friend Changed As Action

        Public Property AlignmentVertical As QPartAlignment
        Public Property FontDefinitionExpanded As QFontDefinition
        Public Property FontDefinitionHot As QFontDefinition
        Public Property FontDefinitionPressed As QFontDefinition

        Public Property FontDefinition As QFontDefinition
            Get
                Return _fontDefinition
            End Get
            Set(value As QFontDefinition)
                _fontDefinition = value
                If Changed IsNot Nothing Then Changed()
            End Set
        End Property
    End Class

    Public Class QCompositeButtonConfiguration
        Public ReadOnly Property ShortcutConfiguration As New QCompositeTextConfiguration
        Public ReadOnly Property TitleConfiguration As New QCompositeTextConfiguration
    End Class

    Public Class QCompositeText
        Inherits ToolStripLabel

        Public Sub New()
            ColorScheme = New QCompositeColorScheme With {.Changed = AddressOf ApplyStyle}
            Configuration.Changed = AddressOf ApplyStyle
        End Sub

        Public ReadOnly Property ColorScheme As QCompositeColorScheme
        Public ReadOnly Property Configuration As New QCompositeTextConfiguration

        Public Property Title As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Private Sub ApplyStyle()
            If Not ColorScheme.CompositeText.Current.IsEmpty Then ForeColor = ColorScheme.CompositeText.Current
            If Configuration.FontDefinition IsNot Nothing Then Font = Configuration.FontDefinition.ToFont(Font)
        End Sub
    End Class

    ''' <summary>Text given as markup; shown without its tags.</summary>
    Public Class QCompositeMarkupText
        Inherits ToolStripLabel

        Private _markupText As String

        Public Property ItemName As String
            Get
                Return Name
            End Get
            Set(value As String)
                Name = value
            End Set
        End Property

        Public Property MarkupText As String
            Get
                Return _markupText
            End Get
            Set(value As String)
                _markupText = value
                Text = Regex.Replace(If(value, ""), "<[^>]*>", "")
            End Set
        End Property
    End Class

    Public Class QCompositeImage
        Inherits ToolStripLabel
    End Class

    Public Class QCompositeButton
        Inherits ToolStripButton

        Public Event ItemActivated As EventHandler(Of QCompositeEventArgs)

        Public Sub New()
            Alignment = ToolStripItemAlignment.Right
            ColorScheme = New QCompositeColorScheme With {.Changed = AddressOf Invalidate}
            Configuration.TitleConfiguration.Changed = AddressOf ApplyStyle
        End Sub

        Public ReadOnly Property ColorScheme As QCompositeColorScheme
        Public ReadOnly Property Configuration As New QCompositeButtonConfiguration
        Public Property HotkeyText As String

        Public Property Title As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public WriteOnly Property Icon As Icon
            Set(value As Icon)
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property

        Private Sub ApplyStyle()
            If Configuration.TitleConfiguration.FontDefinition IsNot Nothing Then Font = Configuration.TitleConfiguration.FontDefinition.ToFont(Font)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ItemActivated(Me, New QCompositeEventArgs())
        End Sub

        ' The scheme's background and border colours, where set, in place of the strip's own.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim r As New Rectangle(Point.Empty, Size)
            If Selected OrElse Pressed Then
                Dim border = ColorScheme.CompositeButtonBorder.Current
                If Not border.IsEmpty Then
                    FillGradient(e.Graphics, r, ColorScheme.CompositeButtonBackground1.Current, ColorScheme.CompositeButtonBackground2.Current)
                    Using pen As New Pen(border)
                        e.Graphics.DrawRectangle(pen, 0, 0, r.Width - 1, r.Height - 1)
                    End Using
                    If Image IsNot Nothing Then e.Graphics.DrawImage(Image, (r.Width - Image.Width) \ 2, (r.Height - Image.Height) \ 2)
                    Return
                End If
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace

Namespace Global.Qios.DevSuite.Components.Ribbon

    Public Class QRibbonCaption
        Inherits ToolStrip
        Implements ISupportInitialize

        Private _localFont As Font

        Public Sub New()
            MyBase.New()
            Dock = DockStyle.None
            AutoSize = False
            GripStyle = ToolStripGripStyle.Hidden
            ColorScheme = New QRibbonCaptionColorScheme With {.Changed = AddressOf Invalidate}
        End Sub

        Public ReadOnly Property ColorScheme As QRibbonCaptionColorScheme
        Public Property BackgroundImageAlign As QImageAlign
        Public Property CaptionFont As Font

        ''' <summary>The font of the items.</summary>
        Public Property LocalFont As Font
            Get
                Return _localFont
            End Get
            Set(value As Font)
                _localFont = value
                If value IsNot Nothing Then Font = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            Dim g = e.Graphics, r = ClientRectangle
            If Not FillGradient(g, r, ColorScheme.RibbonCaptionBackground1.Current, ColorScheme.RibbonCaptionBackground2.Current) Then
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, r)
                End Using
            End If
            Dim image = BackgroundImage
            If image Is Nothing Then Return
            Select Case ToImageLayout(BackgroundImageAlign)
                Case ImageLayout.Tile
                    Using b As New TextureBrush(image)
                        g.FillRectangle(b, r)
                    End Using
                Case ImageLayout.Stretch
                    g.DrawImage(image, r)
                Case ImageLayout.Center
                    g.DrawImage(image, (r.Width - image.Width) \ 2, (r.Height - image.Height) \ 2, image.Width, image.Height)
                Case Else
                    g.DrawImage(image, 0, 0, image.Width, image.Height)
            End Select
        End Sub

        ' The caption text, centred in the room the items leave free.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If String.IsNullOrEmpty(Text) Then Return
            Dim left = 0, right = Width
            For Each item As ToolStripItem In Items
                If Not item.Visible Then Continue For
                If item.Alignment = ToolStripItemAlignment.Right Then right = Math.Min(right, item.Bounds.Left) Else left = Math.Max(left, item.Bounds.Right)
            Next
            Dim room As New Rectangle(left, 0, Math.Max(0, right - left), Height)
            TextRenderer.DrawText(e.Graphics, Text, If(CaptionFont, Font), room, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

End Namespace
