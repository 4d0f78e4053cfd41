''' <summary>
''' Lets the user find a patient record and load it into the Paciente form. Preencher1 and
''' PreencherViwPrincipal2 run a query through CarregarDataSet, read the rows from the shared
''' oDataTable and fill the popai list with name, address, number, city, state, phone and cod in
''' columns 0 to 6. Each change to procurarM filters the list again by name prefix. Clicking a row
''' reads column 6 of the selection, reloads that patient by cod, copies its fields into Paciente's
''' controls and closes this window. KryptonButton1 resets the list to all patients and stripes its
''' rows.
''' </summary>
Public Class ProcPaciente
    ''' <summary>
    ''' Holds the cod text of the current selection, as returned for column 6 when a row is clicked.
    ''' </summary>
    Dim iDSelect As String = ""
    Dim fulanu As String = ""
    Dim povinho As String = ""
    Dim numbromateria As Double
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Preencher1()
        Dim gettoe As String = ""
        ' Loads every patient sorted by name; the SubItems order below fixes the column indexes
        ' that popai_Click depends on.
        gettoe = gettoe & " SELECT * FROM paciente " & _
                 "    ORDER BY nome "
        CarregarDataSet(gettoe)
        popai.Items.Clear()

        For Each oDataRow In oDataTable.Rows
            If Not oDataRow Is DBNull.Value Then
                Dim litem As ListViewItem = popai.Items.Add(oDataRow.Item("nome"))
                litem.SubItems.Add(oDataRow.Item("endereco"))
                litem.SubItems.Add(oDataRow.Item("numero"))
                litem.SubItems.Add(oDataRow.Item("cidade"))
                litem.SubItems.Add(oDataRow.Item("estado"))
                litem.SubItems.Add(oDataRow.Item("telefone"))
                ' cod lands in column 6, which popai_Click reads back to look the patient up
                ' again.
                litem.SubItems.Add(oDataRow.Item("cod"))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Walks the selected items and joins the text of the given column, one line per item, using
    ''' Text for column 0 and SubItems for the rest. Returns Nothing when the column is past the
    ''' last one, when nothing is selected, or when reading a subitem throws.
    ''' </summary>
    Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, _
                                  ByVal Column As Byte) As String
        'Purpose: Returns selected items of a specific
        '         column as a carriage-return delimited string

        Dim lvwItem As ListViewItem
        Dim strSelItm As String = ""
        Dim strRetVal As String = ""

        'Make sure requested column doesn't exceed
        'the number of columns in the ListView
        If Column <= lvwView.Columns.Count - 1 Then

            Try
                'Let's set a Reference to the ListView for less typing
                With lvwView
                    For Each lvwItem In .SelectedItems
                        If Column = 0 Then
                            strSelItm = lvwItem.Text
                            strRetVal = _
                                strRetVal & strSelItm & vbCrLf
                        Else
                            strSelItm = _
                                lvwItem.SubItems(Column).Text
                            strRetVal = _
                                strRetVal & strSelItm & vbCrLf
                        End If

                    Next
                End With

                ' Drops the trailing vbCrLf, which is two characters: selecting cods 12 and 15
                ' builds 12, CrLf, 15, CrLf and returns 12, CrLf, 15.
                If strRetVal.Length > 0 Then
                    strRetVal = strRetVal.Substring(0, _
                               Len(strRetVal) - 2)
                    GetSelectedColumnItemsInListView = strRetVal
                End If
            Catch err As Exception
                GetSelectedColumnItemsInListView = Nothing
            End Try
        End If
    End Function

    Public Sub ColorStripeListViewRowsBackColor( _
              ByRef lvwView As ListView, _
              ByVal LightColor As Color, _
              ByVal DarkColor As Color)
        'Purpose:  Uses 2 colors to alternate a ListView
        '         row's backcolor

        Dim lvwItem As ListViewItem
        With lvwView
            .BeginUpdate()   'so the listview doesn't flicker

            For Each lvwItem In .Items
                ' Mod 2 is nonzero for odd indexes, so rows 1, 3 and 5 get LightColor while rows
                ' 0, 2 and 4 get DarkColor.
                If lvwItem.Index Mod 2 Then
                    lvwItem.BackColor = LightColor
                Else
                    lvwItem.BackColor = DarkColor
                End If
            Next

            .EndUpdate()
        End With
    End Sub

    Private Sub popai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popai.Click
        ' Column 6 holds cod, as laid out by the fill methods.
        Dim listuti As String = "6"
        For Each litem As ListViewItem In popai.SelectedItems
            iDSelect = Me.GetSelectedColumnItemsInListView(popai, CByte(listuti.ToString))
        Next

        Dim gettoe As String = ""
        ' The selected cod text is appended without quotes, so selecting one row with cod 12 gives
        ' WHERE cod = 12.
        gettoe = gettoe & " SELECT * FROM paciente WHERE cod = " & _
                 Me.GetSelectedColumnItemsInListView(popai, CByte(listuti.ToString)) & _
                 ""

        CarregarDataSet(gettoe)
        ' Copies each column of the fetched row into Paciente's controls; if several rows came
        ' back, the last one's values remain.
        For Each oDataRow In oDataTable.Rows
            Paciente.TextBox1.Text = oDataRow.Item("nome")
            Paciente.TextBox2.Text = oDataRow.Item("endereco")
            Paciente.TextBox3.Text = oDataRow.Item("numero")
            Paciente.TextBox8.Text = oDataRow.Item("cidade")
            Paciente.TextBox10.Text = oDataRow.Item("bairro")
            Paciente.TextBox7.Text = oDataRow.Item("estado")
            Paciente.MaskedTextBox3.Text = oDataRow.Item("cep")
            Paciente.TextBox9.Text = oDataRow.Item("complemento")
            Paciente.MaskedTextBox1.Text = oDataRow.Item("telefone")
            Paciente.MaskedTextBox2.Text = oDataRow.Item("nascimento")
            Paciente.TextBox4.Text = oDataRow.Item("civil")
            Paciente.TextBox5.Text = oDataRow.Item("profissao")
            Paciente.TextBox6.Text = oDataRow.Item("religiao")
            Paciente.MaskedTextBox4.Text = oDataRow.Item("cpf")
            Paciente.ComboBox1.Text = oDataRow.Item("sexo")
            Paciente.codigu.Text = oDataRow.Item("cod")
        Next
        Me.Label2.Visible = False
        Me.procurarM.Visible = False
        ' Enables Button6 on Paciente once a patient has been loaded into it.
        Paciente.Button6.Enabled = True
        Me.Close()
    End Sub

    Private Sub PreencherViwPrincipal2()
        Dim gettoe As String = ""

        ' Doubles apostrophes so a name like O'Neil stays inside the literal, and the trailing %
        ' makes this a prefix match: typing Ma gives nome LIKE 'Ma%'. An empty box gives LIKE '%',
        ' which lists every patient.
        gettoe = gettoe & " SELECT * FROM paciente WHERE nome LIKE '" & procurarM.Text.Replace("'", "''") & _
                 "%' " & _
                   "  ORDER BY nome "
        CarregarDataSet(gettoe)
        popai.Items.Clear()

        For Each oDataRow In oDataTable.Rows
            If Not oDataRow Is DBNull.Value Then
                Dim litem As ListViewItem = popai.Items.Add(oDataRow.Item("nome"))
                litem.SubItems.Add(oDataRow.Item("endereco"))
                litem.SubItems.Add(oDataRow.Item("numero"))
                litem.SubItems.Add(oDataRow.Item("cidade"))
                litem.SubItems.Add(oDataRow.Item("estado"))
                litem.SubItems.Add(oDataRow.Item("telefone"))
                litem.SubItems.Add(oDataRow.Item("cod"))
            End If
        Next

    End Sub

    Private Sub procurarM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles procurarM.TextChanged
        ' Runs a fresh query on every change to the box; rows refilled here get no striping.
        PreencherViwPrincipal2()
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Paciente.TextBox1.Focus()
        Me.Close()
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Preencher1()
        Me.Label1.Text = ""
        Me.Label2.Visible = True
        Me.procurarM.Visible = True
        Me.procurarM.Text = ""
        Me.procurarM.Focus()
        ColorStripeListViewRowsBackColor(popai, Color.White, Color.Orange)
    End Sub

    ''' <summary>
    ''' Returns focus to Paciente's name box and closes without loading anything.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Paciente.TextBox1.Focus()
        Me.Close()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Preencher1 loads all patients first. Clearing procurarM afterwards can raise TextChanged
        ' and refill the list through PreencherViwPrincipal2 with an empty prefix. Striping
        ' therefore comes last so it covers whichever fill ran.
        Preencher1()
        Me.Label1.Text = ""
        Me.Label2.Visible = True
        Me.procurarM.Visible = True
        Me.procurarM.Text = ""
        Me.procurarM.Focus()
        ColorStripeListViewRowsBackColor(popai, Color.White, Color.Orange)
    End Sub
End Class
