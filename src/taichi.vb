''' <summary>
''' Screen that plays the Tai Chi Chuan video in the Flash control; the caller sets the movie
''' before showing it.
''' </summary>
Public Class taichi

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        Me.Close()
    End Sub
End Class
