Imports System.IO

''' <summary>
''' Parts joined to the start: MENU's study texts, the intake saved on "Sair" and read back,
''' the auricular points saved on "Sair", a meridian's points, and the intake's "Limpar" and note boxes.
''' </summary>
Public Class JoinTests

    ''' <summary>
    ''' Saves a patient in Paciente (default instance, as the menu opens it) and presses "Fazer avaliação";
    ''' naTela gets the intake form that opens (Nothing: it is closed as it comes).
    ''' </summary>
    Private Shared Function Avaliacao(nome As String, naTela As Action(Of Form)) As Paciente
        ' The default instance from My.Forms is used because it is the one the menu opens, and
        ' that is the instance the intake refers back to.
        Dim p = FENLALOR.My.MyProject.Forms.Paciente
        p.Show()
        Using d As New Dialogs()
            p.TextBox1.Text = nome
            p.MaskedTextBox2.Value = #5/6/1980#
            ' OnShown is still Nothing during the save, so any window the save opens is closed
            ' with Cancel; naTela is set only for the start.
            Ui.Raise(p.QMenuItem5, "Click")
            ' With naTela Nothing no callback runs, and the intake is closed with Cancel as soon
            ' as it is seen.
            d.OnShown = naTela
            Ui.Raise(p.Button6, "Click")
            Assert.Empty(d.Messages())
        End Using
        Return p
    End Function

    <Fact>
    Public Sub MenuStudyTextItemOpensItsTextAndTheTestButtonsOpenTheirWindows()
        Using menu As New MENU()
            menu.Show()
            Dim faixa As String = "", texto As String = ""
            Using d As New Dialogs()
                d.OnShown = Sub(f)
                                faixa = CType(f, textoRtf).faixa.Text
                                texto = CType(f, textoRtf).textor.Text
                            End Sub
                ' The study item must open exactly one window, a textoRtf; the callback has
                ' already read its title and text before it closes.
                Ui.Raise(menu.ToolStripMenuItem80, "Click")
                Assert.Equal({"textoRtf"}, d.Forms.Select(Function(f) f.GetType().Name))
                ' The callback is cleared so that the next window is only recorded and closed with
                ' Cancel.
                d.OnShown = Nothing
                ' Controls.Find searches nested controls by name; indexing (0) throws if the
                ' button is not found.
                Ui.Raise(menu.Controls.Find("thetaSparkle", True)(0), "Click")
                ' Forms keeps the windows in the order they were seen, so index 1 is the second
                ' window opened.
                Assert.IsType(Of KryptonFormExamples.form1)(d.Forms(1))
                ' "anamnese" opens Anam; its Sair saves the record, then closes the window
                Run("INSERT INTO ficha(nome, busca) VALUES (?, ?)", "TESTE JUNCAO ANAM", "jt-anam")
                Run("INSERT INTO ficha3(nome, busca) VALUES (?, ?)", "TESTE JUNCAO ANAM", "jt-anam")
                Dim fechou As Boolean
                d.OnShown = Sub(f)
                                Dim a = CType(f, Anam)
                                AddHandler a.FormClosing, Sub() fechou = True
                                a.TextBox1.Text = "teste juncao anam"
                                a.tud.Text = "jt-anam"
                                a.RichTextBox1.Text = "tosse seca"
                                a.CheckBox243.Checked = True     ' vertigo with agitation
                                ' Sair must save and then close the window; the FormClosing
                                ' handler records the close.
                                Ui.Raise(a.CloudStartMenuButton3, "Click")
                                Assert.True(fechou)
                            End Sub
                Ui.Raise(menu.Controls.Find("KryptonCheckButton1", True)(0), "Click")
                Assert.IsType(Of Anam)(d.Forms(2))
            End Using
            ' The complaint typed in lower case is stored in capitals.
            Assert.Equal("TOSSE SECA", Rows("SELECT queixaprincipal FROM ficha WHERE nome = ? AND busca = ?", "TESTE JUNCAO ANAM", "jt-anam")(0)(0))
            ' The ticked vertigo box is stored in ficha3.vertigem4 as the text "True".
            Assert.Equal("True", Rows("SELECT vertigem4 FROM ficha3 WHERE nome = ? AND busca = ?", "TESTE JUNCAO ANAM", "jt-anam")(0)(0))
            Assert.Equal("Fisiologia Cardiovascular", faixa)
            Assert.Contains("FISIOLOGIA CARDIOVASCULAR", texto.ToUpper())
        End Using
    End Sub

    <Fact>
    Public Sub IntakeIsSavedOnSairAndVerAvaliacaoReadsItBack()
        ' The callback fills the intake and presses its Sair while Dialogs holds it open, so the
        ' record is saved with today's key.
        Dim p = Avaliacao("TESTE JUNCAO FICHA", Sub(f)
                                                       CType(f, anamneseNew.form1).RichTextBox1.Text = "dor de cabeça"
                                                       CType(f, anamneseNew.form1).CheckBox243.Checked = True     ' vertigo with agitation
                                                       Ui.Raise(CType(f, anamneseNew.form1).CloudStartMenuButton3, "Click")
                                                   End Sub)
        Try
            Dim hoje = EvaluationTests.Chave(Date.Now)
            Assert.Equal("DOR DE CABEÇA", Rows("SELECT queixaprincipal FROM ficha WHERE nome = ? AND busca = ?", "TESTE JUNCAO FICHA", hoje)(0)(0))
            Dim lida As String = ""
            Using d As New Dialogs()
                d.OnShown = Sub(f) lida = CType(f, anamneseNew.form1).RichTextBox1.Text & "|" & CType(f, anamneseNew.form1).CheckBox243.Checked
                ' The patient has only today's visit, so the first row is the one just saved.
                p.descricao.Items(0).Selected = True
                Ui.Raise(p.Button4, "Click")
            End Using
            Assert.Equal("DOR DE CABEÇA|True", lida)
        Finally
            p.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AuricularSairSavesThePointsThatTheIntakeShowsAgain()
        ' The intake is closed unsaved and the window closed too; this leaves today's key for this
        ' name in the tables.
        Avaliacao("TESTE JUNCAO AURICULAR", Nothing).Close()
        Dim hoje = EvaluationTests.Chave(Date.Now)
        Dim relidos As New List(Of String)
        ' the intake form as "Fazer avaliação" fills it; its "Acupuntura aurícular" opens the ear chart
        Using f As New anamneseNew.form1()
            f.TextBox1.Text = "TESTE JUNCAO AURICULAR"
            f.tud.Text = hoje
            f.Show()
            Using d As New Dialogs()
                d.OnShown = Sub(a)
                                CType(a, auricular).RadioButton12.Checked = True
                                Ui.Raise(CType(a, auricular).CloudStartMenuButton3, "Click")
                            End Sub
                ' On the first opening, point 12 is chosen and the chart's Sair saves it.
                Ui.Raise(f.KryptonButton5, "Click")
                d.OnShown = Sub(a) relidos.AddRange(CType(a, auricular).pontoauricular.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text))
                ' The chart is opened a second time to check that it reloads the saved point from
                ' the table.
                Ui.Raise(f.KryptonButton5, "Click")
                Assert.Empty(d.Messages())
            End Using
        End Using
        Dim linhas = Rows("SELECT ponto, radio FROM auricula WHERE nome = ? AND busca = ?", "TESTE JUNCAO AURICULAR", hoje)
        ' Exactly one auricula row must exist, holding the point name and the radio number 12.
        Assert.Equal({"Alergia|12"}, linhas.Cast(Of DataRow).Select(Function(r) r("ponto") & "|" & r("radio")))
        Assert.Equal({"Alergia|12"}, relidos)
    End Sub

    <Fact>
    Public Sub ChoosingAMeridianListsItsPointsAndChoosingAPointShowsItsText()
        Using m As New Meridiano()
            m.Show()
            m.janela.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "-PULMÃO.").Selected = True
            ' Selecting the item alone is not enough; the list's Click is raised so that the
            ' handler reads the selection.
            Ui.Raise(m.janela, "Click")
            Assert.Equal("Meridiano do Pulmão - Fei - Tai Yin da mão", m.qualmeridiano.Text)
            Assert.Equal(11, m.COMBO1.Items.Count)
            ' Setting SelectedItem fires the combo's change event, which fills qualponto and
            ' rtbdoc.
            m.COMBO1.SelectedItem = "P5 - Chize"
            Assert.Equal("PONTO: P5 - Chize", m.qualponto.Text)
            Dim esperado As New RichTextBox()
            ' The file is loaded into a fresh RichTextBox and only the plain text is compared, so
            ' formatting does not count.
            esperado.LoadFile(Path.Combine(dir, "config", "P5.rtf"), RichTextBoxStreamType.RichText)
            Assert.Equal(esperado.Text, m.rtbdoc.Text)
            ' a point with no text of its own shows its name and an empty text
            m.COMBO1.SelectedItem = "P2 - Yunmen"
            Assert.Equal({"PONTO: P2 - Yunmen", ""}, {m.qualponto.Text, m.rtbdoc.Text})
            ' the list writes the code in capitals (BP1), the file keeps its own case (bp1.rtf)
            m.janela.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "-BAÇO - PÂNCREAS.").Selected = True
            Ui.Raise(m.janela, "Click")
            esperado.LoadFile(Path.Combine(dir, "config", "bp1.rtf"), RichTextBoxStreamType.RichText)
            Assert.Equal(esperado.Text, m.rtbdoc.Text)
            ' each point of the gallbladder has its own name
            m.janela.Items.Cast(Of ListViewItem).First(Function(i) i.Text.StartsWith("-VESÍCULA")).Selected = True
            Ui.Raise(m.janela, "Click")
            ' Point VBn sits at index n-1 of the combo, so indices 24, 25, 34 and 35 are VB25,
            ' VB26, VB35 and VB36.
            Assert.Equal({"VB25 - Jingmen", "VB26 - Daimai", "VB35 - Yangjiao", "VB36 - Waiqiu"}, {m.COMBO1.Items(24), m.COMBO1.Items(25), m.COMBO1.Items(34), m.COMBO1.Items(35)})
        End Using
    End Sub

    <Fact>
    Public Sub IntakeLimparClearsOnlyItsOwnRowAcabaEmptiesAListAndEnterLeavesTheNotesAsTyped()
        Using f As New anamneseNew.form1()
            f.Show()
            f.RadioButton32.Checked = True
            f.RadioButton34.Checked = True
            f.RadioButton36.Checked = True
            f.RadioButton128.Checked = True
            ' Button7 and Button51 each clear one row of radio buttons; RadioButton36 is outside
            ' those rows and must stay checked.
            Ui.Raise(f.Button7, "Click")
            Ui.Raise(f.Button51, "Click")
            Assert.Equal({False, False, True, False}, {f.RadioButton32.Checked, f.RadioButton34.Checked, f.RadioButton36.Checked, f.RadioButton128.Checked})
            ' acaba empties a list, first row included
            f.sintoma.Items.Add("Tosse")
            f.sintoma.Items.Add("Febre")
            ' acaba must report the two rows it removed and leave the list empty.
            Assert.Equal(2, f.acaba(f.sintoma))
            Assert.Empty(f.sintoma.Items)
            ' Enter must not change the note: it stays "ab", with no line break or change of case.
            Assert.Equal({"ab", "ab"}, {Digitar(f.RichTextBox1, "ab{ENTER}"), Digitar(f.RichTextBox2, "ab{ENTER}")})
        End Using
        Using a As New Anamnese()
            a.Show()
            Assert.Equal("ab", Digitar(a.RichTextBox1, "ab{ENTER}"))
        End Using
    End Sub

    ''' <summary>Types keys into a text box of a shown window, as the keyboard does, and returns its text.</summary>
    Private Shared Function Digitar(caixa As Control, teclas As String) As String
        Dim c = caixa
        ' Every enclosing TabPage is selected in its TabControl, so the box is on screen and can
        ' take focus before keys are sent.
        While c.Parent IsNot Nothing
            If TypeOf c Is TabPage Then DirectCast(c.Parent, TabControl).SelectedTab = DirectCast(c, TabPage)
            c = c.Parent
        End While
        ' SendKeys sends to the foreground window, so the form is activated and the box focused
        ' first.
        caixa.FindForm().Activate()
        caixa.Focus()
        SendKeys.SendWait(teclas)
        ' Messages are pumped ten times with 20 ms pauses, about 200 ms in all, so the keys are
        ' handled before Text is read.
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
        Return caixa.Text
    End Function
End Class
