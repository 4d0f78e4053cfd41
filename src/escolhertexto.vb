' Shows rows of the aulas table, sorted by materia, in the viwPrincipal list and looks up the row
' for the clicked materia. Both queries go through CarregarDataSet, which leaves its result in the
' shared Module1.oDataTable. The code then loops over those rows using the shared
' Module1.oDataRow. Pressing Enter moves to the next control, and both exit commands close the
' shared oDB connection before closing the form.
Imports System.Data.OleDb
Public Class escolhertexto
    Dim iDSelect As String = ""
    Dim fulanu As String = ""
    Private Sub Aluno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim letra As Char
        letra = e.KeyChar
        ' Keys.Enter converts to the carriage-return character, which is what the KeyChar value
        ' carries when Enter is pressed.
        Dim enter As Char = Convert.ToChar(Keys.Enter)
        If letra = enter Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub Limpar()
        Dim objControl As Control
        ' Only the form's direct children are visited, so text boxes inside containers keep their
        ' text.
        For Each objcontrol In Controls
            If TypeOf (objControl) Is TextBox Then
                objControl.Text = ""
            End If
        Next
    End Sub

    Private Sub PreencherViwPrincipal()
        Dim oListItem As ListViewItem
        Dim Cont As Integer

        Dim sql As String = ""
        sql = sql & " SELECT * FROM aulas     " & _
        "ORDER BY materia "
        CarregarDataSet(sql)
        ' The list is cleared before it is refilled, so calling this again does not duplicate
        ' entries.
        viwPrincipal.Items.Clear()
        For Each Module1.oDataRow In Module1.oDataTable.Rows
            If (oDataRow IsNot DBNull.Value) Then
                'Carrega a ListView
                oListItem = viwPrincipal.Items.Add(oDataRow.Item("materia"))
                oListItem.SubItems.Add(oDataRow.Item("turma"))
                oListItem.SubItems.Add(oDataRow.Item("numerodeaula"))
            End If
        Next
        Cont = viwPrincipal.Items.Count
        ' For example, three returned rows give "TOTAL DE MATÉRIAS: 3".
        Me.embaixo.Text = "TOTAL DE MATÉRIAS: " & Cont
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        embaixo.Text = ""
    End Sub

    Private Sub tsbNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNovo.Click
        Limpar()
    End Sub

    Private Sub viwPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viwPrincipal.Click
        'Pega o texto selecionado
        Dim oItem As ListViewItem
        ' When several items are selected, the last one wins; with none selected, iDSelect keeps
        ' its earlier value.
        For Each oItem In viwPrincipal.SelectedItems
            iDSelect = oItem.Text
        Next
        Dim sql As String = ""
        sql = sql & " SELECT * FROM aulas    "
        ' Single quotes are doubled so the value stays inside the SQL literal, for example O'Neil
        ' becomes 'O''Neil'.
        sql = sql & " WHERE materia = '" & Replace(iDSelect, "'", "''") & "'"
        CarregarDataSet(sql)
        For Each Module1.oDataRow In Module1.oDataTable.Rows

        Next
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        oDB.Close()
        Me.Close()
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        oDB.Close()
        Me.Close()
    End Sub
End Class
