' Stand-in for the Qios DevSuite tabbed container (Qios.DevSuite.Components.QContainerControl,
' QTabControl, QTabPage). The outside library is not available here; this is a small replacement
' written from this project's callers: a panel that draws a strip of tab buttons (one per QTabPage
' child, in ButtonOrder) and shows one page at a time, switching when its tab is chosen.
Imports System.ComponentModel

Namespace Global.Qios.DevSuite.Components

    Public Class QBalloonWindowAppearance
        Public Property Shape As QShape
    End Class

    Public Class QToolTipConfiguration
        Public Property ShowOnHover As Boolean = True
        Public ReadOnly Property BalloonWindowAppearance As New QBalloonWindowAppearance
    End Class

    Public Class QTabButtonConfiguration
        Public Property TextAlignment As ContentAlignment = ContentAlignment.MiddleCenter
    End Class

    Public Class QTabStripConfiguration
        Public Property ButtonAreaMargin As QMargin
        Public Property ButtonSpacing As Integer
        Public Property FontStyleHot As QFontStyle
        Public Property FontStyleActive As QFontStyle
        Public Property SizeBehavior As QTabStripSizeBehaviors
        Public ReadOnly Property ButtonConfiguration As New QTabButtonConfiguration
    End Class

    Public Class QContainerControl
        Inherits Panel

        Private _localFont As Font

        Public Sub New()
            ColorScheme = New QContainerColorScheme With {.Changed = AddressOf OnColorSchemeChanged}
        End Sub

        Public ReadOnly Property ColorScheme As QContainerColorScheme
        Public ReadOnly Property ToolTipConfiguration As New QToolTipConfiguration
        Public Property PersistGuid As Guid

        ''' <summary>The font of this control's tab button.</summary>
        Public Property LocalFont As Font
            Get
                Return _localFont
            End Get
            Set(value As Font)
                _localFont = value
                If Parent IsNot Nothing Then Parent.PerformLayout()
                PerformLayout()
            End Set
        End Property

        Protected Overridable Sub OnColorSchemeChanged()
            Invalidate()
        End Sub
    End Class

    Public Class QTabPage
        Inherits QContainerControl

        Private _buttonOrder As Integer

        Public Sub New()
            Dock = DockStyle.Fill
            ' Focusable, so that choosing a page without focusable controls still raises its Enter.
            SetStyle(ControlStyles.Selectable, True)
        End Sub

        Public Property ButtonOrder As Integer
            Get
                Return _buttonOrder
            End Get
            Set(value As Integer)
                _buttonOrder = value
                If Parent IsNot Nothing Then Parent.PerformLayout()
            End Set
        End Property

        Protected Overrides Sub OnColorSchemeChanged()
            If Not ColorScheme.TabPageBackground1.Current.IsEmpty Then BackColor = ColorScheme.TabPageBackground1.Current
            Invalidate()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Parent IsNot Nothing Then Parent.PerformLayout()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If Not FillGradient(e.Graphics, ClientRectangle, ColorScheme.TabPageBackground1.Current, ColorScheme.TabPageBackground2.Current) Then MyBase.OnPaintBackground(e)
        End Sub
    End Class

    Public Class QTabControl
        Inherits QContainerControl
        Implements ISupportInitialize

        Private _activeTabPage As QTabPage
        Private _hotTabPage As QTabPage
        Private ReadOnly _buttons As New List(Of KeyValuePair(Of QTabPage, Rectangle))

        Public Sub New()
            SetStyle(ControlStyles.Selectable Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public ReadOnly Property TabStripTopConfiguration As New QTabStripConfiguration
        Public ReadOnly Property TabStripBottomConfiguration As New QTabStripConfiguration
        Public ReadOnly Property TabStripRightConfiguration As New QTabStripConfiguration
        Public Property FontScope As QFontScope

        ''' <summary>The page shown; when focus is inside the control it moves into the new page, raising its Enter.</summary>
        Public Property ActiveTabPage As QTabPage
            Get
                Return _activeTabPage
            End Get
            Set(value As QTabPage)
                If value Is _activeTabPage Then Return
                _activeTabPage = value
                Dim hadFocus = ContainsFocus
                For Each page In Pages()
                    page.Visible = page Is value
                Next
                Invalidate()
                If hadFocus AndAlso value IsNot Nothing AndAlso value.Parent Is Me Then
                    If Not value.SelectNextControl(Nothing, True, True, True, False) Then value.Focus()
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
            Invalidate()
        End Sub

        Private Function Pages() As List(Of QTabPage)
            Return Controls.OfType(Of QTabPage)().OrderBy(Function(p) p.ButtonOrder).ToList()
        End Function

        Protected Overrides Sub OnColorSchemeChanged()
            If Not ColorScheme.TabControlBackground1.Current.IsEmpty Then BackColor = ColorScheme.TabControlBackground1.Current
            Invalidate()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim page = TryCast(e.Control, QTabPage)
            If page Is Nothing Then Return
            If _activeTabPage Is Nothing Then _activeTabPage = page
            page.Visible = page Is _activeTabPage
            PerformLayout()
        End Sub

        Protected Overrides Sub OnControlRemoved(e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            If e.Control Is _activeTabPage Then ActiveTabPage = Pages().FirstOrDefault()
            PerformLayout()
        End Sub

        Private Function ButtonFont(page As QTabPage) As Font
            Return If(page.LocalFont, If(LocalFont, Font))
        End Function

        ' Lays the tab buttons out in rows across the top; the pages fill the rest (Padding.Top).
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            Dim config = TabStripTopConfiguration
            Dim margin = config.ButtonAreaMargin
            Dim x = margin.Left, y = margin.Top, rowHeight = 0
            _buttons.Clear()
            For Each page In Pages()
                Dim font = ButtonFont(page)
                Dim textSize = TextRenderer.MeasureText(page.Text, font)
                If config.FontStyleHot IsNot Nothing Then
                    Using hot As New Font(font, config.FontStyleHot.Style)
                        textSize.Width = Math.Max(textSize.Width, TextRenderer.MeasureText(page.Text, hot).Width)
                    End Using
                End If
                ' With a negative spacing the buttons overlap by their padding, not by their text.
                Dim button As New Rectangle(x, y, textSize.Width + 16 + Math.Max(0, -config.ButtonSpacing), textSize.Height + 8)
                If button.Right > Width - margin.Right AndAlso x > margin.Left Then
                    x = margin.Left
                    y += rowHeight
                    rowHeight = 0
                    button.Location = New Point(x, y)
                End If
                _buttons.Add(New KeyValuePair(Of QTabPage, Rectangle)(page, button))
                x += button.Width + config.ButtonSpacing
                rowHeight = Math.Max(rowHeight, button.Height)
            Next
            Dim stripHeight = y + rowHeight + margin.Bottom
            If Padding.Top <> stripHeight Then Padding = New Padding(0, stripHeight, 0, 0)
            MyBase.OnLayout(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If Not FillGradient(e.Graphics, ClientRectangle, ColorScheme.TabControlBackground1.Current, ColorScheme.TabControlBackground2.Current) Then MyBase.OnPaintBackground(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim config = TabStripTopConfiguration
            For Each button In PaintOrder()
                Dim page = button.Key, r = button.Value
                Dim font = ButtonFont(page), style As QFontStyle = Nothing
                Dim border = Color.Empty
                If page Is _activeTabPage Then
                    If Not FillGradient(g, r, ColorScheme.TabButtonActiveBackground1.Current, ColorScheme.TabButtonActiveBackground2.Current) Then g.FillRectangle(SystemBrushes.ControlLightLight, r)
                    border = ColorScheme.TabButtonActiveBorder.Current
                    style = config.FontStyleActive
                ElseIf page Is _hotTabPage Then
                    If Not FillGradient(g, r, ColorScheme.TabButtonHotBackground1.Current, ColorScheme.TabButtonHotBackground2.Current) Then g.FillRectangle(SystemBrushes.ControlLight, r)
                    border = ColorScheme.TabButtonHotBorder.Current
                    style = config.FontStyleHot
                Else
                    g.FillRectangle(SystemBrushes.Control, r)
                End If
                Using pen As New Pen(If(border.IsEmpty, SystemColors.ControlDark, border))
                    g.DrawRectangle(pen, r.X, r.Y, r.Width - 1, r.Height - 1)
                End Using
                Using drawFont As New Font(font, If(style Is Nothing, font.Style, style.Style))
                    TextRenderer.DrawText(g, page.Text, drawFont, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine)
                End Using
            Next
            Dim tabBorder = ColorScheme.TabControlBorder.Current
            If Not tabBorder.IsEmpty Then
                Using pen As New Pen(tabBorder)
                    g.DrawRectangle(pen, 0, Padding.Top, Width - 1, Height - Padding.Top - 1)
                End Using
            End If
        End Sub

        ' Buttons may overlap (negative ButtonSpacing): later ones are drawn over earlier ones, the active one last.
        Private Function PaintOrder() As List(Of KeyValuePair(Of QTabPage, Rectangle))
            Return _buttons.OrderBy(Function(b) b.Key Is _activeTabPage).ToList()
        End Function

        Private Function PageAt(location As Point) As QTabPage
            Dim order = PaintOrder()
            order.Reverse()
            For Each button In order
                If button.Value.Contains(location) Then Return button.Key
            Next
            Return Nothing
        End Function

        ' Choosing a tab: focus comes into the control, then moves into the chosen page.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Dim page = PageAt(e.Location)
            If page Is Nothing OrElse e.Button <> MouseButtons.Left Then Return
            If Not ContainsFocus Then Focus()
            ActiveTabPage = page
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim page = PageAt(e.Location)
            If page IsNot _hotTabPage Then
                _hotTabPage = page
                Invalidate()
            End If
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            MyBase.OnMouseLeave(e)
            _hotTabPage = Nothing
            Invalidate()
        End Sub
    End Class

End Namespace
