' Stand-in for the Qios DevSuite combo box (Qios.DevSuite.Components.QComboBox). The outside
' library is not available here; this is a small replacement written from this project's callers:
' a WinForms ComboBox that keeps the Qios style settings and shows the item text colour.

Namespace Global.Qios.DevSuite.Components

    Public Class QComboBoxConfiguration
        Public Property InputBoxButtonDrawNormal As QInputBoxButtonDrawType
    End Class

    Public Class QItemAppearance
        Public Property BackgroundStyle As QColorStyle
    End Class

    Public Class QComboBoxItemConfiguration
        Public ReadOnly Property Appearance As New QItemAppearance
    End Class

    Public Class QComboBox
        Inherits ComboBox

        Public Sub New()
            ColorScheme = New QComboBoxColorScheme()
            ChildCompositeColorScheme = New QCompositeColorScheme With {.Changed = AddressOf ApplyStyle}
        End Sub

        Public ReadOnly Property ColorScheme As QComboBoxColorScheme
        Public ReadOnly Property ChildCompositeColorScheme As QCompositeColorScheme
        Public ReadOnly Property Configuration As New QComboBoxConfiguration
        Public ReadOnly Property ItemConfiguration As New QComboBoxItemConfiguration

        Private Sub ApplyStyle()
            If Not ChildCompositeColorScheme.CompositeText.Current.IsEmpty Then ForeColor = ChildCompositeColorScheme.CompositeText.Current
        End Sub
    End Class

End Namespace
