''' <summary>
''' Holds a private selection string and a public combo-name string, both starting empty.
''' </summary>
Public Class influencia
    Dim iDSelect As String = ""
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


End Class
