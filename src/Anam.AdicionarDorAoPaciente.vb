Imports ComponentFactory.Krypton.Toolkit
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.FileIO
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    '============= Código temporário para apresentações =================

    Private Sub dortodas_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
