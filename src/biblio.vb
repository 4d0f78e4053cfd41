''' <summary>
''' Bibliography. The text is read from dir\Help\bibliografia.rtf.
''' </summary>
Public Class biblio

    Private Sub biblio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        textor.LoadFile(dir & "\Help\bibliografia.rtf", RichTextBoxStreamType.RichText)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
