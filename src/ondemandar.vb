' A small form that either closes itself or selects the text of a versenha dialog's oia control,
' copies it to the clipboard, and then shows that dialog modally.
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports ComponentFactory.Krypton.Toolkit

Public Class ondemandar


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim form2 As New versenha()
        Dim ww As String
        ww = dirr(0) & dirr(1) & dirr(2)
        form2.oia.SelectAll()
        form2.oia.Copy()
        form2.ShowDialog()


    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton1.Click
        Dim form2 As New versenha()
        Dim ww As String
        ww = dirr(0) & dirr(1) & dirr(2)


        ' The copy runs before ShowDialog, so the clipboard already holds oia's contents while the
        ' dialog is open.
        form2.oia.SelectAll()
        form2.oia.Copy()
        form2.ShowDialog()


    End Sub

    ''' <summary>
    ''' Closing ends this form.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloudStartMenuButton3.Click
        Me.Close()

    End Sub
End Class
