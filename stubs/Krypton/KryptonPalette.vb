' Stand-in for ComponentFactory.Krypton.Toolkit (Component Factory's Krypton Toolkit), which no
' registry here serves: its enums, the palette and value objects that Designer code fills in, and
' KryptonManager. Only the members the program uses. The controls read these objects when they
' show themselves (KryptonButton.vb, KryptonHeader.vb, KryptonForm.vb).
Namespace Global.ComponentFactory.Krypton.Toolkit

    Public Enum ButtonStyle
        ListItem
        BreadCrumb
        CloudStartMenu
    End Enum

    Public Enum HeaderStyle
        Standard
    End Enum

    Public Enum PaletteBackStyle
        Standard
    End Enum

    Public Enum PaletteColorStyle
        Switch90
    End Enum

    <Flags()> Public Enum PaletteDrawBorders
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        TopBottomLeftRight = Top Or Bottom Or Left Or Right
    End Enum

    Public Enum PaletteMode
        Custom1
        Office2007Black
        Office2010Blue
        Office2010Silver
        SparkleBlue
        SparkleOrange
    End Enum

    Public Enum PaletteModeManager
        ProfessionalSystem
        Office2007Black
        Office2007Silver
        Office2007Blue
        ProfessionalOffice2003
        Office2010Blue
        Office2010Silver
        Office2010Black
    End Enum

    Public Enum PaletteRelativeAlign
        Near
        Inherit
    End Enum

    Public Enum VisualOrientation
        Top
        Left
    End Enum

    ' Background of a state: Color1 is shown as the back colour, Color2 ends a gradient where the
    ' control paints one.
    Public Class PaletteBack
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
    End Class

    Public Class PaletteBorder
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer

        ' Draws the sides that DrawBorders names around r (Color1, else the fallback colour).
        Friend Sub Draw(ByVal g As Graphics, ByVal r As Rectangle, ByVal fallback As Color)
            If DrawBorders = 0 OrElse r.Width < 1 OrElse r.Height < 1 Then Return
            Using p As New Pen(If(Color1.IsEmpty, fallback, Color1))
                If (DrawBorders And PaletteDrawBorders.Top) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Right - 1, r.Top)
                If (DrawBorders And PaletteDrawBorders.Bottom) <> 0 Then g.DrawLine(p, r.Left, r.Bottom - 1, r.Right - 1, r.Bottom - 1)
                If (DrawBorders And PaletteDrawBorders.Left) <> 0 Then g.DrawLine(p, r.Left, r.Top, r.Left, r.Bottom - 1)
                If (DrawBorders And PaletteDrawBorders.Right) <> 0 Then g.DrawLine(p, r.Right - 1, r.Top, r.Right - 1, r.Bottom - 1)
            End Using
        End Sub
    End Class

    ' Text of a state: Color1 is the text colour, Font its font.
    Public Class PaletteText
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
        Public Property Font As Font
    End Class

    Public Class PaletteImage
        Public Property ImageH As PaletteRelativeAlign
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As New PaletteText
        Public ReadOnly Property LongText As New PaletteText
        Public ReadOnly Property Image As New PaletteImage
    End Class

    ' The look of one state of a control (normal, tracking, pressed, ...).
    Public Class PaletteTriple
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Content As New PaletteContent
    End Class

    Public Class PaletteForm
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property Header As New PaletteTriple
    End Class

    Public Class PaletteHeaderGroup
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property HeaderPrimary As PaletteTriple

        Friend Sub New(ByVal headerPrimary As PaletteTriple)
            Me.HeaderPrimary = headerPrimary
        End Sub
    End Class

    ' Text and image of a header.
    Public Class HeaderValues
        Public Property Heading As String = ""
        Public Property Description As String = ""
        Public Property Image As Image
        Public Property ImageTransparentColor As Color
    End Class

    ' The palette that one PaletteModeManager value names.
    Public Class GlobalPalette
        Public ReadOnly Property Mode As PaletteModeManager

        Friend Sub New(ByVal mode As PaletteModeManager)
            Me.Mode = mode
        End Sub
    End Class

    ' Holds the palette mode that is global to the program.
    Public Class KryptonManager
        Inherits System.ComponentModel.Component

        Private Shared ReadOnly palettes As New Dictionary(Of PaletteModeManager, GlobalPalette)
        Private Shared globalMode As PaletteModeManager = PaletteModeManager.ProfessionalSystem

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Private Shared Function PaletteOf(ByVal mode As PaletteModeManager) As GlobalPalette
            SyncLock palettes
                If Not palettes.ContainsKey(mode) Then palettes(mode) = New GlobalPalette(mode)
                Return palettes(mode)
            End SyncLock
        End Function

        Public Property GlobalPaletteMode As PaletteModeManager
            Get
                Return globalMode
            End Get
            Set(ByVal value As PaletteModeManager)
                globalMode = value
            End Set
        End Property

        Public Shared ReadOnly Property CurrentGlobalPalette As GlobalPalette
            Get
                Return PaletteOf(globalMode)
            End Get
        End Property

        Public Shared ReadOnly Property PaletteOffice2007Black As GlobalPalette
            Get
                Return PaletteOf(PaletteModeManager.Office2007Black)
            End Get
        End Property
    End Class

End Namespace
