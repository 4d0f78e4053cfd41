''' <summary>
''' A form that shows two zoomable views, sinais and DOCPULSO, and gives the Balao control white
''' text on a medium blue background when it loads. The menu handlers always act on both views
''' together: one zooms both in by a step, one zooms both out down to a floor of 1, one resets both
''' to 1, and the rest close the form.
''' </summary>
Public Class sobresind
    Dim iDSelect As String = ""
    Public NOMECOMBO As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Balao.BackColor = Color.MediumBlue
        Me.Balao.ForeColor = Color.White


    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub


    Private Sub sai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()
    End Sub

    Private Sub hipoglossoR_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub


    Private Sub QMenuItem1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem1.MenuItemActivated

        ' Each view gains 1 only while its factor is below 63, and each view is checked on its
        ' own, so clicking again at the limit does nothing.
        If Not Me.sinais.ZoomFactor >= 63 Then
            Me.sinais.ZoomFactor += 1


        End If

        If Not Me.DOCPULSO.ZoomFactor >= 63 Then
            Me.DOCPULSO.ZoomFactor += 1

        End If

    End Sub

    Private Sub QMenuItem2_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem2.MenuItemActivated

        ' Each step is clamped at 1, and a factor already at or below 1 is left alone. It
        ' stops zoom-out at normal size.
        If sinais.ZoomFactor > 1 Then
            Me.sinais.ZoomFactor = Math.Max(1.0F, Me.sinais.ZoomFactor - 1)


        End If

        If DOCPULSO.ZoomFactor > 1 Then
            Me.DOCPULSO.ZoomFactor = Math.Max(1.0F, Me.DOCPULSO.ZoomFactor - 1)

        End If
    End Sub

    Private Sub QMenuItem5_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem5.MenuItemActivated

        ' Reset sets both views to 1, the same floor that zoom-out stops at.
        Me.sinais.ZoomFactor = 1
        Me.DOCPULSO.ZoomFactor = 1
    End Sub

    Private Sub QMenuItem6_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem6.MenuItemActivated
        Me.Close()
    End Sub
End Class
