' Handles the patient form's save, update and delete actions, and the creation and deletion of
' dated assessments, all as SQL text run on the shared oDB connection. Patient rows live in
' Paciente and are keyed by cod. Each assessment is spread across several tables that share codpac
' (the patient's cod) and a busca day key, so creating or deleting one works table by table with
' the same pair. Before each database action the handlers close oDB and call AbrirBanco, and user
' text passes through TextoSql or NumeroSql before it is spliced into the SQL. Saving a patient
' reads its cod back into codigu, and the assessment and delete actions depend on that value.
Imports System.Data.OleDb

Partial Public Class Paciente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal. For example,
    ''' "D'Ávila" becomes "D''Ávila", which the database reads back as one quote.
    ''' </summary>
    Private Shared Function TextoSql(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Val reads only the leading numeric part of the text, so "12abc" gives 12 and empty or
    ''' non-numeric text gives 0. Formatting with the invariant culture keeps a decimal point as "."
    ''' whatever the machine's regional settings are.
    ''' </summary>
    Private Shared Function NumeroSql(ByVal valor As String) As String
        Return Val(valor).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Deletes one assessment of the current patient from every assessment table, after a
    ''' confirmation. The row is identified by codigu and by the busca value taken from column index
    ''' 1 of the selection in descricao.
    ''' </summary>
    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ListaDeitens As String = "1"
        ' Every pass makes the same call, so iDSelect ends up holding whatever the call returns
        ' after the last selected item. With no selection the loop body never runs.
        For Each meusitensi As ListViewItem In descricao.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))
        Next

        ' Closing and then calling AbrirBanco makes the deletes below run on oDB after it has been
        ' opened again, whatever state earlier handlers left it in.
        oDB.Close()
        AbrirBanco()
        ' Without a loaded patient code nothing is deleted, but the list is still refreshed at the
        ' end.
        If codigu.Text <> "" Then
            If MsgBox("    Deseja excluir a avaliação?    ", MsgBoxStyle.YesNo, "FENLALOR") = vbYes Then

                ' The deletes run one by one with no transaction. If one throws, the rest are
                ' skipped and the tables already processed keep their deletions. Only a generic
                ' message is shown.
                Try
                    Dim excluir As String
                    ' The same codpac and busca filter is repeated for each of the ten tables, so
                    ' the key is read from the ListView again for every statement.
                    excluir = "DELETE * FROM ficha WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim reger As New OleDb.OleDbCommand(excluir, oDB)
                    reger.ExecuteNonQuery()
                    Dim excluird As String
                    excluird = "DELETE * FROM auricula WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim regerd As New OleDb.OleDbCommand(excluird, oDB)
                    regerd.ExecuteNonQuery()
                    Dim excluirda As String
                    excluirda = "DELETE * FROM fichaa WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim regerda As New OleDb.OleDbCommand(excluirda, oDB)
                    regerda.ExecuteNonQuery()
                    Dim excluirdb As String
                    excluirdb = "DELETE * FROM fichab WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim regerdb As New OleDb.OleDbCommand(excluirdb, oDB)
                    regerdb.ExecuteNonQuery()
                    Dim excluir1 As String
                    excluir1 = "DELETE * FROM ficha1 WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim rege1r As New OleDb.OleDbCommand(excluir1, oDB)
                    rege1r.ExecuteNonQuery()
                    Dim excluir3 As String
                    excluir3 = "DELETE * FROM ficha3 WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim rege3r As New OleDb.OleDbCommand(excluir3, oDB)
                    rege3r.ExecuteNonQuery()
                    Dim excluirt As String
                    excluirt = "DELETE * FROM tratamento WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim regert As New OleDb.OleDbCommand(excluirt, oDB)
                    regert.ExecuteNonQuery()
                    Dim excluirp As String
                    excluirp = "DELETE * FROM pulso WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim regerp As New OleDb.OleDbCommand(excluirp, oDB)
                    regerp.ExecuteNonQuery()
                    Dim excluiro As String
                    excluiro = "DELETE * FROM outro WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim regero As New OleDb.OleDbCommand(excluiro, oDB)
                    regero.ExecuteNonQuery()
                    Dim excluiro2 As String
                    excluiro2 = "DELETE * FROM dor WHERE codpac = " & NumeroSql(codigu.Text) & " AND busca =  '" & TextoSql(GetSelectedColumnItemsInListView(descricao, CByte(ListaDeitens.ToString))) & "'"
                    Dim rego2er As New OleDb.OleDbCommand(excluiro2, oDB)
                    rego2er.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, "FENLALOR")
                End Try

            End If

        End If
        ' Runs whether or not the user confirmed, so the assessment list always reflects the
        ' database after this handler.
        Preencherdaficha()

    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("Imprimir ficha em branco?", MsgBoxStyle.YesNo, "FENLALOR") = vbYes Then
            Imprimir(dir & "\FICHA.rtf", True)
        End If

    End Sub
    Private Sub CloudStartMenuButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        abertop = "S"
        Dim mostro As New Agenda
        Dim dataatualqui As Date = Date.Now
        ' Formatting as a short date and converting back to Date drops the time of day, so the
        ' group box title shows only the day.
        Dim breu As Date = FormatDateTime(Date.Now, DateFormat.ShortDate)
        oDB.Close()
        mostro.GroupBox1.Text = "Compromissos do dia " & breu
        ' nomeagenda and abertop are set before the dialog opens, which lets the Agenda form pick
        ' them up while it is shown.
        nomeagenda = "Retorno para " & TextBox1.Text.ToUpper
        mostro.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mostro As New Meridiano
        mostro.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mostro As New selecao
        mostro.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sin As New sindromeS
        sin.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim mostro = New lingua
        ' Both rich-text documents are loaded from fixed paths under dir before the dialog opens.
        ' A missing file makes LoadFile throw here.
        mostro.introducao.LoadFile(dir & "\lingua\Língua Introdução.rtf", RichTextBoxStreamType.RichText)
        mostro.hipoglossoR.LoadFile(dir & "\lingua\A Região do Hipoglosso.rtf", RichTextBoxStreamType.RichText)
        mostro.ShowDialog()
    End Sub

    Private Sub QMenuItem1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem1.MenuItemActivated
        Limpar()
    End Sub

    Private Sub QMenuItem1_MenuItemActivating(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuCancelEventArgs) Handles QMenuItem1.MenuItemActivating

    End Sub

    Private Sub QMenuItem5_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem5.MenuItemActivated
        'cadastro de paciente aqui no clico
        oDB.Close()
        AbrirBanco()
        If Trim(MaskedTextBox2.Text) = "/  /" Then
        End If

        If TextBox1.Text <> "" Then

            ' The name is upper-cased and trimmed before it is checked and stored, so "ana " and
            ' "ANA" count as the same patient.
            Dim NOMAO As String = TextBox1.Text.ToUpper.Trim
            fulanu = ""
            Try
                ' Looks for an existing patient with exactly this name. Only the first row read
                ' matters for the duplicate check.
                Dim comando3 As New OleDb.OleDbCommand("select * from Paciente WHERE nome = '" & TextoSql(NOMAO) & "'  ORDER BY nome", oDB)
                Dim dr3 As OleDb.OleDbDataReader
                dr3 = comando3.ExecuteReader()
                ' When no patient has this name, Read returns False, reading the column throws,
                ' and the empty Catch leaves fulanu empty.
                dr3.Read()
                fulanu = (dr3("nome"))

            Catch ex As Exception
            End Try
            ' Closing the connection also closes dr3, so the insert and the read-back below can run.
            oDB.Close()
            AbrirBanco()
            ' fulanu was cleared just before the lookup, so it matches only when the read above
            ' found a row with the same normalised name.
            If fulanu = TextBox1.Text.ToUpper.Trim Then
                MsgBox("Cliente já existe  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de clientes")
                Exit Sub
            Else
                ' Instanciando uma string contendo um instruçao SQL
                Dim detodos As String
                If TextBox1.Text <> "" Then
                    detodos = TextBox1.Text
                    'Instanciando a string a qual sera usada como comando de instrução SQL

                    Dim strSQL As String = ""

                    ' Columns and values are listed in the same order. Every value goes in as
                    ' quoted text except the birth date, which goes in through CDate.
                    strSQL += " INSERT INTO Paciente(nome,          "
                    strSQL += "endereco, numero, cidade, bairro, estado, cep, complemento, telefone, nascimento, civil, profissao, religiao, cpf, sexo )        "
                    strSQL += " VALUES ('" & TextoSql(NOMAO) & "',     "
                    strSQL += "         '" & TextoSql(TextBox2.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox3.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox8.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox10.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox7.Text) & "',   "
                    strSQL += "         '" & TextoSql(MaskedTextBox3.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox9.Text) & "',   "
                    strSQL += "         '" & TextoSql(MaskedTextBox1.Text) & "',   "
                    ' CDate parses the masked birth date with the current culture. An incomplete
                    ' mask such as "  /  /" makes it throw, and that exception is not caught by
                    ' this handler.
                    strSQL += "         '" & CDate(MaskedTextBox2.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox4.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox5.Text) & "',   "
                    strSQL += "         '" & TextoSql(TextBox6.Text) & "',   "
                    strSQL += "         '" & TextoSql(MaskedTextBox4.Text) & "',   "
                    strSQL += "         '" & TextoSql(ComboBox1.Text) & "')   "

                    ' After the insert the cod that the database generated is unknown, so it is
                    ' read back below by name.
                    ExecutarComando(strSQL)
                    codigu.Text = ""
                    Try
                        ' Because duplicate names were refused above, the first row with this name
                        ' is taken to be the one just inserted. If the read fails, codigu stays
                        ' empty.
                        Dim comando As New OleDb.OleDbCommand("select * from Paciente WHERE nome = '" & TextoSql(NOMAO) & "'  ORDER BY nome", oDB)
                        Dim dr As OleDb.OleDbDataReader
                        dr = comando.ExecuteReader()
                        dr.Read()
                        codigu.Text = (dr("cod"))

                    Catch ex As Exception
                    End Try

                    ' The new-assessment button is enabled only after a patient has been saved
                    ' here and read back.
                    If codigu.Text <> "" Then
                        Button6.ForeColor = System.Drawing.Color.Black
                        Button6.Enabled = True
                        Button6.ForeColor = System.Drawing.Color.Black
                    End If
                Else
                    MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Overwrites every patient column for the row whose cod is in codigu. When no patient is
    ''' loaded, nothing is written.
    ''' </summary>
    Private Sub QMenuItem4_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem4.MenuItemActivated
        oDB.Close()
        AbrirBanco()
        If codigu.Text <> "" Then

            Dim pp As String = ""
            pp += " UPDATE Paciente "
            ' Unlike the insert, nome is written exactly as typed, without upper-casing or
            ' trimming, which can affect later exact-name lookups.
            pp += " SET nome = '" & TextoSql(TextBox1.Text) & "', "
            pp += "     endereco = '" & TextoSql(TextBox2.Text) & "', "
            pp += "     numero =   '" & TextoSql(TextBox3.Text) & "',   "
            pp += "     cidade =     '" & TextoSql(TextBox8.Text) & "',   "
            pp += "     bairro =     '" & TextoSql(TextBox10.Text) & "',   "
            pp += "     estado =     '" & TextoSql(TextBox7.Text) & "',   "
            pp += "     cep =     '" & TextoSql(MaskedTextBox3.Text) & "',   "
            pp += "     complemento =    '" & TextoSql(TextBox9.Text) & "',   "
            pp += "     telefone =    '" & TextoSql(MaskedTextBox1.Text) & "',   "
            pp += "     nascimento =   '" & CDate(MaskedTextBox2.Text) & "',   "
            pp += "     civil =     '" & TextoSql(TextBox4.Text) & "',   "
            pp += "     profissao =     '" & TextoSql(TextBox5.Text) & "',   "
            pp += "     religiao =    '" & TextoSql(TextBox6.Text) & "',   "
            pp += "     cpf  =  '" & TextoSql(MaskedTextBox4.Text) & "',   "
            pp += "     sexo  =  '" & TextoSql(ComboBox1.Text) & "'   "
            ' NumeroSql turns the code text into a bare number, so the WHERE clause compares cod
            ' numerically.
            pp += " WHERE cod = " & NumeroSql(codigu.Text) & ""

            ExecutarComando(pp)

        End If

    End Sub

    Private Sub QMenuItem8_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem8.MenuItemActivated
        oDB.Close()
        AbrirBanco()
        If codigu.Text <> "" Then
            If MsgBox("    Deseja excluir o cliente?    ", MsgBoxStyle.YesNo, "FENLALOR") = vbYes Then

                ' The Paciente row is deleted first and the assessment tables follow. A failure
                ' partway leaves the later tables untouched and shows only the generic message.
                Try
                    Dim excluir As String
                    ' The assessment tables are filtered by codpac alone, so every assessment of
                    ' this patient, on any day, is removed.
                    excluir = "DELETE * FROM paciente WHERE cod = " & NumeroSql(codigu.Text) & ""
                    Dim reger As New OleDb.OleDbCommand(excluir, oDB)
                    reger.ExecuteNonQuery()
                    Dim excluir2 As String
                    excluir2 = "DELETE * FROM ficha WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger2 As New OleDb.OleDbCommand(excluir2, oDB)
                    reger2.ExecuteNonQuery()
                    Dim excluir2b As String
                    excluir2b = "DELETE * FROM fichaa WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger2b As New OleDb.OleDbCommand(excluir2b, oDB)
                    reger2b.ExecuteNonQuery()
                    Dim excluir2bv As String
                    excluir2bv = "DELETE * FROM fichab WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger2bv As New OleDb.OleDbCommand(excluir2bv, oDB)
                    reger2bv.ExecuteNonQuery()
                    Dim excluir6 As String
                    excluir6 = "DELETE * FROM ficha1 WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger6 As New OleDb.OleDbCommand(excluir6, oDB)
                    reger6.ExecuteNonQuery()
                    Dim excluir3 As String
                    excluir3 = "DELETE * FROM ficha3 WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger3 As New OleDb.OleDbCommand(excluir3, oDB)
                    reger3.ExecuteNonQuery()
                    Dim excluir4 As String
                    excluir4 = "DELETE * FROM tratamento WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger4 As New OleDb.OleDbCommand(excluir4, oDB)
                    reger4.ExecuteNonQuery()
                    Dim excluir5 As String
                    excluir5 = "DELETE * FROM pulso WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger5 As New OleDb.OleDbCommand(excluir5, oDB)
                    reger5.ExecuteNonQuery()
                    Dim excluir7 As String
                    excluir7 = "DELETE * FROM outro WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim reger7 As New OleDb.OleDbCommand(excluir7, oDB)
                    reger7.ExecuteNonQuery()
                    Dim excluiro2 As String
                    excluiro2 = "DELETE * FROM dor WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim rego2er As New OleDb.OleDbCommand(excluiro2, oDB)
                    rego2er.ExecuteNonQuery()
                    Dim excluird As String
                    excluird = "DELETE * FROM auricula WHERE codpac = " & NumeroSql(codigu.Text) & ""
                    Dim regerd As New OleDb.OleDbCommand(excluird, oDB)
                    regerd.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, "FENLALOR")
                End Try
            End If

        End If
        ' Clears the form even when the user declined or no patient was loaded.
        Limpar()
    End Sub
    Private Sub QMenuItem6_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles QMenuItem6.MenuItemActivated
        Me.Close()
    End Sub


    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' Preencher runs before ProcPaciente is shown, so the search dialog opens with data
        ' already prepared.
        Preencher()
        If TextBox1.Text <> "" Then
            ' With an empty name box, Label1 keeps whatever text it already had.
            ProcPaciente.Label1.Text = "Nomes iniciados com: " & TextBox1.Text
        End If

        ' Label2 and procurarM are hidden each time before the dialog is shown modally, so this
        ' caller always sees the same reduced search view.
        ProcPaciente.Label2.Visible = False
        ProcPaciente.procurarM.Visible = False
        ProcPaciente.ShowDialog()

        TextBox1.Focus()

        Button6.ForeColor = System.Drawing.Color.Black
        ' Runs after the modal dialog returns, so the assessment list is refreshed for whichever
        ' patient the form holds at that point.
        Preencherdaficha()
    End Sub

    ''' <summary>
    ''' Creates today's assessment for the loaded patient: it copies the form fields into shared
    ''' variables, builds the busca day key, refuses a second assessment on the same day and inserts
    ''' starter rows before opening the assessment form.
    ''' </summary>
    Private Sub KryptonButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'primeiro verificar se tem o cara lá na ficha
        Dim form1 As New anamneseNew.form1
        ' These shared variables carry the patient's data to other forms. They are filled before
        ' anything is checked, so they are set even when the handler later exits early.
        t1 = TextBox1.Text
        t2 = TextBox2.Text
        t3 = TextBox3.Text
        t8 = TextBox8.Text
        t10 = TextBox10.Text
        t7 = TextBox7.Text
        m3 = MaskedTextBox3.Text
        t9 = TextBox9.Text
        m1 = MaskedTextBox1.Text
        ' CDate throws on an incomplete birth-date mask, which stops the handler before any
        ' insert.
        m2 = CDate(MaskedTextBox2.Text)
        t4 = TextBox4.Text
        t5 = TextBox5.Text
        t6 = TextBox6.Text
        m4 = MaskedTextBox4.Text
        c1 = ComboBox1.Text
        Dim ovo As String = Me.TextBox1.Text
        Dim NOMAO As String = TextBox1.Text.ToUpper.Trim
        coisona = NOMAO
        ' h starts as the full date-time text, which includes separators and so can never equal
        ' the eight-digit gerador. Only a successful read below can make the duplicate test true.
        Dim h As String = Date.Now
        Dim ha As String = Date.Now.ToString("dd")
        Dim hamezinho As String = Date.Now.ToString("MM")
        Dim haanozinho As String = CStr(Date.Now.Year())
        ' Day and month have two digits each, so day 7 and month 9 give "0709" followed by the
        ' four-digit year. This string is the busca key that links one assessment's rows across
        ' all its tables.
        Dim gerador As String = Trim(ha) & Trim(hamezinho) & Trim(haanozinho)
        codigu1 = codigu.Text
        tudu1 = gerador
        form1.TextBox1.Text = ovo
        form1.dt.Text = Date.Now

        form1.tud.Text = gerador
        oDB.Close()

        AbrirBanco()
        Try
            ' Looks in ficha for a row with this name and today's key. When none exists, the read
            ' throws and the empty Catch leaves fulanu and h unchanged.
            Dim comandoz As New OleDb.OleDbCommand("select * from ficha WHERE nome = '" & TextoSql(NOMAO) & "'  AND busca = '" & gerador.ToString & "'  ORDER BY nome", oDB)
            Dim drz As OleDb.OleDbDataReader
            drz = comandoz.ExecuteReader()
            drz.Read()
            fulanu = (drz("nome"))
            h = (drz("busca"))
        Catch ex As Exception
        End Try
        ' Closing the connection also closes drz, so the inserts below can run.
        oDB.Close()
        AbrirBanco()

        ' Because the key holds only day, month and year, a patient can have at most one
        ' assessment per calendar day. A second click on the same day ends here.
        If fulanu = NOMAO And h = gerador Then
            MsgBox("Já existe ficha nesta data para esse cliente ", MsgBoxStyle.Information, "FENLALOR")
            Exit Sub
        Else
            Dim detodos As String

            detodos = Me.TextBox1.Text
            chato1 = Me.TextBox1.Text.ToUpper

            Dim strSQL As String = ""
            ' Starter rows go into ficha, fichaa, ficha1, ficha3, fichab and pulso, each with the
            ' same name, codpac, timestamp and busca. The delete handlers also clear auricula,
            ' tratamento, outro and dor, which get no starter row here.
            strSQL += " INSERT INTO ficha(nome,          "
            strSQL += "codpac, data, busca  )        "
            strSQL += " VALUES ('" & TextoSql(NOMAO) & "',     "
            ' codpac is written as quoted text taken from codigu, so it depends on a patient
            ' having been saved or loaded first.
            strSQL += "         '" & TextoSql(Me.codigu.Text) & "',   "
            strSQL += "         '" & Date.Now & "',   "
            strSQL += "         '" & gerador & "')   "
            ExecutarComando(strSQL)
            Dim strSQLf As String = ""
            strSQLf += " INSERT INTO fichaa(nome,          "
            strSQLf += "codpac, data, busca  )        "
            strSQLf += " VALUES ('" & TextoSql(NOMAO) & "',     "
            strSQLf += "         '" & TextoSql(Me.codigu.Text) & "',   "
            strSQLf += "         '" & Date.Now & "',   "
            strSQLf += "         '" & gerador & "')   "
            ExecutarComando(strSQLf)
            Dim strSQLc As String = ""
            strSQLc += " INSERT INTO ficha1(nome,          "
            strSQLc += "codpac, data, busca  )        "
            strSQLc += " VALUES ('" & TextoSql(NOMAO) & "',     "
            strSQLc += "         '" & TextoSql(Me.codigu.Text) & "',   "
            strSQLc += "         '" & Date.Now & "',   "
            strSQLc += "         '" & gerador & "')   "
            ExecutarComando(strSQLc)
            Dim strSQLcv As String = ""
            strSQLcv += " INSERT INTO ficha3(nome,          "
            strSQLcv += "codpac, data, busca  )        "
            strSQLcv += " VALUES ('" & TextoSql(NOMAO) & "',     "
            strSQLcv += "         '" & TextoSql(Me.codigu.Text) & "',   "
            strSQLcv += "         '" & Date.Now & "',   "
            strSQLcv += "         '" & gerador & "')   "
            ExecutarComando(strSQLcv)
            Dim strSQLcvb As String = ""
            strSQLcvb += " INSERT INTO fichab(nome,          "
            strSQLcvb += "codpac, data, busca  )        "
            strSQLcvb += " VALUES ('" & TextoSql(NOMAO) & "',     "
            strSQLcvb += "         '" & TextoSql(Me.codigu.Text) & "',   "
            strSQLcvb += "         '" & Date.Now & "',   "
            strSQLcvb += "         '" & gerador & "')   "
            ExecutarComando(strSQLcvb)
            Dim strSQLcy As String = ""
            strSQLcy += " INSERT INTO pulso(nome,          "
            strSQLcy += "codpac, data, busca  )        "
            strSQLcy += " VALUES ('" & TextoSql(NOMAO) & "',     "
            strSQLcy += "         '" & TextoSql(Me.codigu.Text) & "',   "
            strSQLcy += "         '" & Date.Now & "',   "
            strSQLcy += "         '" & gerador & "')   "
            ExecutarComando(strSQLcy)
        End If
        ' The assessment form runs modally and is disposed as soon as it closes, so nothing on it
        ' is read back here.
        form1.ShowDialog()
        form1.Dispose()

        ' Refreshes the assessment list so a newly created day appears once the assessment form
        ' has closed.
        Preencherdaficha()
    End Sub


End Class
