' A Windows Forms window whose fields hold link labels and one label, declared WithEvents so
' handlers in the class can bind to them with Handles clauses. Form1_Load is tied to the form's
' own Load event and does no work. sai_Click closes the form, but it has no Handles clause, so it
' runs only once it is attached to a control's event with AddHandler.
Partial Public Class HIPOHIPER
    Inherits System.Windows.Forms.Form

    Friend WithEvents LinkLabel83 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel84 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel85 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel86 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel87 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel88 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel89 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel90 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel92 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel93 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel94 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel95 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel96 As System.Windows.Forms.LinkLabel

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub sai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
