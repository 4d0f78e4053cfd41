''' <summary>
''' Opens a detail window for the item clicked in any of ten list views. Each click copies the
''' selected item's text into the shared field iDSelect, then opens a new sobresind window with that
''' text as its caption. All ten click handlers follow the same steps and differ only in the list
''' they read. The Load handler styles the tooltip and attaches a hint to saida, whose click closes
''' this form. iDSelect is never cleared, so when the clicked list has no selection, the window
''' opens with whatever an earlier click stored.
''' </summary>
Public Class sindromeS
    ''' <summary>
    ''' Starts empty and is overwritten only when a clicked list has a selected item, so its value
    ''' carries over between clicks and across lists.
    ''' </summary>
    Dim iDSelect As String = ""

    ''' <summary>
    ''' Bound by the Handles MyBase.Load clause, so the method name plays no part; it runs once
    ''' before the form first appears.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White


        Balao.SetToolTip(saida, "Retorna")

    End Sub
    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        ' Closes only this form; the sobresind windows opened below are shown without an owner, so
        ' they stay open.
        Me.Close()

    End Sub

    ' vinculação de texto DOENÇA da lista ao outro form

    Private Sub ListView1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        ' If several items are selected, the last one in SelectedItems wins: with "A" and "C"
        ' selected, iDSelect ends as "C". If none are selected, the loop is skipped and the old
        ' value stays.
        For Each lViewItem In Me.ListView1.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        ' A new instance is made on every click, and Show is modeless, so repeated clicks stack
        ' more windows while this form stays usable.
        os = New sobresind()
        ' The chosen text reaches the new window only through its Text property.
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub janela_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janela.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        ' Same steps as the ListView1 handler, reading the janela list instead.
        For Each lViewItem In Me.janela.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView2_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        For Each lViewItem In Me.ListView2.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView4_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView4.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        For Each lViewItem In Me.ListView4.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView5_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView5.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        For Each lViewItem In Me.ListView5.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView6_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView6.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        For Each lViewItem In Me.ListView6.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView7_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView7.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        For Each lViewItem In Me.ListView7.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView8_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView8.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        For Each lViewItem In Me.ListView8.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView9_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView9.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        For Each lViewItem In Me.ListView9.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
    Private Sub ListView3_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.Click
        Dim lViewItem As ListViewItem
        Dim os As sobresind


        ' Same pattern for ListView3; a click here with nothing selected can reopen text picked
        ' earlier in another list.
        For Each lViewItem In Me.ListView3.SelectedItems
            Me.iDSelect = lViewItem.Text
        Next lViewItem


        os = New sobresind()
        os.Text = Me.iDSelect
        os.Show()
    End Sub
End Class
