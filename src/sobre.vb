''' <summary>
''' About the program: the version, and the help topic dir\Help\sobre FENLALOR.rtf.
''' </summary>
Public Class sobre

    Private Sub sobre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        versao.Text = "Versão " & My.Application.Info.Version.ToString
        textor.LoadFile(dir & "\Help\sobre FENLALOR.rtf", RichTextBoxStreamType.RichText)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
