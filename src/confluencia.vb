''' <summary>
''' Keeps two string fields, one of them public, and handles its Load event without doing anything.
''' </summary>
Public Class confluencia


    Private iDSelect As String = ""
    Public NOMECOMBO As String = ""
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
