Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.FENLALOR.usuario
        End Sub
    End Class
End Namespace
