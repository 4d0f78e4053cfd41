' Windows Forms form holding two string fields that start empty, and it closes itself when
' sai_Click runs.
Imports System.Drawing.Imaging
Public Class CINCO
    Private iDSelect As String = ""
    ''' <summary>
    ''' Public, so code outside the form can read or set this value.
    ''' </summary>
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub sai_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub PINEL_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PINEL.Paint

    End Sub
End Class
