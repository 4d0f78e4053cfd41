' Keeps strings iDSelect and public NOMECOMBO, both starting empty; Load does nothing.
Partial Public Class HO

    Private iDSelect As String = ""
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
