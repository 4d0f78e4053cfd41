Imports System.Reflection

''' <summary>
''' The jobs of the main windows' own items: agenda, practitioner's profile and letterhead, bibliography
''' and about, help, Lian Gong, the Flash animations, the Esc quick panels and exit. MENU and KFE are
''' created here, as the program does after the activation-code check.
''' </summary>
Public Class MenuTests

    ' Puts the practitioner's row back as it was, so that the other tests of the run see it unchanged.
    Private Shared Sub RestoreUsuario(saved As DataRow)
        ' One UPDATE per column: the column name is joined into the SQL, because a parameter can
        ' carry only the value. With no WHERE, every usuario row gets the value, and the tests
        ' read only the first row.
        For Each col In {"nome", "nascimento", "estadocivil", "sexo", "cpf", "email", "endereco", "numero", "bairro",
                         "complemento", "cidade", "estado", "cep", "profissao", "ca1", "ca2", "ca3", "rodap", "telefone", "logo"}
            Run("UPDATE usuario SET " & col & " = ?", saved(col))
        Next
    End Sub

    ' The windows that a job opened modally are not disposed by the program; disposed here, while their
    ' owner lives, so that none is left to the finalizer.
    Private Shared Sub DisposeForms(d As Dialogs)
        For Each f In d.Forms
            f.Dispose()
        Next
    End Sub

    Private Shared Function NewMenu() As MENU
        Dim m As New MENU()
        ' Shown, so that its menu items can be clicked with PerformClick; item 167 is hidden, so
        ' it is raised with Ui.Raise instead.
        m.Show()
        Return m
    End Function

    ' ---- appointments ----

    <Fact>
    Public Sub AgendaFromMenuSavesChangesAndRemovesAnAppointment()
        Dim m = NewMenu()
        Dim listed As New List(Of String)
        Dim asked As New List(Of String)
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim ag = DirectCast(f, Agenda)
                            ' Snapshot of the list, with rows as "time|description" joined by ";",
                            ' added to listed after each step.
                            Dim texts = Function() String.Join(";", ag.agendaC.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & "|" & i.SubItems(1).Text))
                            ' Selects the first row whose description matches; First throws when
                            ' the row is missing, so the test fails at that step.
                            Dim pick = Sub(text As String) ag.agendaC.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = text).Selected = True
                            ag.incluir.PerformClick()                      ' no text: nothing saved
                            listed.Add(texts())
                            ' Typed as "0930", and expected back in the list as "09:30".
                            ag.horaagenda.Text = "0930"
                            ag.compromissoagenda.Text = "MenuTests consulta"
                            ag.incluir.PerformClick()
                            listed.Add(texts())
                            ' the windows that the agenda opens in turn (alcomp, the question) are answered by a second Dialogs
                            Using inner As New Dialogs()
                                ' Answers alcomp, the change window that alterar opens, by setting
                                ' the new description and clicking its third button.
                                inner.OnShown = Sub(a)
                                                    DirectCast(a, alcomp).compromissoagenda.Text = "MenuTests retorno"
                                                    Ui.Raise(DirectCast(a, alcomp).CloudStartMenuButton3, "Click")
                                                End Sub
                                pick("MenuTests consulta")
                                ' alterar on the selected "consulta" row is expected to replace it
                                ' with "retorno", as listed(2) shows.
                                ag.alterar.PerformClick()
                                listed.Add(texts())
                                pick("MenuTests retorno")
                                ' excluir on "retorno" asks the question recorded in inner.Seen,
                                ' and listed(3) shows the row gone.
                                ag.excluir.PerformClick()
                                listed.Add(texts())
                                asked.AddRange(inner.Seen)
                                DisposeForms(inner)
                            End Using
                        End Sub
            m.AgendaDeCompromissosToolStripMenuItem.PerformClick()
            ' Seen entries read "type|caption|text"; for a form, the text part is empty.
            Assert.Equal("Agenda|FENLALOR - Agenda de compromissos|", d.Seen.Single())
            DisposeForms(d)
        End Using
        m.Close()
        ' In order: alterar opened alcomp, then excluir asked its question in a message box.
        Assert.Equal({"alcomp", "MessageBoxForm"}, asked.Select(Function(x) x.Split("|"c)(0)))
        Assert.EndsWith("|Deseja excluir o compromisso?", asked(1))
        Assert.Equal(4, listed.Count)
        Assert.DoesNotContain("MenuTests", listed(0))
        Assert.Contains("09:30|MenuTests consulta", listed(1))
        Assert.Contains("09:30|MenuTests retorno", listed(2))
        Assert.DoesNotContain("MenuTests consulta", listed(2))
        Assert.DoesNotContain("MenuTests", listed(3))
        ' Deleting through the agenda leaves no row of this test in compromisso.
        Assert.Empty(Rows("SELECT * FROM compromisso WHERE descricao LIKE 'MenuTests%'"))
    End Sub

    <Fact>
    Public Sub AgendaFromPatientStartsWithTheReturnOfThatPatientOnce()
        Dim p As New Paciente()
        p.TextBox1.Text = "maria menutests"
        Dim texts As New List(Of String)
        Using d As New Dialogs()
            d.OnShown = Sub(f) texts.Add(DirectCast(f, Agenda).compromissoagenda.Text)
            ' From the patient window, the agenda opens already holding "Retorno para" and the
            ' patient's name in uppercase.
            Ui.Raise(p.CloudStartMenuButton1, "Click")
            Dim k As New KryptonFormExamples.form1()
            Ui.Raise(k.QMenuItem128, "Click")              ' the next agenda, from KFE, starts empty
            k.Dispose()
            DisposeForms(d)
        End Using
        p.Dispose()
        ' The second entry shows that the preset text is used once and not carried into the next
        ' agenda.
        Assert.Equal({"Retorno para MARIA MENUTESTS", ""}, texts)
    End Sub

    ' ---- practitioner's profile and letterhead ----

    <Fact>
    Public Sub CadastroPessoalSavesTheProfileAndOpensWithIt()
        ' The row as it was, written back by RestoreUsuario in Finally.
        Dim saved = Rows("SELECT * FROM usuario")(0)
        Dim m = NewMenu()
        Dim shown As New List(Of String)
        Try
            Using d As New Dialogs()
                d.OnShown = Sub(f)
                                Dim c = DirectCast(f, Ca)
                                ' Each opening records the name, city, first letterhead line and
                                ' footer as the window fills them.
                                shown.Add(c.TextBox1.Text & "|" & c.TextBox10.Text & "|" & c.TextBox3.Text & "|" & c.TextBox17.Text)
                                c.TextBox1.Text = "dra. menutests"
                                c.TextBox10.Text = "Curitiba"
                                ' The apostrophe checks that a quote survives the save and the
                                ' reload (see row("ca1") below).
                                c.TextBox3.Text = "Clínica O'Lar"
                                c.TextBox17.Text = "Rua das Flores, 1"
                                Ui.Raise(c.KryptonButton3, "Click")     ' OK: saves and closes
                            End Sub
                m.CadastroPessoalToolStripMenuItem.PerformClick()
                ' Setting a My.Forms default instance to Nothing disposes it, so the next click
                ' builds a new Ca that reads usuario again; that is why two forms are counted.
                Global.FENLALOR.My.MyProject.Forms.Ca = Nothing
                m.CadastroPessoalToolStripMenuItem.PerformClick()   ' filled again from usuario
                Assert.Equal(2, d.Forms.Count)
                DisposeForms(d)
            End Using
            Dim row = Rows("SELECT * FROM usuario")(0)
            ' The name is stored uppercased, while the letterhead lines keep their case.
            Assert.Equal("DRA. MENUTESTS", row("nome"))
            Assert.Equal("Clínica O'Lar", row("ca1"))
            Assert.Equal("Rua das Flores, 1", row("rodap"))
            ' shown(1) comes from the second opening, after the save.
            Assert.Equal("DRA. MENUTESTS|Curitiba|Clínica O'Lar|Rua das Flores, 1", shown(1))

            ' a row with no complement: the fields after it are not read, and the window says so
            Run("UPDATE usuario SET complemento = NULL")
            Global.FENLALOR.My.MyProject.Forms.Ca = Nothing
            Using d As New Dialogs()
                m.CadastroPessoalToolStripMenuItem.PerformClick()
                ' Exactly one message, beginning with this text.
                Assert.StartsWith("Não foi possível carregar o cadastro completo: ", Assert.Single(d.Messages()))
                DisposeForms(d)
            End Using
        Finally
            m.Close()
            ' Reset again, so later tests start from a fresh Ca.
            Global.FENLALOR.My.MyProject.Forms.Ca = Nothing
            RestoreUsuario(saved)
        End Try
    End Sub

    <Fact>
    Public Sub LetterheadPreviewSavesThenDrawsTheHeaderFromUsuario()
        Dim saved = Rows("SELECT * FROM usuario")(0)
        ' An image that exists under the program folder, so the header is drawn with a real logo.
        Dim logo = Path.Combine(Module1.dir, "lian", "branco.jpg")
        Run("UPDATE usuario SET logo = ?", logo)
        ' The globals are cleared first, so the values asserted after the preview can only have
        ' come from its drawing.
        desenhu = "" : cabeca1 = "" : cabeca2 = "" : cabeca3 = "" : rodinha = ""
        ' A Ca of its own, not the default instance, disposed in Finally.
        Dim c As New Ca()
        c.Show()
        c.TextBox3.Text = "Linha um"
        c.TextBox15.Text = "Linha dois"
        c.TextBox16.Text = "Linha três"
        c.TextBox17.Text = "Rodapé MenuTests"
        Try
            Using d As New Dialogs()
                d.OnShown = Sub(f)
                                f.Refresh()                              ' the preview draws its page
                                ' Lets the pending paint run before the handler returns.
                                Application.DoEvents()
                            End Sub
                ' KryptonButton4 saves the footer to usuario and then opens the print preview.
                Ui.Raise(c.KryptonButton4, "Click")
                Assert.Equal("PrintPreviewDialog|Cabeçalho e rodapé da Ficha de anamnese|", d.Seen.Single())
                DisposeForms(d)
            End Using
            ' The drawing set the globals to the logo path, the three header lines and the footer.
            Assert.Equal({logo, "Linha um", "Linha dois", "Linha três", "Rodapé MenuTests"}, {desenhu, cabeca1, cabeca2, cabeca3, rodinha})
            Assert.Equal("Rodapé MenuTests", Rows("SELECT rodap FROM usuario")(0)("rodap"))
            ' "Limpar imagem do logo", Yes: the stored logo is cleared
            Using d As New Dialogs()
                ' A single question with this text comes before the clearing.
                Ui.Raise(c.KryptonButton1, "Click")
                Assert.Equal({"Limpar a  a logo:"}, d.Messages())
                DisposeForms(d)
            End Using
            ' The logo is cleared to an empty string, not to NULL.
            Assert.Equal("", Rows("SELECT logo FROM usuario")(0)("logo"))
        Finally
            c.Dispose()
            RestoreUsuario(saved)
        End Try
    End Sub

    ' ---- bibliography and about ----

    <Fact>
    Public Sub BibliographyAndAboutOpenFromTheMenus()
        Dim m = NewMenu()
        Dim k As New KryptonFormExamples.form1()
        Dim about As String = Nothing, bibliography As String = Nothing
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            If TypeOf f Is biblio Then bibliography = DirectCast(f, biblio).textor.Text.Trim()
                            If TypeOf f Is sobre Then about = DirectCast(f, sobre).versao.Text & "|" & DirectCast(f, sobre).textor.Text.Trim()
                        End Sub
            ' Three openings: menu item 168 and KFE's QMenuItem6 both open biblio, and item 169
            ' opens sobre.
            m.ToolStripMenuItem168.PerformClick()
            Ui.Raise(k.QMenuItem6, "Click")
            m.ToolStripMenuItem169.PerformClick()
            Assert.Equal({"biblio|FENLALOR - Bibliografia|", "biblio|FENLALOR - Bibliografia|", "sobre|FENLALOR - Sobre o FENLALOR|"}, d.Seen)
            DisposeForms(d)
        End Using
        Assert.Equal("Bibliografia", bibliography)
        ' The version label carries the assembly version that My.Application.Info reports.
        Assert.Equal("Versão " & Global.FENLALOR.My.MyProject.Application.Info.Version.ToString() & "|sobre FENLALOR", about)
        k.Dispose()
        m.Close()
    End Sub

    ' ---- help ----

    <Fact>
    Public Sub EachHelpTopicShowsItsOwnText()
        Dim m = NewMenu()
        ' Maps each link name to the help text it must bring up.
        Dim topics As New Dictionary(Of String, String) From {
            {"LinkLabel2", "help Meridianos e Pontos"}, {"LinkLabel3", "help Pontos Principais"}, {"LinkLabel4", "Síndromes"},
            {"LinkLabel5", "Língua"}, {"LinkLabel6", "Matérias"}, {"LinkLabel8", "sobre FENLALOR"}, {"LinkLabel9", "Manual do Aluno"},
            {"LinkLabel1", "ler Materias"}, {"LinkLabel7", "aula"}, {"LinkLabel11", "help cliente"}}
        Dim shown As New List(Of String)
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            ' The help windows open while ajuda's own OnShown handler is still
                            ' running, so a second Dialogs catches them.
                            Using inner As New Dialogs()
                                inner.OnShown = Sub(h) shown.Add(DirectCast(h, ajuda1).helpi.Text.Trim())
                                For Each name In topics.Keys
                                    ' Searches all child controls; Single fails the test if the
                                    ' link is missing or found twice.
                                    Dim link = DirectCast(f.Controls.Find(name, True).Single(), LinkLabel)
                                    Ui.Raise(link, "LinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                                Next
                                DisposeForms(inner)
                            End Using
                        End Sub
            Ui.Raise(m.ToolStripMenuItem167, "Click")      ' the item is hidden in the menu
            Assert.Equal("ajuda", d.Forms.Single().GetType().Name)
            DisposeForms(d)
        End Using
        m.Close()
        ' A Dictionary's Keys and Values enumerate in the same order, so shown, filled in Keys
        ' order, lines up with Values.
        Assert.Equal(topics.Values.ToList(), shown)
    End Sub

    ' ---- Lian Gong ----

    ' Under Mono the WebBrowser has no engine and drops the address it is sent to. This engine, put in
    ' its place, keeps each address that the browser hands on (Navigation.Go).
    Private Class AddressLog
        Inherits Runtime.Remoting.Proxies.RealProxy
        ''' <summary>
        ''' One list, shared by this proxy and by the Navigation proxy it hands out.
        ''' </summary>
        Private ReadOnly addresses As List(Of String)

        Public Sub New(type As Type, addresses As List(Of String))
            MyBase.New(type)
            Me.addresses = addresses
        End Sub

        Public Shared Function Attach(browser As WebBrowser) As List(Of String)
            ' The browser's engine is held in this non-public field of WebBrowserBase; the field's
            ' declared type is what the proxy must pose as.
            Dim field = GetType(WebBrowserBase).GetField("webHost", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim addresses As New List(Of String)
            ' A transparent proxy of the field's type replaces the engine, so every call made on
            ' the engine lands in Invoke.
            field.SetValue(browser, New AddressLog(field.FieldType, addresses).GetTransparentProxy())
            Return addresses
        End Function

        Public Overrides Function Invoke(msg As Runtime.Remoting.Messaging.IMessage) As Runtime.Remoting.Messaging.IMessage
            Dim c = DirectCast(msg, Runtime.Remoting.Messaging.IMethodCallMessage)
            Dim m = DirectCast(c.MethodBase, MethodInfo)
            Dim result As Object = Nothing
            ' The Navigation property returns a second proxy with the same list, so Navigation.Go
            ' reaches the Go branch below.
            If m.Name = "get_Navigation" Then result = New AddressLog(m.ReturnType, addresses).GetTransparentProxy()
            If m.Name = "Go" AndAlso c.ArgCount > 0 AndAlso TypeOf c.Args(0) Is String Then addresses.Add(CStr(c.Args(0)))
            ' Value-type results get their default (False, 0), so the caller always receives a
            ' usable value; reference types and Sub calls get Nothing.
            If result Is Nothing AndAlso m.ReturnType.IsValueType AndAlso m.ReturnType IsNot GetType(Void) Then result = Activator.CreateInstance(m.ReturnType)
            ' Returns with no out arguments and nothing thrown.
            Return New Runtime.Remoting.Messaging.ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

    <Fact>
    Public Sub LianGongLinksShowTheirAnimationsInBothPanes()
        Dim m = NewMenu()
        Dim seen As New List(Of String)
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim l = DirectCast(f, Lian)
                            ' Attached after the form is shown, so both logs hold only the
                            ' addresses sent by the link clicks below.
                            Dim left = AddressLog.Attach(l.exer), right = AddressLog.Attach(l.exer2)
                            For Each link In {l.LinkLabel1, l.LinkLabel9}
                                Ui.Raise(link, "LinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                                ' For each link: its title, the last address of each pane relative
                                ' to Module1.dir, and whether both files exist.
                                seen.Add(l.nomi.Text & "|" & left.Last().Replace(Module1.dir, "") & "|" & right.Last().Replace(Module1.dir, "") &
                                         "|" & (File.Exists(left.Last()) And File.Exists(right.Last())))
                            Next
                        End Sub
            m.ToolStripMenuItem143.PerformClick()
            Assert.Single(d.Forms)
            DisposeForms(d)
        End Using
        m.Close()
        ' Link 1 puts its animation on the left and the blank image on the right; link 9 fills
        ' both panes with its left and right variants.
        Assert.Equal({"01 - Movimento do Pescoço|\lian\a-pescoco01.gif|\lian\branco.jpg|True",
                      "09 - Rodar a Cintura com as Mãos nos Rins|\lian\i1-cintura09_esq.gif|\lian\i-cintura09_dir.gif|True"}, seen)
    End Sub

    ' ---- Flash animations ----

    <Fact>
    Public Sub AnimationsGetTheirMoviesFromMenuAndButtons()
        Dim m = NewMenu()
        Dim movies As New List(Of String)
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            ' Each of these windows holds one Flash control with this name, and
                            ' its Movie is read as soon as the window is shown.
                            Dim flash = DirectCast(f.Controls.Find("AxShockwaveFlash1", True).Single(), AxShockwaveFlashObjects.AxShockwaveFlash)
                            movies.Add(flash.Movie)
                            If TypeOf f Is anatomia Then
                                ' KryptonButton5 switches anatomia to the posterior deep movie and
                                ' retitles its label.
                                Ui.Raise(DirectCast(f, anatomia).KryptonButton5, "Click")
                                movies.Add(flash.Movie & "|" & DirectCast(f, anatomia).Label1.Text)
                            End If
                        End Sub
            m.ToolStripMenuItem67.PerformClick()
            m.ToolStripMenuItem68.PerformClick()
            m.ToolStripMenuItem153.PerformClick()
            ' Items 67, 68 and 153 open anatomia, animagr and taichi, in that order.
            Assert.Equal({"anatomia", "animagr", "taichi"}, d.Forms.Select(Function(f) f.GetType().Name))
            DisposeForms(d)
        End Using
        m.Close()
        Assert.Equal({Module1.dir & "\materias\mus_sup_fr.swf",
                      Module1.dir & "\materias\mus_prof_ct.swf|FENLALOR - Anatomia Muscular, Vista Posterior Profunda",
                      Module1.dir & "\materias\dermafr.swf",
                      Module1.dir & "\materias\TaiChiyang24.SWF"}, movies)
    End Sub

    ' ---- quick panels and exit ----

    ' A key typed into a control of the form, as Windows Forms hands it on when KeyPreview is set.
    Private Shared Sub TypeInto(child As Control, key As Char)
        ' &H102 is WM_CHAR, which carries the character in wParam.
        Dim msg = Message.Create(child.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)
        Dim preview = GetType(Control).GetMethod("ProcessKeyPreview", BindingFlags.Instance Or BindingFlags.NonPublic)
        ' Control.ProcessKeyPreview passes the message up the parent chain, where the form raises
        ' its key events.
        preview.Invoke(child, New Object() {msg})
    End Sub

    <Fact>
    Public Sub EscapeTogglesTheQuickPanelAndMinimizingHidesIt()
        Dim m = NewMenu()
        ' Starts hidden. Trace: Esc shows it (True), Esc hides it (False), Esc shows it again,
        ' Qminimize hides it (False), and a last Esc shows it (True).
        Dim onMenu As New List(Of Boolean) From {m.pinel.Visible}
        TypeInto(m.MenuStrip1, ChrW(Keys.Escape))
        onMenu.Add(m.pinel.Visible)
        TypeInto(m.MenuStrip1, ChrW(Keys.Escape))
        onMenu.Add(m.pinel.Visible)
        TypeInto(m.MenuStrip1, ChrW(Keys.Escape))
        Ui.Raise(m.Qminimize, "Click")
        onMenu.Add(m.pinel.Visible)
        TypeInto(m.MenuStrip1, ChrW(Keys.Escape))
        onMenu.Add(m.pinel.Visible)
        m.Close()
        Assert.Equal({False, True, False, False, True}, onMenu)

        ' KFE is checked with the global rapidinho set to "N".
        rapidinho = "N"
        Dim k As New KryptonFormExamples.form1()
        k.Show()
        Dim onKfe As New List(Of Boolean) From {k.Panel1.Visible}
        TypeInto(k.QMainMenu1, ChrW(Keys.Escape))
        onKfe.Add(k.Panel1.Visible)
        TypeInto(k.QMainMenu1, ChrW(Keys.Escape))
        onKfe.Add(k.Panel1.Visible)
        k.Close()
        ' The same toggle on KFE's Panel1: hidden, shown, hidden.
        Assert.Equal({False, True, False}, onKfe)
    End Sub

    <Fact>
    Public Sub SairClosesTheMainWindows()
        Dim k As New KryptonFormExamples.form1()
        k.Show()
        ' Sair in KFE, then in MENU; both windows are expected to be gone from
        ' Application.OpenForms.
        Ui.Raise(k.QMenuItem15, "Click")
        Dim m = NewMenu()
        Ui.Raise(m.QSair, "Click")
        Assert.False(Application.OpenForms.Cast(Of Form).Contains(k))
        Assert.False(Application.OpenForms.Cast(Of Form).Contains(m))
    End Sub
End Class
