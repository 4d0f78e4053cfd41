' Stand-in for the Qios DevSuite main menu (Qios.DevSuite.Components.QMainMenu, QMenuItem and their
' event args). The outside library is not available here; this is a small replacement written from
' this project's callers: a WinForms menu bar whose items show their title, icon and children and
' raise MenuItemActivating / MenuItemActivated (with the item in the args) when the user chooses one.
Imports System.ComponentModel

Namespace Global.Qios.DevSuite.Components

    Public Class QMenuEventArgs
        Inherits EventArgs

        Public Sub New(menuItem As QMenuItem)
            Me.MenuItem = menuItem
        End Sub

        Public ReadOnly Property MenuItem As QMenuItem
    End Class

    Public Class QMenuCancelEventArgs
        Inherits CancelEventArgs

        Public Sub New(menuItem As QMenuItem)
            Me.MenuItem = menuItem
        End Sub

        Public ReadOnly Property MenuItem As QMenuItem
    End Class

    ''' <summary>The items of a menu or of an item's submenu.</summary>
    Public Class QMenuItemCollection
        Private ReadOnly _items As ToolStripItemCollection

        Friend Sub New(items As ToolStripItemCollection)
            _items = items
        End Sub

        Public Sub AddRange(items As QMenuItem())
            _items.AddRange(items)
        End Sub

        Public Property Name As String
        Public Property PersistGuid As Guid
    End Class

    Public Class QMenuConfiguration
        Public Property CanCustomize As Boolean = True
        Public Property IconSize As Size = New Size(16, 16)
        Public Property IconsVisible As Boolean = True
        Public Property MdiButtonsSize As Size
    End Class

    Public Class QMainMenu
        Inherits MenuStrip
        Implements ISupportInitialize

        Private _localFont As Font

        Public Sub New()
            AutoSize = False
            MenuItems = New QMenuItemCollection(Items)
            ColorScheme = New QMainMenuColorScheme With {.Changed = AddressOf ApplyStyle}
        End Sub

        Public ReadOnly Property MenuItems As QMenuItemCollection
        Public ReadOnly Property ColorScheme As QMainMenuColorScheme
        Public ReadOnly Property Configuration As New QMenuConfiguration
        Public ReadOnly Property ChildMenuConfiguration As New QMenuConfiguration
        Public Property BackgroundImageAlign As QImageAlign
        Public Property FontScope As QFontScope
        Public Property PersistGuid As Guid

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
            ApplyStyle()
        End Sub

        Private Sub ApplyStyle()
            If Not ColorScheme.MainMenuBackground1.Current.IsEmpty Then BackColor = ColorScheme.MainMenuBackground1.Current
            BackgroundImageLayout = ToImageLayout(BackgroundImageAlign)
            ImageScalingSize = Configuration.IconSize
            ShowItemImages(Items, Configuration.IconsVisible)
        End Sub

        ' Icons on or off, and the icon size of each submenu.
        Private Sub ShowItemImages(items As ToolStripItemCollection, visible As Boolean)
            For Each item As ToolStripItem In items
                item.DisplayStyle = If(visible, ToolStripItemDisplayStyle.ImageAndText, ToolStripItemDisplayStyle.Text)
                Dim menuItem = TryCast(item, ToolStripMenuItem)
                If menuItem IsNot Nothing AndAlso menuItem.HasDropDownItems Then
                    menuItem.DropDown.ImageScalingSize = ChildMenuConfiguration.IconSize
                    ShowItemImages(menuItem.DropDownItems, ChildMenuConfiguration.IconsVisible)
                End If
            Next
        End Sub
    End Class

    Public Class QMenuItem
        Inherits ToolStripMenuItem

        Private _menuItems As QMenuItemCollection
        Private _isSeparator As Boolean

        Public Event MenuItemActivating As EventHandler(Of QMenuCancelEventArgs)
        Public Event MenuItemActivated As EventHandler(Of QMenuEventArgs)
        Public Event MenuItemSelected As EventHandler(Of QMenuEventArgs)

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Title As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property ItemName As String
            Get
                Return Name
            End Get
            Set(value As String)
                Name = value
            End Set
        End Property

        Public WriteOnly Property Icon As Icon
            Set(value As Icon)
                Image = If(value Is Nothing, Nothing, value.ToBitmap())
            End Set
        End Property

        Public Property CheckedIcon As Icon
        Public Property DisabledIcon As Icon

        ''' <summary>A separator line instead of a choosable item.</summary>
        Public Property IsSeparator As Boolean
            Get
                Return _isSeparator
            End Get
            Set(value As Boolean)
                _isSeparator = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property MenuItems As QMenuItemCollection
            Get
                If _menuItems Is Nothing Then _menuItems = New QMenuItemCollection(DropDownItems)
                Return _menuItems
            End Get
        End Property

        ' A separator opens no submenu.
        Public Overrides ReadOnly Property HasDropDownItems As Boolean
            Get
                Return Not _isSeparator AndAlso MyBase.HasDropDownItems
            End Get
        End Property

        Public Overrides Function GetPreferredSize(constrainingSize As Size) As Size
            If _isSeparator Then Return New Size(7, 7)
            Return MyBase.GetPreferredSize(constrainingSize)
        End Function

        ' Choosing an item without children activates it; an item with children opens them.
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            If _isSeparator OrElse HasDropDownItems Then Return
            Dim activating As New QMenuCancelEventArgs(Me)
            RaiseEvent MenuItemActivating(Me, activating)
            If Not activating.Cancel Then RaiseEvent MenuItemActivated(Me, New QMenuEventArgs(Me))
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            MyBase.OnMouseEnter(e)
            If Not _isSeparator Then RaiseEvent MenuItemSelected(Me, New QMenuEventArgs(Me))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If Not _isSeparator Then
                MyBase.OnPaint(e)
                Return
            End If
            Dim r As New Rectangle(Point.Empty, Size)
            If TypeOf Owner Is ToolStripDropDown Then
                e.Graphics.DrawLine(SystemPens.ControlDark, r.Left + 2, r.Height \ 2, r.Right - 2, r.Height \ 2)
            Else
                e.Graphics.DrawLine(SystemPens.ControlDark, r.Width \ 2, r.Top + 3, r.Width \ 2, r.Bottom - 3)
            End If
        End Sub
    End Class

End Namespace
