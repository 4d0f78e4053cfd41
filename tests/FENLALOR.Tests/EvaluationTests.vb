''' <summary>
''' Start, score, review and delete a patient's evaluation (Paciente, anamneseNew.form1),
''' and the patient's data shown inside it (dadosP).
''' </summary>
Public Class EvaluationTests

    ''' <summary>The busca key of a date: day, month and year joined, day and month in two digits.</summary>
    Friend Shared Function Chave(d As Date) As String
        ' The format gives two-digit day and month and a four-digit year, so 3 May 2024 becomes
        ' "03052024", the key the later tests select and delete by.
        Return d.ToString("ddMMyyyy")
    End Function

    ''' <summary>The rows of a query as "a|b", from the given columns.</summary>
    Private Shared Function Sql(comando As String, colunas As String(), ParamArray valores() As Object) As List(Of String)
        ' Each row becomes its chosen columns converted with CStr and joined by "|", in the order
        ' of the colunas array, so a row with total 94, ma QI and orgao Fígado gives
        ' "94|QI|Fígado".
        Return Rows(comando, valores).Cast(Of DataRow).Select(Function(r) String.Join("|", colunas.Select(Function(c) CStr(r(c))))).ToList()
    End Function

    ''' <summary>A Paciente window, shown, with a patient saved through "Salvar".</summary>
    Friend Shared Function ComPaciente(nome As String) As Paciente
        ' The window is created and shown directly, so that its controls exist and the save
        ' handler can read them.
        Dim p As New Paciente
        p.Show()
        p.TextBox1.Text = nome
        p.TextBox2.Text = "Rua do Ouvidor"
        p.TextBox3.Text = "15"
        p.TextBox8.Text = "Ouro Preto"
        p.MaskedTextBox2.Value = #3/14/1972#
        p.ComboBox1.Text = "Masculino"
        ' The Dialogs is opened before Salvar is pressed so that any window the save opens is
        ' answered; an empty message list means the save raised no message box.
        Using d As New Dialogs()
            Ui.Raise(p.QMenuItem5, "Click")
            Assert.Empty(d.Messages())
        End Using
        ' A non-empty codigu is taken as the sign that the patient was stored, and the tests below
        ' use it as codpac.
        Assert.NotEqual("", p.codigu.Text)
        Return p
    End Function

    ''' <summary>Writes an earlier visit of the patient (ficha, fichaa, fichab, tratamento) as the intake would have left it.</summary>
    Private Shared Sub Visita(p As Paciente, dia As Date, queixa As String, ponto As String)
        ' The name is written in capitals because the start test expects the stored rows to hold
        ' the name upper-cased.
        Dim nome = p.TextBox1.Text.ToUpper
        ' CStr(dia) writes the date in the current culture's short form, while busca holds the
        ' fixed ddMMyyyy key, so lookups by busca do not depend on culture.
        Run("INSERT INTO ficha(nome, codpac, data, busca, queixaprincipal, historico, medicamentos) VALUES (?, ?, ?, ?, ?, ?, ?)",
            nome, CLng(p.codigu.Text), CStr(dia), Chave(dia), queixa, "historico " & queixa, "nenhum")
        Run("INSERT INTO fichaa(nome, codpac, data, busca) VALUES (?, ?, ?, ?)", nome, CLng(p.codigu.Text), CStr(dia), Chave(dia))
        Run("INSERT INTO fichab(nome, codpac, data, busca) VALUES (?, ?, ?, ?)", nome, CLng(p.codigu.Text), CStr(dia), Chave(dia))
        Run("INSERT INTO tratamento(nome, codpac, data, busca, ponto, acao, tecnica) VALUES (?, ?, ?, ?, ?, ?, ?)",
            nome, CLng(p.codigu.Text), CStr(dia), Chave(dia), ponto, "Sedar", "Acupuntura")
        ' the intake writes every column of ficha and fichab: the fields left empty as empty text, the scale as 0
        For Each tabela In {"ficha", "fichab"}
            ' For each column listed by table_info, the statement sets the column to itself or,
            ' when it is NULL, to 0 for INTEGER columns and to '' for the rest; with columns nome
            ' TEXT and escala INTEGER it reads "UPDATE ficha SET nome = COALESCE(nome, ''), escala
            ' = COALESCE(escala, 0) WHERE busca = ?". The WHERE matches every row with that day's
            ' key, whatever its codpac.
            Run("UPDATE " & tabela & " SET " & String.Join(", ", Rows("PRAGMA table_info(" & tabela & ")").Cast(Of DataRow).Select(
                Function(c) c("name") & " = COALESCE(" & c("name") & ", " & If(c("type") = "INTEGER", "0", "''") & ")")) & " WHERE busca = ?", Chave(dia))
        Next
    End Sub

    ''' <summary>"Fazer avaliação": starts today's evaluation; the intake that opens is closed again.</summary>
    Private Shared Function Iniciar(p As Paciente, Optional noForm As Action(Of anamneseNew.form1) = Nothing) As List(Of String)
        ' Dialogs runs OnShown only for windows without a msgbox_text field, so the callback sees
        ' the intake and never a message box; afterwards the intake's DialogResult is set to
        ' Cancel if still None, which closes it.
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            If noForm IsNot Nothing AndAlso TypeOf f Is anamneseNew.form1 Then noForm(DirectCast(f, anamneseNew.form1))
                        End Sub
            ' Button6 is the "Fazer avaliação" button; the returned list holds only message-box
            ' texts, so an empty list means the start raised no message.
            Ui.Raise(p.Button6, "Click")
            Return d.Messages()
        End Using
    End Function

    Private Shared Function Buscas(p As Paciente) As List(Of String)
        ' The second column of each descricao row holds the visit's busca key.
        Return p.descricao.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToList()
    End Function

    Private Shared Sub Escolher(p As Paciente, busca As String)
        ' Every row is set, not only the match, so an earlier selection is cleared; a key that no
        ' row has leaves nothing selected.
        For Each i As ListViewItem In p.descricao.Items
            i.Selected = (i.SubItems(1).Text = busca)
        Next
    End Sub

    <Fact>
    Public Sub StartingAnEvaluationWritesTodaysRecordsOpensTheIntakeAndRefusesASecondOnTheSameDay()
        ' typed in mixed case, without Enter (which would put it in capitals)
        Dim p = ComPaciente("Teste Avaliacao Inicio")
        Try
            ' The key is taken before the start so that it matches the day the handler writes,
            ' save for a run that crosses midnight.
            Dim hoje = Chave(Date.Now)
            Dim aberto As String = Nothing
            ' The callback reads the intake's name, key and date while it is open, before Dialogs
            ' closes it; the name keeps the mixed case it was typed in.
            Assert.Empty(Iniciar(p, Sub(f) aberto = f.TextBox1.Text & "|" & f.tud.Text & "|" & CDate(f.dt.Text).ToShortDateString))
            Assert.Equal("Teste Avaliacao Inicio|" & hoje & "|" & Date.Today.ToShortDateString, aberto)
            ' Each of the six tables must hold exactly one row for this patient, with the
            ' upper-cased name and today's key.
            For Each tabela In {"ficha", "fichaa", "ficha1", "ficha3", "fichab", "pulso"}
                Assert.Equal({"TESTE AVALIACAO INICIO|" & hoje}, Sql("SELECT * FROM " & tabela & " WHERE codpac = ?", {"nome", "busca"}, CLng(p.codigu.Text)))
            Next
            Assert.Equal({hoje}, Buscas(p))
            ' After a start the Module1 fields hold the patient's code, today's key and the
            ' upper-cased name.
            Assert.Equal({p.codigu.Text, hoje, "TESTE AVALIACAO INICIO"}, {Module1.codigu1, Module1.tudu1, Module1.coisona})

            aberto = Nothing
            ' A second start on the same day must give this one message and open no intake, so
            ' aberto stays Nothing.
            Assert.Equal({"Já existe ficha nesta data para esse cliente "}, Iniciar(p, Sub(f) aberto = "aberto"))
            Assert.Null(aberto)
            ' The refused start must add no second ficha row.
            Assert.Single(Sql("SELECT * FROM ficha WHERE codpac = ?", {"busca"}, CLng(p.codigu.Text)))
        Finally
            p.Close()
        End Try
    End Sub

    ''' <summary>The intake, as "Fazer avaliação" creates it, shown.</summary>
    Private Shared Function Ficha() As anamneseNew.form1
        ' The intake is created without a patient, since the scoring tests only tick signs and
        ' read the result tab.
        Dim f As New anamneseNew.form1
        f.Show()
        Return f
    End Function

    Private Shared Function Resultado(f As anamneseNew.form1) As List(Of String)
        Using d As New Dialogs()
            ' Raising Enter on QTabPage7 runs the scoring; each call recomputes, and the list
            ' returned is the proposed points as "point action".
            Ui.Raise(f.QTabPage7, "Enter")
            Assert.Empty(d.Messages())
        End Using
        Return f.tratamento.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text).ToList()
    End Function

    <Fact>
    Public Sub EnteringTheResultTabScoresTheAnswersAndProposesTheDiagnosisAndPoints()
        Dim f = Ficha()
        Try
            ' Fígado excess three times, Baço pâncreas deficiency twice, Coração excess once, cold once
            f.emoco.Text = "Raiva"
            f.CheckBox65.Checked = True
            f.CheckBox1.Checked = True
            f.ComboBox2.Text = "Ausência de paladar"
            f.CheckBox14.Checked = True
            f.CheckBox2.Checked = True
            f.ComboBox12.Text = "Frio"
            ' The expected totals fall by two for each sign counted: three signs give 94, two give
            ' 96 and one gives 98.
            Dim pontos = Resultado(f)

            Assert.Equal({"94|QI|Fígado", "98|QI|Coração"}, Sql("SELECT * FROM diagyang ORDER BY total", {"total", "ma", "orgao"}))
            Assert.Equal({"96|QI|Baço pâncreas"}, Sql("SELECT * FROM diagyin ORDER BY total", {"total", "ma", "orgao"}))
            Assert.Equal({"94|yang|Fígado", "96|yin|Baço pâncreas", "98|yang|Coração"}, Sql("SELECT * FROM todos ORDER BY total", {"total", "ma", "orgao"}))
            ' Each excess sign adds "+ " and each deficiency sign adds "- " to the organ's box, so
            ' three liver signs show "+ + + ".
            Assert.Equal({"+ + + ", "- - ", "+ ", "- "}, {f.MaskedTextBox15.Text, f.MaskedTextBox6.Text, f.MaskedTextBox3.Text, f.Myin.Text})
            Assert.Equal({"Excesso de Yang Qi do Fígado e Coração", "Sedar o Yang Qi do Fígado e Coração"}, {f.DIAG.Text, f.obje1.Text})
            Assert.Equal({"Excesso de Yin Qi do Baço pâncreas", "Sedar o Yin Qi do Baço pâncreas"}, {f.DIAG2.Text, f.obje2.Text})
            Assert.Equal({"Excesso de Yin geral", "Sedar o Yin geral"}, {f.DIAGYINYANG.Text, f.objeyinyang.Text})
            ' main points of the three organs in the order of their totals, then the Shu point of the first
            Assert.Equal({"F2 Sedar", "BP2 Tonificar", "C7 Sedar", "B18 Sedar"}, pontos.Take(4))
            ' The chiropractic items are sorted before comparing, so only the set of vertebrae
            ' matters, not the order they were added in.
            Assert.Equal({"T2", "T5", "T7", "T8"}, f.quiropra1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).OrderBy(Function(v) v))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TheResultIsRecomputedOnEachEntry_ABalancedOrganDropsOutAndALoneOrganGetsItsFourPointSet()
        Dim f = Ficha()
        Try
            f.CheckBox65.Checked = True
            ' A single excess sign of the liver is enough to produce a diagnosis and a point list.
            Dim pontos = Resultado(f)
            Assert.Equal("Excesso de Yang Qi do Fígado", f.DIAG.Text)
            Assert.Equal({"98|yang|Fígado"}, Sql("SELECT * FROM todos ORDER BY total", {"total", "ma", "orgao"}))
            ' with no second organ the first one's point comes with its element set (the repeated F2 is removed)
            Assert.Equal({"F2 Sedar", "C8 Sedar", "F4 Tonificar", "P8 Tonificar", "B18 Sedar"}, pontos.Take(5))

            ' a deficiency sign of the same organ balances it: nothing is left of the first entry
            f.CheckBox70.Checked = True
            ' The tab is entered a second time, and the assertions below check that the earlier
            ' result was replaced, not added to.
            pontos = Resultado(f)
            ' The sign boxes still show one "+ " and one "- ", but an organ with equal excess and
            ' deficiency signs yields no diagnosis text.
            Assert.Equal({"", "", "", "", "+ ", "- "}, {f.DIAG.Text, f.obje1.Text, f.DIAG2.Text, f.DIAGYINYANG.Text, f.MaskedTextBox15.Text, f.MaskedTextBox16.Text})
            ' The tables are emptied by the new entry, so the liver row written by the first entry
            ' is gone.
            Assert.Empty(Sql("SELECT * FROM todos", {"orgao"}))
            Assert.Empty(Sql("SELECT * FROM diagyang", {"orgao"}))
            Assert.Empty(pontos)

            ' blue-purple sides of the tongue alone: a deficiency of the liver
            f.CheckBox65.Checked = False
            f.CheckBox70.Checked = False
            f.CheckBox30.Checked = True
            Resultado(f)
            Assert.Equal({"yin|Fígado"}, Sql("SELECT * FROM todos", {"ma", "orgao"}))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AYangSecondOrganAndAYangBowelAreSedatedAtTheirYuanAndHoPoints()
        Dim f = Ficha()
        Try
            ' Fígado excess three times, Estômago excess twice, Bexiga excess once
            f.emoco.Text = "Raiva"
            f.CheckBox65.Checked = True
            f.CheckBox1.Checked = True
            f.CheckBox13.Checked = True
            f.CheckBox15.Checked = True
            f.CheckBox27.Checked = True
            ' Bexiga is the first bowel from the third place on, so its Ho point B40 ends the
            ' list.
            Dim pontos = Resultado(f)
            Assert.Equal({"94|yang|Fígado", "96|yang|Estômago", "98|yang|Bexiga"}, Sql("SELECT * FROM todos ORDER BY total", {"total", "ma", "orgao"}))
            ' main points, Shu of the first, Yuan of the second, Ho of the first bowel from the third on
            Assert.Equal({"F2 Sedar", "E45 Sedar", "B65 Sedar", "B18 Sedar", "E42 Sedar", "B40 Sedar"}, pontos.Take(6))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AsthmaWithWeakShallowBreathingCountsAKidneyExcessAndALungDeficiency()
        Dim f = Ficha()
        Try
            ' A single checkbox counts for two organs at once.
            f.CheckBox146.Checked = True
            Resultado(f)
            Assert.Equal({"+ ", "- "}, {f.MaskedTextBox19.Text, f.MaskedTextBox12.Text})
            ' Ordering by orgao puts Pulmão before Rim; both have one sign each and so 98.
            Assert.Equal({"98|yin|Pulmão", "98|yang|Rim"}, Sql("SELECT * FROM todos ORDER BY orgao", {"total", "ma", "orgao"}))
            Assert.Equal("Excesso de Yin Qi do Pulmão", f.DIAG2.Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReviewOpensTheIntakeFilledFromTheSelectedVisitAmongVisitsOnOtherDays()
        Dim p = ComPaciente("TESTE AVALIACAO REVER")
        Try
            ' Two earlier visits plus today's start give the three keys asserted below.
            Visita(p, #5/3/2024#, "dor lombar", "B23")
            Visita(p, #6/20/2024#, "enxaqueca", "VB20")
            Assert.Empty(Iniciar(p))
            Assert.Equal(3, Buscas(p).Count)
            ' ticked that day: purple tongue sides (linguac19), thick eyebrows (fisio24), wrinkles in region 5 (fisio26)
            Run("UPDATE fichaa SET linguac19 = 'True' WHERE busca = ?", "03052024")
            Run("UPDATE fichab SET fisio24 = 'True', fisio26 = 'True' WHERE busca = ?", "03052024")
            ' Only the 3 May visit is selected, so the review must load that day and not the other
            ' days.
            Escolher(p, "03052024")
            Dim visto As String = Nothing
            Using d As New Dialogs()
                d.OnShown = Sub(f)
                                Dim a = DirectCast(f, anamneseNew.form1)
                                ' The intake's fields are read while it is open: name, complaint,
                                ' history, key, date, treated points and six checkboxes.
                                visto = String.Join("|", a.TextBox1.Text, a.RichTextBox1.Text, a.RichTextBox2.Text, a.tud.Text, CDate(a.dt.Text).ToShortDateString,
                                                    String.Join(",", a.pontostratado.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text)),
                                                    String.Join(",", {a.CheckBox25, a.CheckBox30, a.CheckBox253, a.CheckBox254, a.CheckBox255, a.CheckBox256}.Select(Function(c) c.Checked)))
                            End Sub
                Ui.Raise(p.Button4, "Click")
                Assert.Empty(d.Messages())
            End Using
            ' Of the six checkboxes, only the three tied to the updated columns (CheckBox30,
            ' CheckBox254, CheckBox256) must come back ticked; their neighbours stay False.
            Assert.Equal("TESTE AVALIACAO REVER|dor lombar|historico dor lombar|03052024|" & #5/3/2024#.ToShortDateString & "|B23 Sedar|False,True,False,True,False,True", visto)

            ' today's visit, started and closed without saving, holds only its key: the intake says it is incomplete
            Escolher(p, Chave(Date.Now))
            ' Today's ficha holds only the key and name written by the start, so loading it fails
            ' and a single message begins with the fixed text.
            Using d As New Dialogs()
                Ui.Raise(p.Button4, "Click")
                Assert.StartsWith("Não foi possível carregar a ficha completa: ", Assert.Single(d.Messages()))
            End Using
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheSelectedVisitFromEveryTableAndRefreshesTheList()
        Dim p = ComPaciente("TESTE AVALIACAO EXCLUIR")
        Try
            Visita(p, #5/3/2024#, "dor lombar", "B23")
            Visita(p, #6/20/2024#, "enxaqueca", "VB20")
            ' Today's start makes three visits, of which only 3 May is deleted.
            Assert.Empty(Iniciar(p))
            Escolher(p, "03052024")
            Using d As New Dialogs()
                ' Button5 asks for confirmation; Dialogs answers Yes by default, so the delete
                ' goes ahead.
                Ui.Raise(p.Button5, "Click")
                Assert.Equal({"    Deseja excluir a avaliação?    "}, d.Messages())
            End Using
            For Each tabela In {"ficha", "fichaa", "tratamento"}
                Assert.Empty(Sql("SELECT * FROM " & tabela & " WHERE codpac = ? AND busca = ?", {"busca"}, CLng(p.codigu.Text), "03052024"))
            Next
            ' The 20 June treatment row must survive, which shows the delete is limited by busca.
            Assert.Single(Sql("SELECT * FROM tratamento WHERE codpac = ? AND busca = ?", {"ponto"}, CLng(p.codigu.Text), "20062024"))
            Assert.Equal(2, Sql("SELECT * FROM ficha WHERE codpac = ?", {"busca"}, CLng(p.codigu.Text)).Count)
            ' Both sides are sorted so that the list's order does not matter, only which keys
            ' remain.
            Assert.Equal({"20062024", Chave(Date.Now)}.OrderBy(Function(b) b), Buscas(p).OrderBy(Function(b) b))
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WithNoVisitSelectedReviewOpensNothingAndDeleteAnsweredNoKeepsTheVisit()
        Dim p = ComPaciente("TESTE AVALIACAO SEM ESCOLHA")
        Try
            Visita(p, #5/3/2024#, "dor lombar", "B23")
            Assert.Empty(Iniciar(p))
            ' An empty key matches no row, so every visit is deselected.
            Escolher(p, "")
            Using d As New Dialogs()
                Ui.Raise(p.Button4, "Click")
                ' Seen, not Messages, is checked, so no window of any kind may open.
                Assert.Empty(d.Seen)
            End Using
            ' After a review with no selection the review button must end up disabled.
            Assert.False(p.Button4.Enabled)

            Escolher(p, "03052024")
            ' Answer No is given to the confirmation, so the delete must not run.
            Using d As New Dialogs() With {.Answer = DialogResult.No}
                Ui.Raise(p.Button5, "Click")
                Assert.Single(d.Messages())
            End Using
            ' Both visits, 3 May and today, must remain in ficha and in the list.
            Assert.Equal(2, Sql("SELECT * FROM ficha WHERE codpac = ?", {"busca"}, CLng(p.codigu.Text)).Count)
            Assert.Equal(2, Buscas(p).Count)
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DadosDoClienteShowsThePatientTheIntakeWasStartedFor()
        Dim p = ComPaciente("TESTE AVALIACAO DADOS")
        Try
            Dim dados As String = Nothing
            Assert.Empty(Iniciar(p, Sub(f)
                                        ' This inner Dialogs is created while the intake is open,
                                        ' so its constructor counts the intake as known and
                                        ' answers only the dadosP window that the button opens.
                                        Using d As New Dialogs()
                                            d.OnShown = Sub(c)
                                                            Dim dp = DirectCast(c, dadosP)
                                                            dados = String.Join("|", dp.TextBox1.Text, dp.TextBox2.Text, dp.TextBox3.Text, dp.TextBox8.Text, dp.MaskedTextBox2.Value.ToShortDateString, dp.ComboBox1.Text)
                                                        End Sub
                                            Ui.Raise(f.CloudStartMenuButton4, "Click")
                                        End Using
                                    End Sub))
            ' dadosP must show the values ComPaciente typed, so it reads the patient the intake
            ' was started for.
            Assert.Equal("TESTE AVALIACAO DADOS|Rua do Ouvidor|15|Ouro Preto|" & #3/14/1972#.ToShortDateString & "|Masculino", dados)
        Finally
            p.Close()
        End Try
    End Sub
End Class
