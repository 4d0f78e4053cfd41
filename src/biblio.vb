''' <summary>
''' Bibliography. The text is read from dir\Help\bibliografia.rtf when that file is there;
''' otherwise the page stays blank.
''' </summary>
Public Class biblio

    Private Sub biblio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists(dir & "\Help\bibliografia.rtf") Then
            textor.LoadFile(dir & "\Help\bibliografia.rtf", RichTextBoxStreamType.RichText)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
