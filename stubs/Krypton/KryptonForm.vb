' Stand-in for ComponentFactory.Krypton.Toolkit.KryptonForm, which no registry here serves: a
' WinForms Form that keeps the palette values Designer code gives it. The window frame is drawn
' by the system, so only TextExtra shows: after the form's text in the title bar.
Namespace Global.ComponentFactory.Krypton.Toolkit

    Public Class KryptonForm
        Inherits Form

        Private formText As String = ""
        Private extra As String = ""

        Public Property PaletteMode As PaletteMode
        Public ReadOnly Property StateCommon As New PaletteForm
        Public ReadOnly Property StateActive As New PaletteForm

        Public Overrides Property Text As String
            Get
                Return formText
            End Get
            Set(ByVal value As String)
                formText = If(value, "")
                ShowCaption()
            End Set
        End Property

        Public Property TextExtra As String
            Get
                Return extra
            End Get
            Set(ByVal value As String)
                extra = If(value, "")
                ShowCaption()
            End Set
        End Property

        Private Sub ShowCaption()
            MyBase.Text = If(extra = "", formText, formText & " - " & extra)
        End Sub

        ' The window is made with the caption too, not with Text alone.
        Protected Overrides ReadOnly Property CreateParams As CreateParams
            Get
                Dim cp As CreateParams = MyBase.CreateParams
                cp.Caption = MyBase.Text
                Return cp
            End Get
        End Property

        ' Redraws the form after a change of its border or palette.
        Public Sub RecalcNonClient()
            Invalidate(True)
        End Sub
    End Class

End Namespace
