''' <summary>
''' Closes the form when CloudStartMenuButton3 is clicked, which is the only handler here connected
''' to an event through a Handles clause.
''' </summary>
Public Class versenha

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Me.Close()
    End Sub
End Class
