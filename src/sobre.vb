''' <summary>
''' About the program: the version, and the help topic dir\Help\sobre FENLALOR.rtf when that file
''' is there.
''' </summary>
Public Class sobre

    Private Sub sobre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        versao.Text = "Versão " & My.Application.Info.Version.ToString
        If System.IO.File.Exists(dir & "\Help\sobre FENLALOR.rtf") Then
            textor.LoadFile(dir & "\Help\sobre FENLALOR.rtf", RichTextBoxStreamType.RichText)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
