''' <summary>
''' Lets the user pick an entry from one of three list views (corl, formasl, saburral) and opens a
''' fresh textoRtf window for it, and zooms the introducao and hipoglossoR text boxes together. Each
''' wired click handler records the picked item's text in iDSelect, then creates a textoRtf, tints
''' its faixa Tomato, hides imprimirVer and shows it. The zoom menu items share one pattern: step
''' both boxes up by 1, step them down by 1 without going below 1, or reset both to 1. Close is a
''' separate menu item.
''' </summary>
Public Class lingua
    ''' <summary>
    ''' Holds the text of the most recently picked list item from whichever list was clicked last.
    ''' It starts empty, and a click with nothing selected leaves the earlier value in place.
    ''' </summary>
    Dim iDSelect As String = ""
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id_ As Windows.Forms.ListViewItem
        For Each id_ In corl.SelectedItems
            iDSelect = id_.Text
        Next

        Dim texto As New textoRtf

        texto.faixa.BackColor = Color.Tomato

        texto.imprimirVer.Visible = False


    End Sub

    Private Sub ListView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id_ As Windows.Forms.ListViewItem
        For Each id_ In formasl.SelectedItems
            iDSelect = id_.Text
        Next

        Dim texto As New textoRtf

        texto.faixa.BackColor = Color.Tomato


        texto.imprimirVer.Visible = False

    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListView4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id_ As Windows.Forms.ListViewItem
        For Each id_ In saburral.SelectedItems
            iDSelect = id_.Text
        Next

        Dim texto As New textoRtf

        texto.faixa.BackColor = Color.Tomato

        texto.opcoes1.Visible = False

        texto.imprimirVer.Visible = False


    End Sub

    Private Sub corl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles corl.Click
        Dim id_ As Windows.Forms.ListViewItem
        ' With several items selected the loop overwrites on each pass, so the last one wins:
        ' picking "A" and "B" leaves iDSelect as "B".
        For Each id_ In corl.SelectedItems
            iDSelect = id_.Text
        Next

        ' Each click builds a new window instead of reusing one, so repeated clicks open several
        ' textoRtf forms at once.
        Dim texto As New textoRtf
        texto.faixa.BackColor = Color.Tomato
        ' Only the corl path hides opcoes1; the formasl and saburral handlers leave it visible.
        texto.opcoes1.Visible = False
        texto.imprimirVer.Visible = False
        texto.Show()
    End Sub

    Private Sub corl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles corl.SelectedIndexChanged
    End Sub

    Private Sub formasl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles formasl.Click
        Dim id_ As Windows.Forms.ListViewItem
        For Each id_ In formasl.SelectedItems
            iDSelect = id_.Text
        Next
        Dim texto As New textoRtf
        texto.faixa.BackColor = Color.Tomato
        texto.imprimirVer.Visible = False
        texto.Show()
    End Sub

    Private Sub formasl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles formasl.SelectedIndexChanged
    End Sub

    Private Sub saburral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles saburral.Click
        Dim id_ As Windows.Forms.ListViewItem
        For Each id_ In saburral.SelectedItems
            iDSelect = id_.Text
        Next

        Dim texto As New textoRtf
        texto.faixa.BackColor = Color.Tomato
        texto.imprimirVer.Visible = False
        texto.Show()
    End Sub

    Private Sub saburral_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saburral.SelectedIndexChanged
    End Sub

    Private Sub QMenuItem6_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem6.MenuItemActivated
        ' Closing this form does not close the textoRtf windows it opened, since they were shown
        ' modelessly.
        Me.Close()
    End Sub

    Private Sub QMenuItem1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem1.MenuItemActivated
        ' The RichTextBox ZoomFactor must stay below 64, so a step is allowed only from under 63.
        ' From 62.5 it goes to 63.5 and then stops; from exactly 63 no step is taken.
        If Me.introducao.ZoomFactor < 63 Then
            Me.introducao.ZoomFactor += 1
        End If
        If Me.hipoglossoR.ZoomFactor < 63 Then
            Me.hipoglossoR.ZoomFactor += 1
        End If
    End Sub

    Private Sub QMenuItem2_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem2.MenuItemActivated
        ' The floor is 1, normal size, not the control's lower limit. Each step is clamped at 1, so
        ' a fractional factor (Ctrl and the mouse wheel) does not step below it.
        If Me.introducao.ZoomFactor > 1 Then
            Me.introducao.ZoomFactor = Math.Max(1.0F, Me.introducao.ZoomFactor - 1)
        End If
        If Me.hipoglossoR.ZoomFactor > 1 Then
            Me.hipoglossoR.ZoomFactor = Math.Max(1.0F, Me.hipoglossoR.ZoomFactor - 1)
        End If
    End Sub

    Private Sub QMenuItem5_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem5.MenuItemActivated
        ' Resets both boxes to normal size at once, whatever their current factors are, including
        ' fractional ones set by Ctrl and the mouse wheel.
        Me.introducao.ZoomFactor = 1
        Me.hipoglossoR.ZoomFactor = 1
    End Sub
End Class
