Public Class StartTests
    <Fact>
    Public Sub DataFolderIsTheExeFolder()
        Assert.Equal(Application.StartupPath, Module1.dir)
    End Sub
End Class
