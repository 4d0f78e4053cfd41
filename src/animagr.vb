''' <summary>
''' Screen that plays the dermatome animation in the Flash control; the caller sets the movie and
''' the heading in Label1 before showing it.
''' </summary>
Public Class animagr

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        Me.Close()
    End Sub
End Class
