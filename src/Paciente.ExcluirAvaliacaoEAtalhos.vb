' Handles button clicks on the Paciente patient form: deleting one evaluation's rows from ten
' tables, printing a blank record, and opening the Agenda, Meridiano, selecao, sindromeS and
' lingua dialogs. The delete handler takes the patient code from codigu and the busca key from the
' descricao list view, then refreshes the form with Preencherdaficha. All handlers share the
' form-level oDB connection and the dir folder path. The delete handler calls AbrirBanco before
' its commands run, and the agenda handler closes oDB before showing its dialog.
Imports System.Data.OleDb
Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Código para excluir multipla avaiação
        Dim GrupoBusca As String = "1"
        ' For each selected row, iDSelect is set to what GetSelectedColumnItemsInListView returns
        ' for descricao with index 1; with nothing selected the loop body never runs and iDSelect
        ' keeps its earlier value.
        For Each selectedItem As ListViewItem In descricao.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString))
        Next
        ' Every DELETE below runs on oDB, so they rely on AbrirBanco leaving it open after this
        ' close.
        oDB.Close()
        AbrirBanco()
        ' An empty patient code skips the prompt and all deletes, but the list is still refreshed
        ' at the end.
        If codigu.Text <> "" Then
            If MsgBox("    Deseja excluir a avaliação?    ", MsgBoxStyle.YesNo, "FENLALOR") = MsgBoxResult.Yes Then
                ' The deletes run one by one with no transaction, so a failure part way leaves the
                ' earlier tables already cleared, skips the rest and shows one generic message.
                Try
                    ' OleDb binds "?" placeholders by position, not name, so the patient code must
                    ' be added first and the busca value second in every command.
                    Dim Comand10 As String = "DELETE * FROM ficha WHERE codpac = ? AND busca = ?"
                    Dim oCMD10 As New OleDbCommand(Comand10, oDB)
                    oCMD10.Parameters.AddWithValue("?", codigu.Text)
                    ' The busca key is read again from the list view for each command rather than
                    ' taken from iDSelect.
                    oCMD10.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD10.ExecuteNonQuery()
                    ' The same codpac and busca pair is removed in turn from ficha, auricula,
                    ' fichaa, fichab, ficha1, ficha3, tratamento, pulso, outro and dor; adding a
                    ' table means repeating this block with the same parameter order.
                    Dim Comand6 As String = "DELETE * FROM auricula WHERE codpac = ? AND busca = ?"
                    Dim oCMD6 As New OleDbCommand(Comand6, oDB)
                    oCMD6.Parameters.AddWithValue("?", codigu.Text)
                    oCMD6.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD6.ExecuteNonQuery()
                    Dim Comand14 As String = "DELETE * FROM fichaa WHERE codpac = ? AND busca = ?"
                    Dim oCMD14 As New OleDbCommand(Comand14, oDB)
                    oCMD14.Parameters.AddWithValue("?", codigu.Text)
                    oCMD14.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD14.ExecuteNonQuery()
                    Dim Comand15 As String = "DELETE * FROM fichab WHERE codpac = ? AND busca = ?"
                    Dim oCMD15 As New OleDbCommand(Comand15, oDB)
                    oCMD15.Parameters.AddWithValue("?", codigu.Text)
                    oCMD15.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD15.ExecuteNonQuery()
                    Dim Comand7 As String = "DELETE * FROM ficha1 WHERE codpac = ? AND busca = ?"
                    Dim oCMD7 As New OleDbCommand(Comand7, oDB)
                    oCMD7.Parameters.AddWithValue("?", codigu.Text)
                    oCMD7.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD7.ExecuteNonQuery()
                    Dim Comand9 As String = "DELETE * FROM ficha3 WHERE codpac = ? AND busca = ?"
                    Dim oCMD9 As New OleDbCommand(Comand9, oDB)
                    oCMD9.Parameters.AddWithValue("?", codigu.Text)
                    oCMD9.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD9.ExecuteNonQuery()
                    Dim Comand8 As String = "DELETE * FROM tratamento WHERE codpac = ? AND busca = ?"
                    Dim oCMD8 As New OleDbCommand(Comand8, oDB)
                    oCMD8.Parameters.AddWithValue("?", codigu.Text)
                    oCMD8.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD8.ExecuteNonQuery()
                    Dim Comand11 As String = "DELETE * FROM pulso WHERE codpac = ? AND busca = ?"
                    Dim oCMD11 As New OleDbCommand(Comand11, oDB)
                    oCMD11.Parameters.AddWithValue("?", codigu.Text)
                    oCMD11.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD11.ExecuteNonQuery()
                    Dim Comand13 As String = "DELETE * FROM outro WHERE codpac = ? AND busca = ?"
                    Dim oCMD13 As New OleDbCommand(Comand13, oDB)
                    oCMD13.Parameters.AddWithValue("?", codigu.Text)
                    oCMD13.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD13.ExecuteNonQuery()
                    Dim Comand16 As String = "DELETE * FROM dor WHERE codpac = ? AND busca = ?"
                    Dim oCMD16 As New OleDbCommand(Comand16, oDB)
                    oCMD16.Parameters.AddWithValue("?", codigu.Text)
                    oCMD16.Parameters.AddWithValue("?", GetSelectedColumnItemsInListView(descricao, CByte(GrupoBusca.ToString)))
                    oCMD16.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, "FENLALOR")
                End Try
            End If
        End If
        ' Runs whether or not anything was deleted, so the list reflects the database after a
        ' cancel or an error too.
        Preencherdaficha()
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Imprimir ficha em branco?", MsgBoxStyle.YesNo, "FENLALOR") = MsgBoxResult.Yes Then
            ' The blank form is the FICHA.rtf file in the dir folder, passed to Imprimir with True
            ' as its second argument.
            Me.Imprimir(dir & "\FICHA.rtf", True)
        End If

    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        ' abertop and nomeagenda are fields outside this method, set before ShowDialog instead of
        ' being passed to Agenda directly.
        abertop = "S"
        Dim oAg As New Agenda
        Dim DataInicio As DateTime = Date.Now
        ' Formatting to a short date and converting back drops the time, so the caption shows only
        ' the day in the current culture's format.
        Dim DataHoje As Date = CDate(FormatDateTime(Date.Now, DateFormat.ShortDate))
        ' The shared connection is closed before the modal Agenda dialog opens.
        oDB.Close()
        oAg.GroupBox1.Text = "Compromissos do dia " & DataHoje
        nomeagenda = "Retorno para " & TextBox1.Text.ToUpper
        oAg.ShowDialog()
    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        ' Each of these handlers opens a new modal instance and waits until it closes.
        Dim omerid As New Meridiano
        omerid.ShowDialog()
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        Dim osele As New selecao
        osele.ShowDialog()
    End Sub

    Private Sub KryptonButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton8.Click
        Dim signa As New sindromeS
        signa.ShowDialog()
    End Sub

    Private Sub KryptonButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton9.Click
        Dim oLingu As New lingua
        ' Both RTF files are loaded from the lingua subfolder of dir before the dialog is shown,
        ' so a missing file raises an exception here and the dialog never opens.
        oLingu.introducao.LoadFile(dir & "\lingua\Língua Introdução.rtf", RichTextBoxStreamType.RichText)
        oLingu.hipoglossoR.LoadFile(dir & "\lingua\A Região do Hipoglosso.rtf", RichTextBoxStreamType.RichText)
        oLingu.ShowDialog()
    End Sub
End Class
