Public Class texto
    Dim iDSelect As String = ""
    Dim ISsaved As Boolean
    Dim Fpath As String
    Dim PNAME As String = " - FENLALOR - "
    Public NOMECOMBO As String = ""


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hides the outrotexto form when this form loads; referencing My.Forms.outrotexto creates
        ' that default instance first if none exists yet.
        My.Forms.outrotexto.Hide()
    End Sub

    Private Sub SairToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem1.Click
        ' Closes only this form, which raises its FormClosing and FormClosed events.
        Me.Close()
    End Sub

End Class
