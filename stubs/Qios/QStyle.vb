' Stand-in for the Qios DevSuite styling types (Qios.DevSuite.Components): colour schemes, font,
' margin and shape values and the enums that this project's Designer code sets. The outside
' library is not available here; this is a small replacement written from the project's callers.
' Values are kept; the controls in this folder apply them where a WinForms property or their own
' painting shows them.
Imports System.Drawing.Drawing2D

Namespace Global.Qios.DevSuite.Components

    ''' <summary>One colour of a scheme, kept per theme name.</summary>
    Public Class QColorSchemeColor
        Private ReadOnly _scheme As QColorScheme
        Private ReadOnly _colors As New Dictionary(Of String, Color)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(scheme As QColorScheme)
            _scheme = scheme
        End Sub

        ' The colour is applied at once whatever the last argument says.
        Public Sub SetColor(themeName As String, color As Color, Optional fireEvent As Boolean = True)
            _colors(themeName) = color
            _scheme.OnChanged()
        End Sub

        ''' <summary>The colour of the scheme's current theme, or Color.Empty.</summary>
        Friend ReadOnly Property Current As Color
            Get
                Dim c As Color
                If _colors.TryGetValue(_scheme.CurrentTheme, c) Then Return c
                Return Color.Empty
            End Get
        End Property
    End Class

    Public Class QColorScheme
        Private _currentTheme As String = "LunaBlue"
        ''' <summary>Set by the owner: called when a colour or the theme changes.</summary>
        Friend Changed As Action

        Public Property CurrentTheme As String
            Get
                Return _currentTheme
            End Get
            Set(value As String)
                _currentTheme = value
                OnChanged()
            End Set
        End Property

        Public Property InheritCurrentThemeFromGlobal As Boolean = True

        Friend Sub OnChanged()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    Public Class QMainMenuColorScheme
        Inherits QColorScheme
        Public ReadOnly Property MainMenuBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property MainMenuBackground2 As New QColorSchemeColor(Me)
        Public ReadOnly Property MainMenuBevel1 As New QColorSchemeColor(Me)
        Public ReadOnly Property MainMenuBevel2 As New QColorSchemeColor(Me)
        Public ReadOnly Property MainMenuMoreItemsArea1 As New QColorSchemeColor(Me)
        Public ReadOnly Property MainMenuMoreItemsArea2 As New QColorSchemeColor(Me)
    End Class

    Public Class QContainerColorScheme
        Inherits QColorScheme
        Public ReadOnly Property TabButtonActiveBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property TabButtonActiveBackground2 As New QColorSchemeColor(Me)
        Public ReadOnly Property TabButtonActiveBorder As New QColorSchemeColor(Me)
        Public ReadOnly Property TabButtonHotBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property TabButtonHotBackground2 As New QColorSchemeColor(Me)
        Public ReadOnly Property TabButtonHotBorder As New QColorSchemeColor(Me)
        Public ReadOnly Property TabControlBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property TabControlBackground2 As New QColorSchemeColor(Me)
        Public ReadOnly Property TabControlBorder As New QColorSchemeColor(Me)
        Public ReadOnly Property TabPageBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property TabPageBackground2 As New QColorSchemeColor(Me)
    End Class

    Public Class QCompositeColorScheme
        Inherits QColorScheme
        Public ReadOnly Property CompositeText As New QColorSchemeColor(Me)
        Public ReadOnly Property CompositeTextDisabled As New QColorSchemeColor(Me)
        Public ReadOnly Property CompositeTextExpanded As New QColorSchemeColor(Me)
        Public ReadOnly Property CompositeTextHot As New QColorSchemeColor(Me)
        Public ReadOnly Property CompositeTextPressed As New QColorSchemeColor(Me)
        Public ReadOnly Property CompositeButtonBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property CompositeButtonBackground2 As New QColorSchemeColor(Me)
        Public ReadOnly Property CompositeButtonBorder As New QColorSchemeColor(Me)
    End Class

    Public Class QRibbonCaptionColorScheme
        Inherits QColorScheme
        Public ReadOnly Property RibbonCaptionBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property RibbonCaptionBackground2 As New QColorSchemeColor(Me)
    End Class

    Public Class QComboBoxColorScheme
        Inherits QColorScheme
        Public ReadOnly Property InputBoxFocusedOuterBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxFocusedOuterBorder As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxHotOuterBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxOuterBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxOuterBackground2 As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxOuterBorder As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxPressedButtonBackground1 As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxPressedButtonBackground2 As New QColorSchemeColor(Me)
        Public ReadOnly Property InputBoxPressedButtonBorder As New QColorSchemeColor(Me)
    End Class

    ''' <summary>A font described by its parts; Nothing or a size of -1 keep the base font's.</summary>
    Public Class QFontDefinition
        Private ReadOnly _family As String
        Private ReadOnly _style As QFontStyle
        Private ReadOnly _size As Single

        Public Sub New(family As String, bold As Boolean, italic As Boolean, strikeout As Boolean, underline As Boolean, size As Single)
            _family = family
            _style = New QFontStyle(bold, italic, strikeout, underline)
            _size = size
        End Sub

        Friend Function ToFont(baseFont As Font) As Font
            Return New Font(If(_family, baseFont.FontFamily.Name), If(_size > 0, _size, baseFont.Size), _style.Style)
        End Function
    End Class

    Public Class QFontStyle
        Friend ReadOnly Style As FontStyle

        Public Sub New(bold As Boolean, italic As Boolean, strikeout As Boolean, underline As Boolean)
            If bold Then Style = Style Or FontStyle.Bold
            If italic Then Style = Style Or FontStyle.Italic
            If underline Then Style = Style Or FontStyle.Underline
            If strikeout Then Style = Style Or FontStyle.Strikeout
        End Sub
    End Class

    Public Structure QMargin
        Friend Left, Top, Right, Bottom As Integer

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Class QShape
        Friend ReadOnly ShapeType As QBaseShapeType

        Public Sub New(shapeType As QBaseShapeType)
            Me.ShapeType = shapeType
        End Sub
    End Class

    Public Enum QBaseShapeType
        Rectangle
        RoundedRectangle
    End Enum

    Public Enum QColorStyle
        Solid
        GradientHorizontal
        GradientVertical
    End Enum

    Public Enum QFontScope
        ThisComponent
        Local
        LocalOnly
        LocalFont
        LocalToControl
        ControlOnly
        Container
        Menu
        CurrentMenu
        Custom
    End Enum

    Public Enum QImageAlign
        [Default]
        Inherit
        None
        TopLeft
        Top
        TopCenter
        Center
        BottomLeft
        Location
        Stretch
        StretchBoth
        TopStretch
        Client
        Tile
    End Enum

    Public Enum QInputBoxButtonDrawType
        Never
        Hot
        Focused
        Pressed
        Always
    End Enum

    Public Enum QPartAlignment
        Near
        Centered
        Far
    End Enum

    <Flags>
    Public Enum QTabStripSizeBehaviors
        None = 0
        Grow = 1
        Shrink = 2
        GrowShrink = Grow Or Shrink
        Stretch = 4
        FitPages = 8
        ShrinkToFit = 16
        UseOptimalSize = 32
        CalculateBestFit = 64
        MaximumButtonWidth = 128
        AutosizeItemsToFitStrip = 256
        UseActiveTabWithFixedTabWidth = 512
        AutoSizeAccordingToActiveAutoCollapseIfNeeded = 1024
        ScrollButtonFadesWithParentButton = 2048
        ScrollButtonVisibleWhenFaded = 4096
        Full = Grow Or Shrink Or Stretch Or FitPages
    End Enum

    ''' <summary>Painting shared by the controls of this folder.</summary>
    Friend Module QPaint
        ''' <summary>Fills a vertical gradient; an empty end takes the other's colour; both empty fill nothing.</summary>
        Friend Function FillGradient(g As Graphics, r As Rectangle, c1 As Color, c2 As Color) As Boolean
            If c1.IsEmpty Then c1 = c2
            If c2.IsEmpty Then c2 = c1
            If c1.IsEmpty OrElse r.Width <= 0 OrElse r.Height <= 0 Then Return False
            Using b As New LinearGradientBrush(r, c1, c2, LinearGradientMode.Vertical)
                g.FillRectangle(b, r)
            End Using
            Return True
        End Function

        Friend Function ToImageLayout(align As QImageAlign) As ImageLayout
            Select Case align
                Case QImageAlign.Tile : Return ImageLayout.Tile
                Case QImageAlign.Center : Return ImageLayout.Center
                Case QImageAlign.Stretch, QImageAlign.StretchBoth, QImageAlign.TopStretch, QImageAlign.Client : Return ImageLayout.Stretch
                Case Else : Return ImageLayout.None
            End Select
        End Function
    End Module

End Namespace
