''' <summary>Study texts, subjects and lessons, the editor and the student manual.</summary>
Public Class StudyTests
    Implements IDisposable

    Private Shared Function Lesson(arquivo As Object, n As Integer) As String
        ' The path is built with backslashes. For arquivo 12 and n 3 it is dir &
        ' "\estudo\12_3.RTF".
        Return dir & "\estudo\" & arquivo & "_" & n & ".RTF"
    End Function

    Private Shared Sub PickRow(list As ListView, text As String)
        ' First throws when no row has the text. Other rows' selection is left as it was.
        list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = text).Selected = True
        Ui.Raise(list, "Click")
    End Sub

    ''' <summary>Saves a subject with its lessons through CadastroAula's Salvar and returns its arquivo.</summary>
    Private Shared Function NewSubject(form As CadastroAula, materia As String, turma As String, count As Integer) As Integer
        form.TextBox1.Text = materia
        form.TextBox2.Text = turma
        form.TextBox3.Text = "obs"
        form.TextBox4.Text = CStr(count)
        Ui.Raise(form.salvar1, "Click")
        ' The subject's arquivo is read back by materia and turma from the first matching row.
        ' When Salvar refuses a duplicate, this is the arquivo of the row already saved.
        Return CInt(Rows("SELECT arquivo FROM aulas WHERE materia = ? AND turma = ?", materia, turma)(0)(0))
    End Function

    Private Shared Function LessonNumbers(arquivo As Integer) As List(Of Integer)
        ' The editar rows are matched on numeromateria as text, and the lesson numbers come back
        ' sorted ascending. The list is empty when the subject has no lessons.
        Return Rows("SELECT numeroaula FROM editar WHERE numeromateria = ?", CStr(arquivo)).Cast(Of DataRow)().
            Select(Function(r) CInt(r(0))).OrderBy(Function(n) n).ToList()
    End Function

    ''' <summary>
    ''' Changes the selected subject's lesson count through "Aumentar aulas" or "Diminuir aulas": types the count
    ''' and presses OK; when that is refused, leaves with "Sair sem alterar". Returns the messages shown.
    ''' </summary>
    Private Shared Function ChangeCount(form As CadastroAula, materia As String, count As String, more As Boolean) As List(Of String)
        Dim messages As New List(Of String)
        PickRow(form.viwPrincipal, materia)
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            ' Only the cast matching more gives a window; the other is Nothing.
                            Dim up = TryCast(f, aumentaraulas), down = TryCast(f, diminuiraulas)
                            If more Then up.TextBox1.Text = CStr(count) Else down.TextBox1.Text = CStr(count)
                            Using inner As New Dialogs()
                                ' The OK click runs under a nested Dialogs, so any refusal message
                                ' it raises is caught here.
                                If more Then Ui.Raise(up.KryptonButton3, "Click") Else Ui.Raise(down.Button1, "Click")
                                messages.AddRange(inner.Messages())
                            End Using
                            ' With no message, the count was accepted and nothing more is clicked.
                            If messages.Count = 0 Then Return
                            ' After a refusal the window is left through its Sair button.
                            If more Then Ui.Raise(up.KryptonButton1, "Click") Else Ui.Raise(down.Button2, "Click")
                        End Sub
            ' Button2 opens aumentaraulas and Button1 opens diminuiraulas.
            Ui.Raise(If(more, form.Button2, form.Button1), "Click")
        End Using
        Return messages
    End Function

    ''' <summary>Removes what the tests made: the rows, and the lesson and text files (these outlive the database).</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes the test class after each test. The files are deleted first because their
        ' names come from the arquivo column of the rows deleted below.
        For Each r As DataRow In Rows("SELECT arquivo FROM aulas WHERE materia LIKE 'STUDYTEST%'")
            For Each f In IO.Directory.GetFiles(dir & "/estudo", r(0) & "_*.RTF") : IO.File.Delete(f) : Next
        Next
        For Each r As DataRow In Rows("SELECT arquivo FROM aulacriada WHERE materia LIKE 'STUDYTEST%'")
            IO.File.Delete(dir & "/materiacriada/" & r(0) & ".RTF")
        Next
        ' The prefix STUDYTEST, used by every subject and text these tests make, selects what is
        ' removed.
        Run("DELETE * FROM aulas WHERE materia LIKE 'STUDYTEST%'")
        Run("DELETE * FROM aulacriada WHERE materia LIKE 'STUDYTEST%'")
        Run("DELETE * FROM editar WHERE materia LIKE 'STUDYTEST%'")
    End Sub

    <Fact>
    Public Sub ChoosingALibraryTextFromTheViewerLoadsItIntoTheSameViewer()
        Using viewer As New textoRtf()
            viewer.Show()
            viewer.textor.LoadFile(Path.Combine(dir, "materias", "Pulsologia.rtf"), RichTextBoxStreamType.RichText)
            viewer.faixa.Text = "Pulsologia"
            Using d As New Dialogs()
                ' Menu item 51 of escolher picks the library text that the viewer then shows.
                d.OnShown = Sub(f) CType(f, escolher).ToolStripMenuItem51.PerformClick()
                Ui.Raise(viewer.TextoFENLALOR, "Click")
                Assert.IsType(Of escolher)(d.Forms.Single())
            End Using
            Assert.Equal("ANATOMIA Resumo", viewer.textor.Text.Trim())
            ' Loading a library text empties faixa.
            Assert.Equal("", viewer.faixa.Text)
            ' "Matérias/Textos cadastrados": a click on a registered text fills the form, "Editar" loads its file
            Run("INSERT INTO aulacriada(materia, observacao, data) VALUES (?, ?, ?)", "STUDYTEST TEXTO CADASTRADO", "obs", CStr(Date.Now))
            Dim arquivo = Rows("SELECT arquivo FROM aulacriada WHERE materia = ?", "STUDYTEST TEXTO CADASTRADO")(0)(0)
            ' A minimal RTF file gives Editar a file to load.
            IO.File.WriteAllText(dir & "/materiacriada/" & arquivo & ".RTF", "{\rtf1 STUDYTEST TEXTO CADASTRADO\par}")
            Using d As New Dialogs()
                d.OnShown = Sub(f)
                                PickRow(CType(f, EscolherMateria).viwPrincipal, "STUDYTEST TEXTO CADASTRADO")
                                Ui.Raise(CType(f, EscolherMateria).KryptonButton3, "Click")
                            End Sub
                Ui.Raise(viewer.textoCadastrado, "Click")
                Assert.IsType(Of EscolherMateria)(d.Forms.Single())
            End Using
            Assert.Equal("STUDYTEST TEXTO CADASTRADO", viewer.textor.Text.Trim())
        End Using
    End Sub

    <Fact>
    Public Sub SavingATextRegistersItCopiesTheTemplateAndEditarAulaOpensIt()
        Using form As New CadastroMateria()
            form.Show()
            Dim messages As List(Of String)
            Using d As New Dialogs()
                ' The first Salvar runs with empty fields and must be refused.
                Ui.Raise(form.salvar1, "Click")
                form.TextBox1.Text = "STUDYTEST TEXTO SALVO"
                form.TextBox3.Text = "observação"
                Ui.Raise(form.salvar1, "Click")
                form.TextBox1.Text = "STUDYTEST TEXTO SALVO"
                form.TextBox3.Text = "outra"
                ' The same name again is refused even though the notes differ.
                Ui.Raise(form.salvar1, "Click")
                messages = d.Messages()
            End Using
            Assert.Equal({"Preencha todos os campos", "  Texto já existe  "}, messages)
            Dim made = Rows("SELECT arquivo FROM aulacriada WHERE materia = ?", "STUDYTEST TEXTO SALVO")
            Assert.Equal(1, made.Count)
            Dim file = dir & "\materiacriada\" & made(0)(0) & ".RTF"
            ' The new text's file starts as a copy of modelo.rtf.
            Assert.Equal(IO.File.ReadAllText(Path.Combine(dir, "estudo", "modelo.rtf")), IO.File.ReadAllText(file))

            PickRow(form.viwPrincipal, "STUDYTEST TEXTO SALVO")
            Dim title As String = Nothing
            Using d As New Dialogs()
                d.OnShown = Sub(f) title = f.Text
                Ui.Raise(form.KryptonButton1, "Click")
                Assert.IsType(Of criandoED)(d.Forms.Single())
            End Using
            Assert.Equal("FENLALOR Editor - Texto: STUDYTEST TEXTO SALVO", title)
            ' editando holds the path of the file open in the editor, built with backslashes as
            ' above.
            Assert.Equal(file, editando)
        End Using
    End Sub

    <Fact>
    Public Sub EditorSavesToItsFilePreviewsAndPrintsToTheDefaultPrinter()
        Dim file = Path.Combine(dir, "estudo", "studytest-editor.rtf")
        Dim since As Date = Date.Now.AddSeconds(-1)
        ' The copy overwrites, so a file left by an aborted run does not fail the test.
        IO.File.Copy(Path.Combine(dir, "estudo", "modelo.rtf"), file, True)
        Try
            Using ed As New criandoED()
                ' editando is set before saving, and the save message shows this path.
                editando = file
                ed.Ed.LoadFile(file, RichTextBoxStreamType.RichText)
                ed.Show()
                ed.Ed.Text = "STUDYTEST EDITOR PAGE"
                ' Salvar is disabled in the designer (menu and toolbar); its handler is raised directly.
                Using d As New Dialogs()
                    Ui.Raise(ed.SaveToolStripButton, "Click")
                    Assert.Equal({file}, d.Messages())
                End Using
                Assert.Contains("STUDYTEST EDITOR PAGE", IO.File.ReadAllText(file))

                Dim pages = 0
                ' Each PrintPage event adds one to pages, for both printing and preview.
                AddHandler ed.PrintDocument1.PrintPage, Sub(s, e) pages += 1
                Using d As New Dialogs()
                    d.OnShown = Sub(f)
                                    If TypeOf f Is PrintPreviewDialog Then
                                        ' The preview control is refreshed so that it draws its
                                        ' pages.
                                        CType(f, PrintPreviewDialog).PrintPreviewControl.Refresh()
                                    Else
                                        ' Any other window is the print dialog, which is accepted
                                        ' through its OK button.
                                        f.AcceptButton.PerformClick()
                                        f.Visible = False ' keeps the OK that Dialogs would turn into Cancel
                                    End If
                                End Sub
                    ' printed before the preview: Mono's preview leaves its own print controller on the document
                    ed.PrintToolStripMenuItem.PerformClick()
                    Assert.Equal(1, pages)
                    ed.PrintPreviewToolStripMenuItem.PerformClick()
                    Assert.True(pages >= 2, "the preview drew no page")
                    ' Two windows were caught: the print dialog and the preview.
                    Assert.Equal(2, d.Forms.Count)
                End Using
            End Using
            Assert.Contains("STUDYTEST EDITOR PAGE", PrintTests.Printed(since, "STUDYTEST EDITOR PAGE"))
        Finally
            ' The test file is removed in Finally, even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub CreatingASubjectMakesItsLessonsAndLessonsCanBeAddedAndRemoved()
        Using form As New CadastroAula()
            form.Show()
            Dim arquivo = NewSubject(form, "STUDYTEST MATERIA AULAS", "T1", 2)
            ' Lessons are numbered from 1, and each has its own RTF file.
            Assert.Equal({1, 2}, LessonNumbers(arquivo))
            Assert.True(IO.File.Exists(Lesson(arquivo, 1)) AndAlso IO.File.Exists(Lesson(arquivo, 2)))

            Dim messages As List(Of String)
            Using d As New Dialogs()
                NewSubject(form, "STUDYTEST MATERIA AULAS", "T1", 3)
                messages = d.Messages()
            End Using
            Assert.Equal({"  Matéria já existe para essa Turma  "}, messages)
            ' The refused save added no second row.
            Assert.Equal(1, Rows("SELECT * FROM aulas WHERE materia = ?", "STUDYTEST MATERIA AULAS").Count)

            ' "Alterar" with the same name and class saves the new notes of the subject
            PickRow(form.viwPrincipal, "STUDYTEST MATERIA AULAS")
            form.TextBox3.Text = "obs alterada"
            Using d As New Dialogs()
                Ui.Raise(form.alterar1, "Click")
                Assert.Empty(d.Messages())
            End Using
            Assert.Equal("obs alterada", Rows("SELECT observacao FROM aulas WHERE arquivo = ?", arquivo)(0)(0))

            ' Raising the count from 2 to 4 adds lessons 3 and 4, their files and the new count in
            ' aulas.
            Assert.Empty(ChangeCount(form, "STUDYTEST MATERIA AULAS", 4, True))
            Assert.Equal({1, 2, 3, 4}, LessonNumbers(arquivo))
            Assert.True(IO.File.Exists(Lesson(arquivo, 4)))
            Assert.Equal(4, CInt(Rows("SELECT numerodeaula FROM aulas WHERE arquivo = ?", arquivo)(0)(0)))

            ' Lowering the count to 1 removes lessons 2 to 4 together with their files.
            Assert.Empty(ChangeCount(form, "STUDYTEST MATERIA AULAS", 1, False))
            Assert.Equal({1}, LessonNumbers(arquivo))
            Assert.False(IO.File.Exists(Lesson(arquivo, 2)) OrElse IO.File.Exists(Lesson(arquivo, 4)))
            Assert.Equal(1, CInt(Rows("SELECT numerodeaula FROM aulas WHERE arquivo = ?", arquivo)(0)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub FindingALessonListsTheSubjectsLessonsAndOpensTheChosenOne()
        Dim arquivo As Integer
        Using form As New CadastroAula()
            form.Show()
            arquivo = NewSubject(form, "STUDYTEST MATERIA PROCURA", "T1", 3)
        End Using
        Using find As New procuraAula()
            find.Show()
            PickRow(find.viwPrincipal, "STUDYTEST MATERIA PROCURA")
            ' The lesson numbers are compared as text.
            Assert.Equal({"1", "2", "3"}, find.aulanumero.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).OrderBy(Function(t) t))
            PickRow(find.aulanumero, "2")
            Dim shown As String = Nothing
            Using d As New Dialogs()
                d.OnShown = Sub(f)
                                Dim dados = CType(f, DadosAula)
                                ' The lesson window shows materia, turma, lesson number and name,
                                ' and a new lesson's name is "AULA".
                                shown = dados.TextBox1.Text & "|" & dados.TextBox2.Text & "|" & dados.TextBox4.Text & "|" & dados.TextBox3.Text
                                dados.TextBox3.Text = "PULSOS"
                                Ui.Raise(dados.salvar1, "Click")
                            End Sub
                Ui.Raise(find.Button1, "Click")
            End Using
            Assert.Equal("STUDYTEST MATERIA PROCURA|T1|2|AULA", shown)
            ' arquivoaula stores the lesson file name, arquivo & "_2.RTF".
            Assert.Equal("PULSOS", Rows("SELECT nomeaula FROM editar WHERE arquivoaula = ?", arquivo & "_2.RTF")(0)(0))
            ' The found list shows the new name once the lesson window is saved.
            Assert.Equal("PULSOS", find.aulanumero.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "2").SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub StudentManualOpensInTheEditorFromTheMainWindow()
        Using main As New KryptonFormExamples.form1()
            Dim shown As String = Nothing
            Using d As New Dialogs()
                d.OnShown = Sub(f) shown = f.Text & "|" & CType(f, criandoED).Ed.Text.Trim()
                Ui.Raise(main.QMenuItem26, "Click")
            End Using
            Assert.Equal("FENLALOR Editor - Manual do Aluno|MANUAL DO ALUNO", shown)
            Assert.Equal(dir & "\materias\MANUAL DO ALUNO.rtf", editando)
        End Using
    End Sub

    ' ---- the rules the jobs rest on ----

    <Fact>
    Public Sub LessonCountsMustMoveTheRightWayAndLeavingChangesNothing()
        Using form As New CadastroAula()
            form.Show()
            Dim arquivo = NewSubject(form, "STUDYTEST MATERIA CONTAGEM", "T1", 2)
            ' A count equal to the current one is refused both ways.
            Assert.Equal({"Informe a quantidade novamente"}, ChangeCount(form, "STUDYTEST MATERIA CONTAGEM", 2, True))
            Assert.Equal({"Informe a quantidade novamente"}, ChangeCount(form, "STUDYTEST MATERIA CONTAGEM", 2, False))
            ' pasted text passes the key filter
            Assert.Equal({"Informe a quantidade novamente"}, ChangeCount(form, "STUDYTEST MATERIA CONTAGEM", "3a", True))
            Assert.Equal({"Informe a quantidade novamente"}, ChangeCount(form, "STUDYTEST MATERIA CONTAGEM", "1a", False))
            PickRow(form.viwPrincipal, "STUDYTEST MATERIA CONTAGEM")
            Using d As New Dialogs()
                ' Leaving through KryptonButton1 must change neither the rows nor the files.
                d.OnShown = Sub(f) Ui.Raise(CType(f, aumentaraulas).KryptonButton1, "Click")
                Ui.Raise(form.Button2, "Click")
            End Using
            Assert.Equal({1, 2}, LessonNumbers(arquivo))
            Assert.False(IO.File.Exists(Lesson(arquivo, 3)))
        End Using
    End Sub

    <Fact>
    Public Sub LessonNumberingContinuesAfterLessonsAreRemovedAndAddedAgain()
        Using form As New CadastroAula()
            form.Show()
            Dim arquivo = NewSubject(form, "STUDYTEST MATERIA NUMERACAO", "T1", 3)
            ChangeCount(form, "STUDYTEST MATERIA NUMERACAO", 1, False)
            ' Lowering to 1 removes lessons 2 and 3. Raising to 4 numbers the new lessons 2 to 4
            ' after the highest one kept, with no gap and no lesson 5.
            ChangeCount(form, "STUDYTEST MATERIA NUMERACAO", 4, True)
            Assert.Equal({1, 2, 3, 4}, LessonNumbers(arquivo))
            Assert.True(Enumerable.Range(1, 4).All(Function(n) IO.File.Exists(Lesson(arquivo, n))))
            Assert.False(IO.File.Exists(Lesson(arquivo, 5)))
        End Using
    End Sub

    <Fact>
    Public Sub TheSameSubjectMayBeCreatedForAnotherClassWithItsOwnLessons()
        Using form As New CadastroAula()
            form.Show()
            Dim first = NewSubject(form, "STUDYTEST MATERIA TURMAS", "T1", 2)
            Dim second = NewSubject(form, "STUDYTEST MATERIA TURMAS", "T2", 1)
            ' Each class gets its own arquivo, and with it its own lessons and files.
            Assert.NotEqual(first, second)
            Assert.Equal({1, 2}, LessonNumbers(first))
            Assert.Equal({1}, LessonNumbers(second))
            Assert.True(IO.File.Exists(Lesson(second, 1)))

            ' the toolbar's Alterar and Excluir act on the picked subject alone, Excluir with its lessons
            Dim escolher = Sub()
                               ' Both rows share the materia, so the row is picked by its fourth
                               ' column, which holds the arquivo.
                               form.viwPrincipal.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(3).Text = CStr(second)).Selected = True
                               Ui.Raise(form.viwPrincipal, "Click")
                           End Sub
            escolher()
            form.TextBox3.Text = "obs T2"
            Ui.Raise(form.tsbAlterar, "Click")
            ' Only the picked subject's notes change. With ORDER BY arquivo, the first subject
            ' sorts ahead.
            Assert.Equal({"obs", "obs T2"}, Rows("SELECT observacao FROM aulas WHERE arquivo IN (?, ?) ORDER BY arquivo", first, second).Cast(Of DataRow).Select(Function(r) r(0)))
            escolher()
            Using d As New Dialogs()
                Ui.Raise(form.tsbEscluir, "Click")
                ' Excluir shows exactly one message.
                Assert.Single(d.Messages())
            End Using
            ' The first class's subject is left as the only row with this materia.
            Assert.Equal(first, CInt(Assert.Single(Rows("SELECT arquivo FROM aulas WHERE materia = ?", "STUDYTEST MATERIA TURMAS"))(0)))
            Assert.Empty(LessonNumbers(second))
            Assert.False(IO.File.Exists(Lesson(second, 1)))
            Assert.Equal({1, 2}, LessonNumbers(first))
        End Using
    End Sub

    <Fact>
    Public Sub StudentManualStaysClosedWithoutTheLessonFile()
        Dim gate = Path.Combine(dir, "arqaula.aul")
        ' arqaula.aul is moved aside so the manual's menu item runs without it.
        IO.File.Move(gate, gate & ".off")
        Try
            Using main As New KryptonFormExamples.form1(), d As New Dialogs()
                Ui.Raise(main.QMenuItem26, "Click")
                ' DoEvents lets any window posted by the click appear before Dialogs is checked.
                Application.DoEvents()
                Assert.Empty(d.Seen)
            End Using
        Finally
            ' The file is moved back in Finally, so later tests find it even when this one fails.
            IO.File.Move(gate & ".off", gate)
        End Try
    End Sub
End Class
