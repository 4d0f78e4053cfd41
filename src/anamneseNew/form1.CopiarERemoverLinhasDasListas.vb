Imports ComponentFactory.Krypton.Toolkit
Imports Qios.DevSuite.Components
Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Dim poo As String
    Friend WithEvents sintomaspaciente As System.Windows.Forms.ListView
    Friend WithEvents sintoma As System.Windows.Forms.ListView

    Private Sub sintoma_DoubleClick(sender As Object, e As System.EventArgs)
        Dim UMA As String = "0"
        Dim DUO As String = "1"
        Dim TRES As String = "2"
        Dim QUATRO As String = "3"
        Dim CINCO As String = "4"
        Dim SEIS As String = "5"
        Dim SETE As String = "6"
        Dim OITO As String = "7"
        Dim NOVE As String = "8"
        Dim DEZ As String = "9"
        Dim HUM As String = "10"
        Dim DOZE As String = "11"
        Dim TREZE As String = "12"
        Dim CATORZE As String = "13"
        Dim QUINZE As String = "14"
        Dim DEZESSEIS As String = "15"
        Dim DEZESSETE As String = "16"
        Dim DEZOITO As String = "17"

        ' Columns 0 to 9 of the selected symptom row become one new row in the patient's list. The
        ' indexes are passed as strings.
        With sintomaspaciente.Items.Add(GetSelectedColumnItemsInListView(sintoma, UMA.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, DUO.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, TRES.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, QUATRO.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, CINCO.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, SEIS.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, SETE.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, OITO.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, NOVE.ToString))
            .SubItems.Add(GetSelectedColumnItemsInListView(sintoma, DEZ.ToString))
        End With

        Eliminar(sintomaspaciente)
    End Sub

    Public Sub CopyCheckedListViewRows(ByRef lvwView As ListView, _
                                ByVal sSeparator As String)
        Dim pac As String
        Dim x As Integer = 0
        Dim sTemp As String
        Dim sData As String
        Dim lvItem As ListViewItem
        Dim nextItem As ListViewItem
        sTemp = ""
        sData = ""
        Dim colVisible As Integer = 0

        ' This is the index of the last subitem. A list with five columns copies subitems 1 to 4.
        colVisible = lvwView.Columns.Count - 1

        ' If no columns left set colVisible to 0, so no subitem is read
        If colVisible < 1 Then
            colVisible = 0
        End If

        Try

            ' Check for checked items
            With lvwView
                ' Checked rows are copied, not selected ones. With none checked, sData stays empty
                ' and the clipboard is left untouched.
                For Each lvItem In .CheckedItems
                    sTemp = lvItem.Text
                    ' Every checked row is added to pontostratado, whichever ListView was passed
                    ' in, while the clipboard text is being built.
                    nextItem = pontostratado.Items.Add(sTemp)
                    If colVisible >= 1 Then
                        sTemp = sTemp & sSeparator
                    End If
                    For x = 1 To colVisible
                        Dim PELE As String = "0"
                        Dim PESO As String = "1"
                        Dim FUMA As String = "2"
                        Dim ALC As String = "3"
                        Dim UROLOG As String = "4"
                        Dim ITU As String = "5"
                        Dim IUC As String = "6"
                        Dim ITE As String = "7"
                        Dim GINEC As String = "8"

                        pac = lvItem.SubItems(x).Text

                        nextItem.SubItems.Add(pac)

                        ' Only add separator if we are not 
                        ' at the end of the row
                        If x < colVisible Then
                            sTemp = sTemp & lvItem.SubItems(x).Text & sSeparator
                        Else
                            ' No more separators needed
                            sTemp = sTemp & lvItem.SubItems(x).Text
                        End If
                    Next x
                    sData = sData & sTemp & vbNewLine
                    sTemp = ""
                Next lvItem

            End With

            ' Copy built string to clipboard
            If sData.Length > 0 Then
                ' Each row ends with vbNewLine, which is two characters (CR and LF), so this drops
                ' only the last row's line break. Two rows give "r1" CR LF "r2".
                sData = sData.Substring(0, Len(sData) - 2)
                ' True keeps the text on the clipboard after the application closes.
                Clipboard.SetDataObject(sData, True)
            End If

        Catch err As Exception
            ' Rows already added to pontostratado stay there if a later step fails. Only this
            ' message is shown.
            MessageBox.Show("Error while coping items", "Copy Error", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub tratamento_DoubleClick(sender As Object, e As System.EventArgs) Handles tratamento.DoubleClick
        Dim PONTO As String = "0"

        ' Trim strips surrounding spaces from column 0 before mostraponto is set. mostra is called
        ' only after that.
        mostraponto = Trim(GetSelectedColumnItemsInListView(tratamento, PONTO))
        mostra()
    End Sub

    Private Sub tratamento_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles tratamento.SelectedIndexChanged

    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub Button56_Click(sender As Object, e As EventArgs)

    End Sub
    ' <summary>
    ' Removes any item(s) that are selected in the
    ' designated ListView.
    ' </summary>
    ' <param name="lvwView">Needs to know the correct
    ' ListView for removal.
    ' </param>
    ' <remarks>Important: lvwView must be passed as a reference</remarks>
    Public Sub RemoveSelectedListViewItems(ByRef lvwView As ListView)

        Dim lvwItem As ListViewItem

        Try

            ' Initialize control modifications
            With lvwView
                ' Don't draw the control until after all
                ' items are removed
                .BeginUpdate()

                ' Check for selected items
                For Each lvwItem In .Items
                    If (lvwItem.Selected) Then
                        ' Remove the selected item
                        .Items.Remove(lvwItem)
                    End If
                Next lvwItem

                ' Ok draw things back to normal
                .EndUpdate()

            End With

        Catch err As Exception
            MessageBox.Show("Error while removing items.", _
                            "Remove Items", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Returns the number of rows removed.
    ''' </summary>
    Function acaba(ByVal LB As ListView) As Integer
        ' LB é a ListView cujos itens se pretende eliminar de forma rápida
        ' Começa por atribuir o último índice da ListView a itens
        Dim itens As Integer = LB.Items.Count - 1
        ' E declara as variáveis inteiras i, dela e rvalue
        Dim i As Integer
        Dim dela As Integer
        Dim rvalue As Integer
        ' Usa um ciclo FOR..NEXT que começa com itens e acaba em dela
        ' para ir descontando 1 unidade, representando a remoção de um índice
        ' nesta função
        For i = itens To dela Step -1
            LB.Items.RemoveAt(i)
            rvalue = rvalue + 1
        Next i
        Return rvalue
    End Function

    Public Sub pontosauri()
        ' Only these two exact values mark a point on the auricular chart. Any other value of poo
        ' leaves both radio buttons as they are.
        If poo = "Pelve" Then
            auricular.RadioButton3.Checked = True
        End If
        If poo = "Útero" Then
            auricular.RadioButton19.Checked = True
        End If
    End Sub

End Class
End Namespace
