Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests
    <Fact>
    Public Sub TheProgramStartsAtTheLoginsDefaultInstance()
        ' OnCreateMainForm and MainForm are protected members of WindowsFormsApplicationBase, so
        ' they are reached by reflection with Instance and NonPublic. The main form it sets must
        ' be the default instance of usuario.
        Dim app = FENLALOR.My.MyProject.Application
        Dim base = GetType(WindowsFormsApplicationBase)
        base.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main = base.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        Assert.Same(FENLALOR.My.MyProject.Forms.usuario, main)
    End Sub
End Class
