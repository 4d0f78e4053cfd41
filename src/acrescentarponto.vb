''' <summary>
''' Adds points to the treatment list of the intake forms. The callers copy the current points into
''' poshu (fourth column "FENLALOR") and clear acres, acres1 and acres2; OK puts each point added
''' here into those arrays (point, action, technique; at most 51), which the callers then append to
''' pontostratado. "Sair sem alterar" adds nothing.
''' </summary>
Public Class acrescentarponto

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            TextBox1.Focus()
            Exit Sub
        End If

        Dim item As ListViewItem = poshu.Items.Add(Trim(TextBox1.Text).ToUpper)
        item.SubItems.Add(ComboBox1.Text)
        item.SubItems.Add(TextBox2.Text)
        item.SubItems.Add("Acrescentado")

        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only the points added here can be taken out; the treatment's own points stay.
        For Each item As ListViewItem In poshu.SelectedItems
            If item.SubItems(3).Text <> "FENLALOR" Then
                item.Remove()
            End If
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim c As Integer = 0
        For Each item As ListViewItem In poshu.Items
            If item.SubItems(3).Text <> "FENLALOR" And c <= 50 Then
                acres(c) = item.Text
                acres1(c) = item.SubItems(1).Text
                acres2(c) = item.SubItems(2).Text
                c = c + 1
            End If
        Next
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
