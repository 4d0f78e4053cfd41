' Moves rows between ListView controls on the form and copies them to the clipboard. A
' double-click on sintoma copies the first ten columns of its selected row into a new row of
' sintomaspaciente and then passes that list to Eliminar. A double-click on tratamento reads the
' first column of its selected row, stores the trimmed text in mostraponto and calls mostra.
' CopyCheckedListViewRows duplicates each checked row of a given list into pontostratado and puts
' the same rows on the clipboard as separator-delimited text. RemoveSelectedListViewItems and
' acaba delete either the selected rows or all of them, and pontosauri checks one of two radio
' buttons on auricular depending on poo. Errors while copying or removing are caught and shown in
' a message box instead of being raised.
Imports System
Imports System.Data.OleDb
Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read by pontosauri to choose which radio button to check; only "Pelve" and "Útero" have an
    ''' effect.
    ''' </summary>
    Dim poo As String

    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents sintomaspaciente As System.Windows.Forms.ListView
    Friend WithEvents sintoma As System.Windows.Forms.ListView
    ''' <summary>
    ''' Receives a copy of every checked row each time CopyCheckedListViewRows runs, whatever list
    ''' it was given.
    ''' </summary>
    Friend WithEvents pontostratado As System.Windows.Forms.ListView

    Private Sub sintoma_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CNAME As String = "0"
        Dim CDESC As String = "1"
        Dim CQUANT As String = "2"
        Dim CDIAMATERIAL As String = "3"
        Dim CAGRE As String = "4"
        Dim CMINMATERIAL As String = "5"
        Dim CPRIORIDADE As String = "6"
        Dim CMAIORMATERIAL As String = "7"
        Dim CPRECO As String = "8"
        Dim CTPMEDIDA As String = "9"
        Dim CID As String = "10"
        Dim CCODEN As String = "11"
        Dim CUNIDADE As String = "12"
        Dim CDTENTRADA As String = "13"
        Dim CDTSAIDA As String = "14"
        Dim CFORNECEDOR As String = "15"
        Dim ATIVO As String = "16"
        Dim SIFIS As String = "17"

        ' Column indices are passed to GetSelectedColumnItemsInListView as strings. "0" becomes
        ' the row text and "1" through "9" become its nine subitems, in order, so the new row's
        ' columns line up with those of sintoma.
        With sintomaspaciente.Items.Add(GetSelectedColumnItemsInListView( _
        sintoma, CNAME.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CDESC.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CQUANT.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CDIAMATERIAL.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CAGRE.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CMINMATERIAL.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CPRIORIDADE.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CMAIORMATERIAL.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CPRECO.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView( _
            sintoma, CTPMEDIDA.ToString))
        End With
        ' Eliminar runs only after the new row has been added, so the list it receives already
        ' includes that row.
        Eliminar(sintomaspaciente)
    End Sub


    Sub CopyCheckedListViewRows(ByRef lvwView As ListView, _
    ByVal sSeparator As String)
        Dim qua As String
        Dim ncColumns As Integer = 0
        Dim itm As ListViewItem
        Dim itm1 As ListViewItem
        Dim s As String = ""
        Dim s1 As String = ""
        Dim i As Integer = 0
        ' Copies subitems 1 through Columns.Count - 1. The floor of 0 means a list with one
        ' column or none reads no subitem.
        ncColumns = lvwView.Columns.Count - 1
        If ncColumns < 1 Then
            ncColumns = 0
        End If
        Try
            With lvwView
                For Each itm1 In .CheckedItems
                    s = itm1.Text
                    ' The copy is added to pontostratado before any subitem is read. If
                    ' SubItems(i) fails on a row with fewer subitems than columns, the catch
                    ' reports the error, the partial copy stays in pontostratado and nothing
                    ' reaches the clipboard.
                    itm = pontostratado.Items.Add(s)
                    ' Example with three columns and separator ";": a row "A" with subitems "B"
                    ' and "C" gives "A;", then "A;B;", and finally "A;B;C", because the last
                    ' subitem gets no separator after it.
                    If ncColumns >= 1 Then
                        s &= sSeparator
                    End If
                    For i = 1 To ncColumns
                        Dim CNAME As String = "0"
                        Dim CDESC As String = "1"
                        Dim CQUANT As String = "2"
                        Dim CDIAMATERIAL As String = "3"
                        Dim CIDADE As String = "4"
                        Dim CMINMATERIAL As String = "5"
                        Dim CPRIORIDADE As String = "6"
                        Dim CMAIORMATERIAL As String = "7"
                        Dim CPRECO As String = "8"
                        qua = itm1.SubItems(i).Text
                        itm.SubItems.Add(qua)
                        If (i < ncColumns) Then
                            s += itm1.SubItems(i).Text & sSeparator
                        Else
                            s += itm1.SubItems(i).Text
                        End If
                    Next
                    ' Each row ends with vbNewLine, and s is cleared so the next checked row
                    ' starts fresh.
                    s1 &= s & vbNewLine
                    s = ""
                Next
            End With

            ' When no row is checked, s1 stays empty and the clipboard is left untouched.
            If s1.Length > 0 Then
                ' vbNewLine is two characters, so cutting two removes only the final line break.
                ' Rows "A;B;C" and "D;E;F" become "A;B;C" & vbNewLine & "D;E;F".
                s1 = s1.Substring(0, Len(s1) - 2)
                ' The True argument keeps the text on the clipboard after the application exits.
                Clipboard.SetDataObject(s1, True)
            End If
        Catch ex As Exception
            MessageBox.Show("Error while coping items", _
            "Copy Error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub tratamento_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tratamento.DoubleClick
        Dim CCODIGO As String = "0"
        Dim DDRCAO As String
        DDRCAO = GetSelectedColumnItemsInListView( _
        tratamento, CCODIGO)
        ' Trim removes surrounding spaces from the cell text, and mostraponto is set before mostra
        ' is called.
        mostraponto = Trim(DDRCAO)
        mostra()
    End Sub



    Private Sub tratamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tratamento.SelectedIndexChanged

    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Sub RemoveSelectedListViewItems(ByRef lvwView As ListView)
        Dim itm As ListViewItem
        Try
            With lvwView
                ' BeginUpdate holds off repainting until EndUpdate, so removing many rows redraws
                ' the list once.
                .BeginUpdate()
                For Each itm In .Items
                    ' Only rows whose Selected flag is set are removed, and with no selection the
                    ' list is unchanged.
                    If itm.Selected Then
                        .Items.Remove(itm)
                    End If
                Next
                .EndUpdate()
            End With
        Catch ex As Exception
            MessageBox.Show("Error while removing items.", _
            "Remove Items", MessageBoxButtons.OK)
        End Try
    End Sub



    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Sub pontosauri()
        ' Each test compares the whole string, so any other value of poo, including Nothing,
        ' checks no button.
        If poo = "Pelve" Then
            auricular.RadioButton3.Checked = True
        End If
        If poo = "Útero" Then
            auricular.RadioButton19.Checked = True
        End If
    End Sub

    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_CausesValidationChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)

    End Sub

    Private Sub TabPage21_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs)

    End Sub

    Private Sub TabPage21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_PaddingChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs)

    End Sub



    Private Sub TabPage21_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage21_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Function acaba(ByVal LB As ListView) As Integer
        Dim JJ, ii, vv As Integer
        ' ii is never assigned, so it is 0 and the loop stops at index 0. Every row is removed,
        ' last to first, so the remaining indices stay valid. With 0 rows nothing is removed and
        ' the result is 0.
        For JJ = LB.Items.Count - 1 To ii Step -1
            LB.Items.RemoveAt(JJ)
            vv += 1
        Next
        ' For example, 5 rows leave none and return 5.
        acaba = vv
    End Function


End Class
