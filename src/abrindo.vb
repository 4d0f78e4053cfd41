''' <summary>
''' Handles its own Load event with an empty handler, so loading runs no extra steps.
''' </summary>
Public Class abrindo

    ''' <summary>
    ''' The Handles clause, not the method name, ties this handler to Load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
