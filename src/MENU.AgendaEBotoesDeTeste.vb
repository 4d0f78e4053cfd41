' Handles button clicks on the MENU form. The agenda button closes oDB and calls AbrirBanco, runs
' a query for today's rows of compromisso through CarregarDataSet, and reads the result from
' oDataTable. It then fills a new Agenda form's list with those rows, shows it modally and
' disposes it. The other three buttons each open a dialog modally.
Imports AxShockwaveFlashObjects
Imports System.Data.OleDb
Partial Public Class MENU
    Inherits System.Windows.Forms.Form

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        Dim Mycls As Agenda = New Agenda
        ' oDB is closed again after loading, before the dialog opens, so no connection is held
        ' while the Agenda form is open.
        oDB.Close()
        AbrirBanco()
        Dim oListViewItem As System.Windows.Forms.ListViewItem

        Dim agora As Date = Date.Now
        Dim Data As Date
        Data = FormatDateTime(Date.Now, DateFormat.ShortDate)
        Mycls.GroupBox1.Text = "Compromissos do dia " & Data

        Dim sql As String = ""
        sql = ""
        ' agora is turned into text with the machine's current short date format, without the
        ' time, so the LIKE prefix follows that format.
        sql = " SELECT * FROM compromisso  WHERE data LIKE '" & FormatDateTime(agora, DateFormat.ShortDate) & "%' ORDER BY data "
        CarregarDataSet(sql)
        Mycls.agendaC.Items.Clear()
        ' Each row's trimmed hora becomes the item text, so subitem 1 is descricao and subitem 2
        ' is codigo.
        For Each oDataRow In oDataTable.Rows
            If Not oDataRow Is DBNull.Value Then
                oListViewItem = Mycls.agendaC.Items.Add(Trim(oDataRow.Item("hora")))
                oListViewItem.SubItems.Add(oDataRow.Item("descricao"))
                oListViewItem.SubItems.Add(oDataRow.Item("codigo"))
            End If
        Next

        oDB.Close()
        Mycls.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        Mycls.Dispose()
    End Sub

    Private Sub thetaSparkle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thetaSparkle.Click
        My.Forms.FENLALOR_KryptonFormExamples_form1.ShowDialog()
    End Sub

    Private Sub KryptonCheckButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckButton1.Click
        Anam.ShowDialog()
    End Sub

    Private Sub KryptonCheckButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckButton2.Click
        My.Forms.FENLALOR_anamneseNew_form1.ShowDialog()
    End Sub


End Class
