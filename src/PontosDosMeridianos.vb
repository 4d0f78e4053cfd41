''' <summary>
''' The table of one point of each of the twelve meridians, from Pulmão to Fígado, that ALARME, LO,
''' MO, YUAN and shu show: each passes its title, its text and its twelve point codes.
''' </summary>
Public Class PontosDosMeridianos

    Protected Sub New(ByVal titulo As String, ByVal texto As String, ByVal ParamArray codigos() As String)
        InitializeComponent()
        qualmeridiano.Text = titulo
        Label17.Text = texto
        For i As Integer = 0 To 11
            TableLayoutPanel2.GetControlFromPosition(1, i).Text = codigos(i)
        Next
    End Sub
End Class
