Imports System.Data.OleDb

''' <summary>
''' Appointment book (table compromisso): lists the appointments of the day picked in the
''' calendar, adds and removes them, and opens alcomp to change one. The callers set GroupBox1.Text
''' and may fill agendaC before ShowDialog; Paciente sets nomeagenda and abertop = "S" so that the
''' new appointment starts as "Retorno para NOME". data holds the day as text (CStr of the date).
''' </summary>
Public Class Agenda

    ''' <summary>
    ''' abertop works as a one-shot flag. It is reset to "N" here, so the description is prefilled
    ''' from nomeagenda only on the first load after a caller sets the flag.
    ''' </summary>
    Private Sub Agenda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If abertop = "S" Then
            compromissoagenda.Text = nomeagenda
            abertop = "N"
        End If
        PreencherAgenda()
    End Sub

    ''' <summary>
    ''' Runs the INSERT or DELETE that the caller built. A failure only shows a message box, and the
    ''' caller still closes oDB and reloads the list as if the command had worked.
    ''' </summary>
    Private Sub ExecutarComandoParametrizado(ByVal oCommand As OleDbCommand)
        Try
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, "FENLALOR - Agenda")
        End Try
    End Sub

    Private Sub PreencherAgenda()
        ' Only the date part of the calendar's first selected day is used, so the list always
        ' shows a single day.
        Dim dia As Date = calendario.SelectionStart.Date
        Dim item As ListViewItem

        GroupBox1.Text = "Compromissos do dia " & dia
        agendaC.Items.Clear()

        oDB.Close()
        AbrirBanco()
        Try
            Dim comando As New OleDbCommand("SELECT * FROM compromisso WHERE data LIKE ? ORDER BY hora", oDB)
            ' The parameter is the day's text followed by %, so LIKE matches rows whose data text
            ' starts with that day. Rows written by incluir_Click store CStr of the same date, so
            ' they match.
            comando.Parameters.AddWithValue("?", CStr(dia) & "%")
            Dim dr As OleDbDataReader = comando.ExecuteReader()
            While dr.Read()
                ' Same columns as the callers fill: hora, descricao, codigo.
                item = agendaC.Items.Add(Trim(dr("hora").ToString))
                item.SubItems.Add(dr("descricao").ToString)
                item.SubItems.Add(dr("codigo").ToString)
            End While
        Catch ex As Exception

        End Try
        ' This line is reached after the read or after a swallowed error, so a failed query leaves
        ' agendaC empty or only partly filled.
        oDB.Close()
    End Sub

    Private Sub calendario_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles calendario.DateChanged
        PreencherAgenda()
    End Sub

    Private Sub Agenda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter is marked handled and replaced by a Tab key press, so Enter moves focus to the
        ' next control.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub incluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles incluir.Click
        ' Only the description is required. An empty hora is stored as an empty string.
        If Trim(compromissoagenda.Text) = "" Then
            compromissoagenda.Focus()
            Exit Sub
        End If

        oDB.Close()
        AbrirBanco()
        Dim comando As New OleDbCommand("INSERT INTO compromisso(hora, descricao, data) VALUES (?, ?, ?)", oDB)
        comando.Parameters.AddWithValue("?", horaagenda.Text)
        comando.Parameters.AddWithValue("?", compromissoagenda.Text)
        ' The day is stored in the same CStr form that PreencherAgenda searches for, so a new row
        ' appears in the list that is reloaded below.
        comando.Parameters.AddWithValue("?", CStr(calendario.SelectionStart.Date))
        ExecutarComandoParametrizado(comando)
        oDB.Close()

        horaagenda.Text = ""
        compromissoagenda.Text = ""
        PreencherAgenda()
    End Sub

    Private Sub alterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alterar.Click, agendaC.DoubleClick
        If agendaC.SelectedItems.Count = 0 Then Exit Sub

        Dim item As ListViewItem = agendaC.SelectedItems(0)
        ' The list columns carry everything alcomp is given: hora, descricao and codigo, plus the
        ' calendar day as text.
        Dim muda As New alcomp
        muda.diaagenda.Text = CStr(calendario.SelectionStart.Date)
        muda.horaagenda.Text = item.Text
        muda.compromissoagenda.Text = item.SubItems(1).Text
        ' codigo goes into ccc so the dialog can tell which row it works on. The list is reloaded
        ' after the dialog closes, so it shows whatever the dialog left in the table.
        muda.ccc.Text = item.SubItems(2).Text
        muda.ShowDialog()

        PreencherAgenda()
    End Sub

    Private Sub excluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles excluir.Click
        If agendaC.SelectedItems.Count = 0 Then Exit Sub

        If MsgBox("Deseja excluir o compromisso?", MsgBoxStyle.YesNo, "FENLALOR - Agenda") = MsgBoxResult.Yes Then
            oDB.Close()
            AbrirBanco()
            Dim comando As New OleDbCommand("DELETE FROM compromisso WHERE codigo = ?", oDB)
            ' codigo is read back from the third column. Val turns non-numeric text into 0, so
            ' "15" targets row 15 and an empty cell targets codigo 0.
            comando.Parameters.AddWithValue("?", CInt(Val(agendaC.SelectedItems(0).SubItems(2).Text)))
            ExecutarComandoParametrizado(comando)
            oDB.Close()
            PreencherAgenda()
        End If
    End Sub

    Private Sub sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sair.Click
        Me.Close()
    End Sub
End Class
