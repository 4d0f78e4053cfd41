' Copies the checked rows of a ListView into the pontostratado list and onto the clipboard,
' removes selected rows from a ListView or clears it entirely, and sets a radio button on the
' auricular form from the poo field. CopyCheckedListViewRows builds the clipboard text and mirrors
' each row in a single pass over the checked items. The clipboard text has one line per row, with
' the cells joined by a caller-chosen separator. The event handlers here have empty bodies.
Imports System.Windows.Forms.Cursor
Imports System.ComponentModel
Imports System.Management

Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by pontosauri, which compares it with two literal names to decide which auricular radio
    ''' button to check.
    ''' </summary>
    Dim poo As String

    Private Sub sintoma_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' For each checked row, adds a copy of the row to pontostratado and appends one line of cell
    ''' texts to the clipboard text. For example, with three columns, separator ";" and a row "A"
    ''' whose subitems are "B" and "C", it adds a row A, B, C and writes the line "A;B;C".
    ''' </summary>
    Public Sub CopyCheckedListViewRows(ByRef lvwView As ListView, ByVal sSeparator As String)

        Dim i As Integer = 0
        Dim columnCount As Integer = 0
        Dim item As ListViewItem
        Dim itemLine As String = ""
        Dim items As String = ""
        Dim itman As String

        ' The first column is the item text, so only the remaining columns are read as subitems.
        ' The value is never below 0, so no subitem is read when there is only one column.
        columnCount = (lvwView.Columns.Count - 1)
        If columnCount < 1 Then
            columnCount = 0
        End If
        Try
            'Copy checked rows
            For Each item In lvwView.CheckedItems
                itemLine = item.Text
                Dim lista As ListViewItem
                ' The new row starts with the item text only, and the column loop below adds the
                ' subitems to it, so it ends up with the same cells as the source row.
                lista = Me.pontostratado.Items.Add(itemLine)
                ' The separator follows the item text only when subitem columns exist, so a
                ' one-column view produces bare item text.
                If columnCount >= 1 Then
                    itemLine &= sSeparator
                End If

                'Get subitems (columns) text for checked rows
                For i = 1 To columnCount
                    Dim a0 As String = "0"
                    Dim a1 As String = "1"
                    Dim a2 As String = "2"
                    Dim a3 As String = "3"
                    Dim a4 As String = "4"
                    Dim a5 As String = "5"
                    Dim a6 As String = "6"
                    Dim a7 As String = "7"
                    Dim a8 As String = "8"

                    ' If a row has fewer subitems than the view has columns, this index raises an
                    ' exception. The Catch then ends the copy, so rows already added to
                    ' pontostratado stay there and the clipboard is not set.
                    itman = item.SubItems(i).Text()
                    lista.SubItems.Add(itman)

                    'Add separator
                    If i < columnCount Then
                        ' Separators go between cell values and not after the last one, which is
                        ' handled by the Else branch.
                        itemLine = itemLine & item.SubItems(i).Text & sSeparator
                    Else
                        itemLine &= item.SubItems(i).Text
                    End If
                Next

                'Create a string with all checked rows
                items &= itemLine & vbNewLine
                ' Cleared so the next checked row starts its own line.
                itemLine = ""
            Next
            'Copy items string to clipboard
            If items.Length > 0 Then
                ' Removes the final vbNewLine, which is two characters, so the clipboard text does
                ' not end with a line break.
                items = items.Substring(0, Len(items) - 2)
                ' Passing True asks for the data to stay on the clipboard after the application
                ' exits.
                Clipboard.SetDataObject(items, True)
            End If

        Catch ex As Exception
            MessageBox.Show("Error while coping items", "Copy Error", MessageBoxButtons.OK)
        End Try

    End Sub

    Private Sub tratamento_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub tratamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Removes every row whose Selected is True. BeginUpdate and EndUpdate suspend repainting while
    ''' the rows are removed. Any exception is reported only through a message box.
    ''' </summary>
    Public Sub RemoveSelectedListViewItems(ByRef lvwView As ListView)
        Dim item As ListViewItem
        Try
            With lvwView
                .BeginUpdate()
                For Each item In .Items
                    If item.Selected = True Then
                        'Remove All Selected Items
                        .Items.Remove(item)
                    End If
                Next
                .EndUpdate()
            End With
        Catch ex As Exception
            MessageBox.Show("Error while removing items.", "Remove Items", MessageBoxButtons.OK)
        End Try

    End Sub


    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only the exact strings "Pelve" and "Útero" check a radio button. Any other value of poo
    ''' leaves auricular unchanged.
    ''' </summary>
    Public Sub pontosauri()
        If poo = "Pelve" Then
            auricular.RadioButton3.Checked = True
        End If
        If poo = "Útero" Then
            auricular.RadioButton19.Checked = True
        End If

    End Sub
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage21_CausesValidationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage21_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)

    End Sub

    Private Sub TabPage21_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage21_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage21_Layout(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LayoutEventArgs)

    End Sub
    Private Sub TabPage21_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage21_PaddingChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)

    End Sub

    Private Sub TabPage21_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabPage21_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)


    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Removes every row and returns how many were removed. The loop bounds are evaluated once
    ''' while cont is still 0, so later increments of cont do not move the end index. With 5 rows it
    ''' removes indices 4, 3, 2, 1, 0 and returns 5. With 0 rows it removes nothing and returns 0.
    ''' </summary>
    Public Function acaba(ByVal LB As System.Windows.Forms.ListView) As Integer
        Dim cont As Integer
        For index As Integer = LB.Items.Count - 1 To cont Step -1
            ' Removing from the highest index downward keeps the indexes still to be visited valid
            ' after each removal.
            LB.Items.RemoveAt(index)
            cont += 1
        Next
        Return (cont)
    End Function

End Class
