''' <summary>Register, search and open, change and delete a patient (Paciente, ProcPaciente).</summary>
Public Class PatientTests

    ''' <summary>The Paciente window as the main menu opens it (default instance), shown.</summary>
    Private Shared Function Aberto() As Paciente
        ' The default instance. Once Close has disposed it, the next access to My.Forms builds a
        ' new one, so each test starts with an empty window.
        Dim p = FENLALOR.My.MyProject.Forms.Paciente
        p.Show()
        Return p
    End Function

    ''' <summary>Fills the fields and chooses "Salvar".</summary>
    Private Shared Sub Salvar(p As Paciente, nome As String)
        p.TextBox1.Text = nome
        p.TextBox2.Text = "Rua das Flores"
        p.TextBox8.Text = "Campinas"
        p.MaskedTextBox2.Value = #5/6/1980#
        p.ComboBox1.Text = "Feminino"
        Ui.Raise(p.QMenuItem5, "Click")
    End Sub

    ''' <summary>Saves a patient and starts an evaluation for it ("Fazer avaliação"), which writes its records.</summary>
    Private Shared Function ComAvaliacao(nome As String) As Paciente
        Dim p = Aberto()
        Using d As New Dialogs()
            Salvar(p, nome)
            ' Button6 ("Fazer avaliação") must have been enabled by the save before it is clicked.
            Assert.True(p.Button6.Enabled)
            Ui.Raise(p.Button6, "Click")
            ' The evaluation is written without any message.
            Assert.Empty(d.Messages())
        End Using
        Return p
    End Function

    ''' <summary>Types the start of a name, clicks the magnifier and, in ProcPaciente, clicks the row named escolher; returns the names listed.</summary>
    Private Shared Function Procurar(p As Paciente, texto As String, escolher As String) As List(Of String)
        Dim listados As New List(Of String)
        ' Cleared before and after, so each search builds a fresh ProcPaciente instead of reusing
        ' one that holds the previous list.
        FENLALOR.My.MyProject.Forms.ProcPaciente = Nothing
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim proc = DirectCast(f, ProcPaciente)
                            ' Every listed name, collected before any pick.
                            listados.AddRange(proc.popai.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                            Dim linha = proc.popai.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.Text = escolher)
                            ' When no row matches, as when escolher is Nothing, nothing is picked
                            ' and only the names are returned.
                            If linha Is Nothing Then Return
                            linha.Selected = True
                            ' A click with a row selected loads that patient into p.
                            Ui.Raise(proc.popai, "Click")
                        End Sub
            p.TextBox1.Text = texto
            Ui.Raise(p.Button1, "Click")
            Assert.Equal({"ProcPaciente"}, d.Forms.Select(Function(f) f.GetType().Name))
            Assert.Empty(d.Messages())
        End Using
        FENLALOR.My.MyProject.Forms.ProcPaciente = Nothing
        Return listados
    End Function

    Private Shared Function Quantos(tabela As String, coluna As String, valor As Object) As Long
        ' Table and column are joined into the SQL, and only the value goes as a parameter; the
        ' count comes back under the alias n.
        Return CLng(Rows("SELECT COUNT(*) AS n FROM " & tabela & " WHERE " & coluna & " = ?", valor)(0)("n"))
    End Function

    <Fact>
    Public Sub SalvarStoresThePatientAndRefusesTheSameNameInAnotherCase()
        Dim p = Aberto()
        Try
            Using d As New Dialogs()
                Salvar(p, "Teste Paciente Login Salvar")
                Assert.Empty(d.Messages())
            End Using
            ' The name is stored uppercased.
            Dim linha = Rows("SELECT * FROM paciente WHERE nome = ?", "TESTE PACIENTE LOGIN SALVAR")
            Assert.Equal(1, linha.Count)
            ' The birth date is stored as the string form of the date.
            Assert.Equal({"Rua das Flores", "Campinas", "Feminino", CStr(#5/6/1980#)}, {linha(0)("endereco"), linha(0)("cidade"), linha(0)("sexo"), linha(0)("nascimento")})
            ' codigu shows the code of the new row.
            Assert.Equal(CStr(linha(0)("cod")), p.codigu.Text)
            Using d As New Dialogs()
                Salvar(p, "teste paciente login salvar")
                ' The same name typed in another case is refused with this message and adds no
                ' row, as checked below.
                Assert.Equal({"Cliente já existe  "}, d.Messages())
                ' a name found nowhere: reading its row throws, and the new one is saved
                Salvar(p, "TESTE PACIENTE LOGIN SALVAR OUTRO")
                Assert.Single(d.Messages())
            End Using
            ' Still one row for each name: the refused save added none.
            Assert.Equal(1L, Quantos("paciente", "nome", "TESTE PACIENTE LOGIN SALVAR"))
            Assert.Equal(1L, Quantos("paciente", "nome", "TESTE PACIENTE LOGIN SALVAR OUTRO"))
            ' a name typed with spaces around it is stored trimmed, and its code is shown
            Using d As New Dialogs()
                Salvar(p, " Teste Paciente Login Salvar Espacos ")
                Assert.Empty(d.Messages())
            End Using
            Dim espacos = Rows("SELECT * FROM paciente WHERE nome = ?", "TESTE PACIENTE LOGIN SALVAR ESPACOS")
            Assert.Equal(CStr(Assert.Single(espacos)("cod")), p.codigu.Text)
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheMagnifierListsNamesTypedInAnotherCaseAndAPickLoadsThePatientWithItsEvaluations()
        Dim p = ComAvaliacao("TESTE PACIENTE LOGIN BUSCA")
        Dim cod = p.codigu.Text
        Try
            Ui.Raise(p.QMenuItem1, "Click")
            ' nobody starts with this: the list comes up empty and the form stays as it was
            Assert.Empty(Procurar(p, "teste paciente login ninguem", Nothing))
            ' The typed text stays and codigu is empty, because a search that finds nobody loads
            ' nothing.
            Assert.Equal({"teste paciente login ninguem", ""}, {p.TextBox1.Text, p.codigu.Text})
            ' A lowercase prefix finds uppercase names, so the search ignores case; picking the
            ' row reloads the saved fields.
            Dim listados = Procurar(p, "teste paciente login b", "TESTE PACIENTE LOGIN BUSCA")
            Assert.Contains("TESTE PACIENTE LOGIN BUSCA", listados)
            Assert.All(listados, Sub(n) Assert.StartsWith("TESTE PACIENTE LOGIN B", n))
            Assert.Equal({"TESTE PACIENTE LOGIN BUSCA", "Campinas", "Feminino", cod}, {p.TextBox1.Text, p.TextBox8.Text, p.ComboBox1.Text, p.codigu.Text})
            Assert.Equal(#5/6/1980#, p.MaskedTextBox2.Value.Date)
            ' The key of today's evaluation, built as EvaluationTests builds it; the single row
            ' made by ComAvaliacao must carry it.
            Dim hoje = EvaluationTests.Chave(Date.Now)
            Assert.Equal({hoje}, p.descricao.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AlterarUpdatesTheLoadedPatient()
        Dim p = Aberto()
        Try
            Using d As New Dialogs()
                Salvar(p, "TESTE PACIENTE LOGIN ALTERAR")
                p.TextBox1.Text = "TESTE PACIENTE LOGIN ALTERADO"
                p.TextBox8.Text = "Santos"
                ' QMenuItem4 ("Alterar") updates the row with the loaded code.
                Ui.Raise(p.QMenuItem4, "Click")
                Assert.Empty(d.Messages())
            End Using
            Dim linha = Rows("SELECT * FROM paciente WHERE cod = ?", CLng(p.codigu.Text))(0)
            Assert.Equal({"TESTE PACIENTE LOGIN ALTERADO", "Santos", "Rua das Flores"}, {linha("nome"), linha("cidade"), linha("endereco")})
            ' The old name no longer exists, so the row was changed, not duplicated.
            Assert.Equal(0L, Quantos("paciente", "nome", "TESTE PACIENTE LOGIN ALTERAR"))
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExcluirAnsweredYesDeletesThePatientWithAllItsRecordsAndClearsTheForm()
        Dim p = ComAvaliacao("TESTE PACIENTE LOGIN EXCLUIR")
        Dim cod = CLng(p.codigu.Text)
        ' The tables an evaluation writes to; each holds one row for this patient before the
        ' delete.
        Dim tabelas = {"ficha", "fichaa", "fichab", "ficha1", "ficha3", "pulso"}
        Try
            Assert.All(tabelas, Sub(t) Assert.Equal(1L, Quantos(t, "codpac", cod)))
            Using d As New Dialogs()
                ' Saving again only reports the existing name, and the patient stays loaded for
                ' QMenuItem8 to delete after its question.
                Salvar(p, "TESTE PACIENTE LOGIN EXCLUIR")
                Ui.Raise(p.QMenuItem8, "Click")
                Assert.Equal({"Cliente já existe  ", "    Deseja excluir o cliente?    "}, d.Messages())
            End Using
            Assert.Equal(0L, Quantos("paciente", "cod", cod))
            ' Every record of the patient in these tables is gone as well.
            Assert.All(tabelas, Sub(t) Assert.Equal(0L, Quantos(t, "codpac", cod)))
            ' The form is cleared.
            Assert.Equal({"", ""}, {p.TextBox1.Text, p.codigu.Text})
            ' once deleted, the name may be registered again
            Using d As New Dialogs()
                Salvar(p, "TESTE PACIENTE LOGIN EXCLUIR")
                Assert.Empty(d.Messages())
            End Using
            Assert.Equal(1L, Quantos("paciente", "nome", "TESTE PACIENTE LOGIN EXCLUIR"))
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ExcluirAvaliacaoDeletesTheChosenEvaluationByPatientCodeAndKeyAndKeepsThePatient()
        Dim p = ComAvaliacao("TESTE PACIENTE LOGIN AVALIACAO")
        Dim cod = CLng(p.codigu.Text)
        Try
            ' The only evaluation, the one ComAvaliacao made.
            p.descricao.Items(0).Selected = True
            Using d As New Dialogs()
                Ui.Raise(p.Button5, "Click")
                Assert.Equal({"    Deseja excluir a avaliação?    "}, d.Messages())
            End Using
            Assert.All({"ficha", "fichaa", "fichab", "ficha1", "ficha3", "pulso"}, Sub(t) Assert.Equal(0L, Quantos(t, "codpac", cod)))
            Assert.Equal(1L, Quantos("paciente", "cod", cod))
            ' The evaluation list is emptied, while the patient row stays.
            Assert.Empty(p.descricao.Items)
        Finally
            p.Close()
        End Try
    End Sub
End Class
