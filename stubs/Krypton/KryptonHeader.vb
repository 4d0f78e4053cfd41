' Stand-in for KryptonHeader and KryptonHeaderGroup of ComponentFactory.Krypton.Toolkit, which no
' registry here serves. A KryptonHeader is a Label-like bar that paints its image, heading and
' description on its palette's background (a gradient Color1 to Color2) within the borders the
' palette names. A KryptonHeaderGroup is a Panel with a primary header (on the side that
' HeaderPositionPrimary names), a secondary header on top when it has something to show, and a
' Panel that holds the group's children.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace Global.ComponentFactory.Krypton.Toolkit

    Public Class KryptonHeader
        Inherits Label

        Private side As VisualOrientation = VisualOrientation.Top

        Public ReadOnly Property StateNormal As New PaletteTriple
        Public ReadOnly Property Values As New HeaderValues

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ' Top: text runs across; Left: the bar stands on the left side, text turned upwards.
        Friend Property Orientation As VisualOrientation
            Get
                Return side
            End Get
            Set(ByVal value As VisualOrientation)
                side = value
                Invalidate()
            End Set
        End Property

        Friend ReadOnly Property HasContent As Boolean
            Get
                Return Values.Heading <> "" OrElse Values.Description <> "" OrElse Values.Image IsNot Nothing
            End Get
        End Property

        Friend ReadOnly Property HeadingFont As Font
            Get
                Return If(StateNormal.Content.ShortText.Font, Font)
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = ClientRectangle
            If r.Width < 1 OrElse r.Height < 1 Then Return
            Dim vertical As Boolean = (side = VisualOrientation.Left)
            Dim back1 As Color = If(StateNormal.Back.Color1.IsEmpty, BackColor, StateNormal.Back.Color1)
            Dim back2 As Color = If(StateNormal.Back.Color2.IsEmpty, back1, StateNormal.Back.Color2)
            ' The palette's ColorStyle is ignored: the bar always gets a linear gradient from
            ' Color1 to Color2, whereas Krypton chooses a gradient or a solid fill by ColorStyle.
            Using b As New LinearGradientBrush(r, back1, back2, If(vertical, LinearGradientMode.Horizontal, LinearGradientMode.Vertical))
                g.FillRectangle(b, r)
            End Using
            ' Only straight lines in Color1 are drawn, and Rounding and the border's Color2 are
            ' ignored, unlike Krypton, which rounds the corners by Rounding.
            StateNormal.Border.Draw(g, r, SystemColors.ControlDark)

            Dim state As GraphicsState = g.Save()
            Dim box As Rectangle = r
            If vertical Then
                g.TranslateTransform(0, r.Height)
                g.RotateTransform(-90)
                box = New Rectangle(0, 0, r.Height, r.Width)
            End If
            Dim x As Integer = box.X + 4
            Dim img As Image = Values.Image
            If img IsNot Nothing Then
                ' The image is drawn as it is, with ImageTransparentColor ignored, whereas Krypton
                ' draws that colour as transparent.
                g.DrawImage(img, x, box.Y + (box.Height - img.Height) \ 2, img.Width, img.Height)
                x += img.Width + 4
            End If
            Dim heading As String = If(Values.Heading <> "", Values.Heading, Text)
            Dim headFont As Font = HeadingFont
            Dim fore As Color = If(StateNormal.Content.ShortText.Color1.IsEmpty, ForeColor, StateNormal.Content.ShortText.Color1)
            Using fmt As New StringFormat(StringFormatFlags.NoWrap)
                fmt.LineAlignment = StringAlignment.Center
                fmt.Trimming = StringTrimming.EllipsisCharacter
                Using br As New SolidBrush(fore)
                    g.DrawString(heading, headFont, br, New RectangleF(x, box.Y, Math.Max(0, box.Right - x), box.Height), fmt)
                End Using
                If Values.Description <> "" Then
                    x += CInt(g.MeasureString(heading, headFont).Width) + 4
                    Dim descFont As Font = If(StateNormal.Content.LongText.Font, Font)
                    Using br As New SolidBrush(If(StateNormal.Content.LongText.Color1.IsEmpty, fore, StateNormal.Content.LongText.Color1))
                        g.DrawString(Values.Description, descFont, br, New RectangleF(x, box.Y, Math.Max(0, box.Right - x), box.Height), fmt)
                    End Using
                End If
            End Using
            g.Restore(state)
        End Sub
    End Class

    ' The inner panel of a KryptonHeaderGroup, which holds its children.
    Public Class HeaderGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonHeaderGroup
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly primary As New KryptonHeader
        Private ReadOnly secondary As New KryptonHeader
        Private primarySide As VisualOrientation
        Private secondarySide As VisualOrientation

        Public ReadOnly Property Panel As New HeaderGroupPanel
        Public ReadOnly Property StateCommon As PaletteHeaderGroup
        Public Property PaletteMode As PaletteMode
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property HeaderStylePrimary As HeaderStyle
        Public Property HeaderStyleSecondary As HeaderStyle

        Public Sub New()
            ' StateCommon.HeaderPrimary is the primary header's StateNormal object itself, so
            ' setting one sets the other. In Krypton, StateCommon is a base that the other states
            ' fall back on.
            StateCommon = New PaletteHeaderGroup(primary.StateNormal)
            Panel.Dock = DockStyle.Fill
            Padding = New Padding(1)
            SetStyle(ControlStyles.ResizeRedraw, True)
            Controls.AddRange(New Control() {Panel, primary, secondary})
            HeaderPositionPrimary = VisualOrientation.Top
            HeaderPositionSecondary = VisualOrientation.Top
        End Sub

        Public ReadOnly Property ValuesPrimary As HeaderValues
            Get
                Return primary.Values
            End Get
        End Property

        Public ReadOnly Property ValuesSecondary As HeaderValues
            Get
                Return secondary.Values
            End Get
        End Property

        Public Property HeaderPositionPrimary As VisualOrientation
            Get
                Return primarySide
            End Get
            Set(ByVal value As VisualOrientation)
                primarySide = value
                PlaceHeader(primary, value)
            End Set
        End Property

        Public Property HeaderPositionSecondary As VisualOrientation
            Get
                Return secondarySide
            End Get
            Set(ByVal value As VisualOrientation)
                secondarySide = value
                PlaceHeader(secondary, value)
            End Set
        End Property

        Private Shared Sub PlaceHeader(ByVal header As KryptonHeader, ByVal side As VisualOrientation)
            header.Orientation = side
            Dim thickness As Integer = Math.Max(24, header.HeadingFont.Height + 10)
            If side = VisualOrientation.Left Then
                header.Dock = DockStyle.Left
                header.Width = thickness
            Else
                header.Dock = DockStyle.Top
                header.Height = thickness
            End If
        End Sub

        Protected Overrides Sub OnCreateControl()
            ' The palette's fonts are known now, so the header thickness can follow them.
            PlaceHeader(primary, primarySide)
            PlaceHeader(secondary, secondarySide)
            ' The secondary header is shown or hidden only here, by its values when the control is
            ' created. In Krypton, the HeaderVisibleSecondary property decides this.
            secondary.Visible = secondary.HasContent
            MyBase.OnCreateControl()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            StateCommon.Border.Draw(e.Graphics, ClientRectangle, SystemColors.ControlDark)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
