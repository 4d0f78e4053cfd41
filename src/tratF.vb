''' <summary>
''' Holds one private method with the standard event-handler signature of sender and EventArgs, and
''' its body runs no statements.
''' </summary>
Public Class tratF

    Private Sub qualmeridiano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
