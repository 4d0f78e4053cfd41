' Stand-in for mRibbon.RibbonButton (mRibbon, which no registry here serves): a WinForms Button,
' flat when IsFlat, with a one-pixel border unless BorderStyle is None, drawn pressed in (darker)
' while IsPressed.
Namespace Global.mRibbon

    Public Class RibbonButton
        Inherits Button

        Private frame As BorderStyle = BorderStyle.FixedSingle
        Private flat As Boolean
        Private down As Boolean

        Public Property BorderStyle As BorderStyle
            Get
                Return frame
            End Get
            Set(ByVal value As BorderStyle)
                frame = value
                FlatAppearance.BorderSize = If(value = BorderStyle.None, 0, 1)
            End Set
        End Property

        Public Property IsFlat As Boolean
            Get
                Return flat
            End Get
            Set(ByVal value As Boolean)
                flat = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
            End Set
        End Property

        Public Property IsPressed As Boolean
            Get
                Return down
            End Get
            Set(ByVal value As Boolean)
                down = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
            MyBase.OnPaint(pevent)
            If down Then
                Using b As New SolidBrush(Color.FromArgb(60, Color.Black))
                    pevent.Graphics.FillRectangle(b, ClientRectangle)
                End Using
            End If
        End Sub
    End Class

End Namespace
