''' <summary>
''' Point details, measures, main point categories, syndromes,
''' tongue texts, constitutional type, auricular points and the treatment point list.
''' </summary>
Public Class PointTests

    ''' <summary>
    ''' Flattens each item into one string of its sub-item texts joined by "|". WinForms keeps the
    ''' item's own text as SubItems(0), so an item "P9" with sub-items Tonificar and Yuan gives
    ''' "P9|Tonificar|Yuan". The result keeps the list's order.
    ''' </summary>
    Private Shared Function Rows(list As ListView) As List(Of String)
        Return list.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function

    ''' <summary>
    ''' Walks the control tree depth-first: each child comes first, then that child's own
    ''' descendants. The starting control is not included, and a control with no children yields
    ''' nothing. The walk is lazy, so the tree is read only when the result is enumerated.
    ''' </summary>
    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ''' <summary>
    ''' Selects exactly the items whose text equals the given text and deselects every other item.
    ''' If nothing matches, the Click handler sees an empty selection.
    ''' </summary>
    Private Shared Sub ClickItem(list As ListView, text As String)
        For Each i As ListViewItem In list.Items
            i.Selected = (i.Text = text)
        Next
        ' The list's Click is raised only after the selection is set, so the handler reads the
        ' item just picked.
        Ui.Raise(list, "Click")
    End Sub

    Private Shared Sub ClickLink(link As LinkLabel)
        ' Builds the event arguments from Links(0), so the label must hold at least one link.
        Ui.Raise(link, "LinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    ' ---- jobs ----

    ''' <summary>Clicks a point link with a fresh default Pontos (Dialogs answers a window once) and returns it if shown.</summary>
    Private Shared Function OpenPoint(link As LinkLabel) As Pontos
        ' Clearing the My.Forms default instance makes the next access to Pontos create a new
        ' window. The point shown before cannot leak into this one.
        Global.FENLALOR.My.MyProject.Forms.Pontos = Nothing
        Using d As New Dialogs()
            ClickLink(link)
            ' This is Nothing when the link showed no Pontos. It throws if more than one Pontos
            ' was shown.
            Return d.Forms.OfType(Of Pontos)().SingleOrDefault()
        End Using
    End Function

    <Fact>
    Public Sub PointLinkOpensPontosWithTitlePictureAndText()
        Dim p = OpenPoint(New tratp().LinkLabel3)
        ' The link shows the default instance itself, not a separate Pontos.
        Assert.Same(Global.FENLALOR.My.MyProject.Forms.Pontos, p)
        Assert.Equal("PONTO: P9 - Taiyuan", p.qualponto.Text)
        Assert.NotNull(p.FIGURASUPERFICIAL.Image)
        ' In this case the text box holds only the point code, P9, once trimmed.
        Assert.Equal("P9", p.rtbdoc.Text.Trim())
        ' OpenPoint clears the default instance again, so the tratVB link gets its own window.
        Assert.Equal("PONTO: VB36 - Waiqiu", OpenPoint(New tratVB().LinkLabel16).qualponto.Text)
        ' a tratB link shows Pontos without waiting; a link of another table still opens it modally
        Global.FENLALOR.My.MyProject.Forms.Pontos = Nothing
        Using d As New Dialogs()
            ClickLink(New tratB().LinkLabel3)
            ' The window is already visible right after the click, so tratB shows it without a
            ' modal wait.
            Assert.True(Global.FENLALOR.My.MyProject.Forms.Pontos.Visible)
            ClickLink(New tratC().LinkLabel3)
            ' The tratC link reuses the same default instance. That showing is the only window
            ' Dialogs caught, so the tratB showing above was not modal.
            Assert.Same(Global.FENLALOR.My.MyProject.Forms.Pontos, d.Forms.Single())
        End Using
    End Sub

    ''' <summary>From the intake form: the next point link disposes the pictures the last one put on Pontos.</summary>
    <Fact>
    Public Sub PointLinkReleasesThePicturesOfThePointShownBefore()
        Dim form As New Global.FENLALOR.anamneseNew.form1
        Dim p = OpenPoint(form.LinkLabel32)
        ' References to the first point's four images are kept before the next link replaces them.
        Dim antigas = {p.FIGURASUPERFICIAL.Image, p.FIGURADERMATOMO.Image, p.FIGURANERVO.Image, p.agulha.Image}
        ' The result left on p by its first showing is cleared before the same window is shown a
        ' second time.
        p.DialogResult = DialogResult.None
        Using d As New Dialogs()
            ClickLink(form.LinkLabel33)
            ' The default instance was not cleared in between, so the second link shows the same
            ' Pontos object.
            Assert.Same(p, d.Forms.Single())
        End Using
        ' The default instance is cleared so later tests start from a new Pontos.
        Global.FENLALOR.My.MyProject.Forms.Pontos = Nothing
        Assert.Equal("PONTO: PC4 - Ximen", p.qualponto.Text)
        ' A GDI+ Image throws ArgumentException from Width once it has been disposed. This checks
        ' that each old picture was released.
        Assert.All(antigas, Sub(i) Assert.Throws(Of ArgumentException)(Function() i.Width))
    End Sub

    <Fact>
    Public Sub MeasuresButtonOpensMeasuresAndItsZoomShowsTheChart()
        Dim chart As Image = Nothing
        Dim shown As Image = Nothing
        Dim zooms As New List(Of Form)
        Using d As New Dialogs()
            ' the zoom is opened while the measures window is shown, as the user does
            d.OnShown = Sub(f)
                            chart = DirectCast(f, Medidas).FIGURADERMATOMO.Image
                            Using inner As New Dialogs()
                                inner.OnShown = Sub(z) shown = DirectCast(z, zoom).figurazoom.Image
                                Ui.Raise(DirectCast(f, Medidas).KryptonButton1, "Click")
                                ' The caught forms are copied out before the inner Dialogs is
                                ' disposed.
                                zooms.AddRange(inner.Forms)
                            End Using
                        End Sub
            ' Medidas is reached from the meridian window's second button.
            Ui.Raise(New Meridiano().KryptonButton2, "Click")
            Assert.IsType(Of Medidas)(d.Forms.Single())
        End Using
        Assert.IsType(Of zoom)(zooms.Single())
        Assert.NotNull(shown)
        ' The zoom shows the very same Image object as the chart in Medidas.
        Assert.Same(chart, shown)
    End Sub

    <Fact>
    Public Sub ChoosingACategoryEmbedsItsPointTableInVer()
        Dim s As New selecao
        ' The window is shown because a control reports Visible only while all its parents are
        ' visible. The table's Visible check below depends on this.
        s.Show()
        Try
            ClickItem(s.janela, "CINCO ELEMENTOS")
            ' The embedded table is the only control in ver.
            Assert.IsType(Of CINCO)(s.ver.Controls.Cast(Of Control)().Single())
            ClickItem(s.janela, "FONTES (YUAN)")
            ' Picking a second category replaces the first table, since ver again holds exactly
            ' one control.
            Dim table = Assert.IsType(Of YUAN)(s.ver.Controls.Cast(Of Control)().Single())
            Assert.True(table.Visible)
            ' The point codes are gathered from every LinkLabel nested anywhere inside the
            ' embedded table.
            Dim points = Descendants(table).OfType(Of LinkLabel)().Select(Function(l) l.Text).ToList()
            Assert.Contains("P9", points)
            Assert.Contains("F3", points)
        Finally
            ' The window is closed in Finally so that a failed assertion does not leave it open
            ' for the next tests.
            s.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ClickingASyndromeShowsSobresindTitledWithIt()
        Dim s As New sindromeS
        s.Show()
        Try
            ClickItem(s.janela, "Deficiência do Yang do Rim")
            ' sobresind is found among the open forms, not through Dialogs, so the click shows it
            ' modelessly.
            Dim shown = Application.OpenForms.OfType(Of sobresind)().Single()
            Assert.Equal("Deficiência do Yang do Rim", shown.Text)
            shown.Close()
        Finally
            s.Close()
        End Try
    End Sub

    <Fact>
    Public Sub TongueMenuItemOpensLinguaWithBothTexts()
        Dim m As New MENU
        Dim texts As String() = Nothing
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim l = DirectCast(f, lingua)
                            ' The texts are read while lingua is shown, before Dialogs closes it.
                            texts = {l.introducao.Text.Trim(), l.hipoglossoR.Text.Trim()}
                        End Sub
            Ui.Raise(m.ToolStripMenuItem12, "Click")
            Assert.IsType(Of lingua)(d.Forms.Single())
        End Using
        Assert.Equal({"Língua Introdução", "A Região do Hipoglosso"}, texts)
    End Sub

    <Fact>
    Public Sub ConstitutionalTypeReplacesItsPointsAndSavesBiotipo()
        ' Rows left by an earlier run are removed so that the biotipo query at the end finds a
        ' single row.
        Run("DELETE FROM ficha WHERE nome = ?", "PointTests Constitucional")
        Run("INSERT INTO ficha (nome, busca, biotipo) VALUES (?, ?, ?)", "PointTests Constitucional", "pt-09", "I")
        ' coisona is given the same nome as the ficha row, and tud is given its busca.
        coisona = "PointTests Constitucional"
        Dim form As New Global.FENLALOR.anamneseNew.form1
        form.tud.Text = "pt-09"
        form.pontostratado.Items.Add("F8").SubItems.AddRange({"Tonificar", "Constitucional - Tipo I"})
        form.pontostratado.Items.Add("IG4").SubItems.AddRange({"Sedar", "Dor"})
        Dim preset As Boolean
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim a = DirectCast(f, AConstitucional)
                            ' The saved biotipo "I" comes back with RadioButton1 checked.
                            preset = a.RadioButton1.Checked
                            ' RadioButton2 picks the other type, and saida leaves the window.
                            Ui.Raise(a.RadioButton2, "Click")
                            Ui.Raise(a.saida, "Click")
                        End Sub
            Ui.Raise(form.KryptonButton3, "Click")
            Assert.Empty(d.Messages())
        End Using
        Assert.True(preset)
        Assert.Equal({"P8|Tonificar|Constitucional - Tipo II", "R7|Tonificar|Constitucional - Tipo II",
                      "BP3|Tonificar|Constitucional - Tipo II", "R3|Tonificar|Constitucional - Tipo II",
                      "VB41|Sedar|Constitucional - Tipo II", "E43|Sedar|Constitucional - Tipo II",
                      "IG1|Sedar|Constitucional - Tipo II", "E45|Sedar|Constitucional - Tipo II", "IG4|Sedar|Dor"},
                     Rows(form.pontostratado))
        ' The ficha row's biotipo is now "II".
        Assert.Equal("II", Db.Rows("SELECT biotipo FROM ficha WHERE nome = ? AND busca = ?", "PointTests Constitucional", "pt-09").Cast(Of DataRow).Single()("biotipo"))
    End Sub

    ''' <summary>The intake's pain by region: the abdominal region lists each pain once.</summary>
    <Fact>
    Public Sub AbdominalRegionListsEachPainOnce()
        Dim form As New Global.FENLALOR.anamneseNew.form1
        ' Setting the region's text is enough to fill dortodas; no click is raised.
        form.ComboBox1.Text = "Abdominal"
        Dim texts = form.dortodas.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToList()
        Assert.Contains("Dor e distensão epigástrica", texts)
        ' The list must equal its own Distinct copy. Distinct keeps the first occurrence of each
        ' text in order, so the two lists match only when no text repeats.
        Assert.Equal(texts.Distinct().ToList(), texts)
    End Sub

    <Fact>
    Public Sub AuricularSairSavesThePickedPoints()
        ' These globals are set to the nome and busca values the query below filters on.
        coisona = "PointTests Auricular"
        tudu1 = "pt-10"
        codigu1 = "10"
        Dim a As New auricular
        ' Two points are picked by their radio buttons, 8 and 3. The saved radio column keeps that
        ' number, as in "Shen men|8".
        Ui.Raise(a.RadioButton8, "Click")
        Ui.Raise(a.RadioButton3, "Click")
        Using d As New Dialogs()
            Ui.Raise(a.CloudStartMenuButton3, "Click")
            ' Leaving through this button raises no window and no message.
            Assert.Empty(d.Seen)
        End Using
        ' ORDER BY ponto makes the expected order Pelve before Shen men.
        Assert.Equal({"Pelve|3", "Shen men|8"},
                     Db.Rows("SELECT ponto, radio FROM auricula WHERE nome = ? AND busca = ? ORDER BY ponto", "PointTests Auricular", "pt-10").Cast(Of DataRow).Select(Function(r) r("ponto") & "|" & r("radio")))
    End Sub

    <Fact>
    Public Sub AddedPointEndsInTheTreatmentListWithoutDuplicates()
        Dim form As New Global.FENLALOR.anamneseNew.form1
        ' P9 is already in the treatment list before the dialog adds anything.
        form.pontostratado.Items.Add("P9").SubItems.AddRange({"Tonificar", "Yuan"})
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim a = DirectCast(f, acrescentarponto)
                            ' The code is typed in lowercase; the list must come back with IG4.
                            a.TextBox1.Text = "ig4"
                            a.ComboBox1.Text = "Sedar"
                            a.TextBox2.Text = "Agulha"
                            Ui.Raise(a.Button1, "Click")
                            ' Adding P9 a second time must not create a second P9 row.
                            a.TextBox1.Text = "p9"
                            Ui.Raise(a.Button1, "Click")
                            ' Button3 hands the added points back to the intake form.
                            Ui.Raise(a.Button3, "Click")
                        End Sub
            Ui.Raise(form.KryptonButton4, "Click")
            Assert.IsType(Of acrescentarponto)(d.Forms.Single())
        End Using
        ' The existing row stays first with its own fields, and the new point is appended after
        ' it.
        Assert.Equal({"P9|Tonificar|Yuan", "IG4|Sedar|Agulha"}, Rows(form.pontostratado))
        Assert.Equal("Quantidade de pontos: 2", form.quantdef.Text)
        ' a double-click on a row shows its point, with the text that the file of its own case holds (ig4.rtf)
        form.Show()
        form.tabe1.ActiveTabPage = form.QTabPage7
        form.tratei.ActiveTabPage = form.QTabPage13
        ' FindItemWithText matches items whose text starts with the given text. Here only the IG4
        ' row does.
        form.pontostratado.FindItemWithText("IG4").Selected = True
        Dim texto As String = Nothing
        Using d As New Dialogs()
            d.OnShown = Sub(f) texto = DirectCast(f, Pontos).rtbdoc.Text
            Ui.Raise(form.pontostratado, "DoubleClick")
        End Using
        Dim esperado As New RichTextBox()
        ' The expected text is loaded through a RichTextBox as well, so both sides compare as
        ' plain text.
        esperado.LoadFile(Path.Combine(dir, "config", "ig4.rtf"), RichTextBoxStreamType.RichText)
        Assert.Equal(esperado.Text, texto)
    End Sub

    ''' <summary>The treatment's copy button: the treatment rows go to the treated points and to the clipboard, one
    ''' tab between each field.</summary>
    <Fact>
    Public Sub CopyingTheTreatmentPutsItsRowsOnTheClipboardWithTabsBetweenFields()
        Dim form As New Global.FENLALOR.anamneseNew.form1
        form.tratamento.Items.Add("P9").SubItems.AddRange({"Tonificar", "Yuan"})
        form.tratamento.Items.Add("IG4").SubItems.AddRange({"Sedar", "Dor"})
        Using d As New Dialogs()
            Ui.Raise(form.KryptonButton1, "Click")
            ' Copying raises no window and no message.
            Assert.Empty(d.Seen)
        End Using
        Assert.Equal({"P9|Tonificar|Yuan", "IG4|Sedar|Dor"}, Rows(form.pontostratado))
        ' Rows are joined by vbCrLf with no newline after the last row, and fields are joined by
        ' vbTab.
        Assert.Equal("P9" & vbTab & "Tonificar" & vbTab & "Yuan" & vbCrLf & "IG4" & vbTab & "Sedar" & vbTab & "Dor", Clipboard.GetText())
    End Sub

    ' ---- rules and branches the jobs rest on ----

    ''' <summary>Every point link of the meridian tables that opens Pontos shows its own point,
    ''' and its picture and text files exist (a missing one throws before the window opens).</summary>
    <Fact>
    Public Sub EveryPointLinkOfTheMeridianTablesShowsItsOwnPoint()
        Dim wrong As New List(Of String)
        Dim opened As Integer = 0
        Dim tables As Form() = {New tratB, New tratC, New tratEs, New tratF, New tratIG, New tratPC, New tratR,
                                New tratTA, New tratVB, New tratbp, New tratid, New tratp}
        For Each t In tables
            For Each link In Descendants(t).OfType(Of LinkLabel)()
                ' The code taken from the link text is trimmed and upper-cased, so the comparisons
                ' below ignore case.
                Dim name = link.Text.Trim().ToUpper()
                Try
                    ' OpenPoint clears the default instance for each link, so one link's window
                    ' cannot answer for another.
                    Dim p = OpenPoint(link)
                    ' Links that open no Pontos give Nothing. They are neither counted nor
                    ' reported.
                    If p IsNot Nothing Then opened += 1
                    If p IsNot Nothing AndAlso (p.rtbdoc.Text.Trim().ToUpper() <> name OrElse
                                                Not p.qualponto.Text.ToUpper().Contains(" " & name & " ")) Then
                        wrong.Add(t.Name & "." & link.Name & " " & name & ": " & p.qualponto.Text & " / " & p.rtbdoc.Text.Trim())
                    End If
                Catch ex As Exception
                    ' The failure is recorded and the loop goes on, so one bad link does not hide
                    ' the others. GetBaseException reaches the innermost cause of a wrapped
                    ' exception.
                    wrong.Add(t.Name & "." & link.Name & " " & name & ": " & ex.GetBaseException().Message)
                End Try
            Next
        Next
        Assert.Empty(wrong)
        ' The lower bound makes the test fail when most links open nothing, where an empty failure
        ' list alone would still pass.
        Assert.True(opened > 200, opened & " links opened Pontos")
    End Sub

    ''' <summary>Each category listed in selecao has its own case (an unmatched text leaves ver empty).</summary>
    <Fact>
    Public Sub EveryCategoryListedInSelecaoEmbedsOneTable()
        Dim s As New selecao
        s.Show()
        Try
            Dim empty As New List(Of String)
            ' The category texts are copied with ToList before any click, so the loop does not
            ' read the list while the handlers run.
            For Each category In s.janela.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToList()
                ClickItem(s.janela, category)
                ' A category fails unless ver then holds exactly one control and that control is a
                ' Form.
                If s.ver.Controls.Count <> 1 OrElse Not TypeOf s.ver.Controls(0) Is Form Then empty.Add(category)
            Next
            Assert.Empty(empty)
        Finally
            s.Close()
        End Try
    End Sub

    ''' <summary>The auricular chart reopened: saved auricula rows come back into the list and mark their points on the chart.</summary>
    <Fact>
    Public Sub AuricularReopensWithSavedPointsMarked()
        Run("DELETE FROM auricula WHERE nome = ?", "PointTests Reabrir")
        ' Two saved rows are set up, with radio numbers 8 and 60.
        Run("INSERT INTO auricula (nome, busca, ponto, radio) VALUES (?, ?, ?, ?)", "PointTests Reabrir", "pt-10b", "Shen men", "8")
        Run("INSERT INTO auricula (nome, busca, ponto, radio) VALUES (?, ?, ?, ?)", "PointTests Reabrir", "pt-10b", "Frontal", "60")
        Dim form As New Global.FENLALOR.anamneseNew.form1
        ' TextBox1 and tud give the nome and busca that the saved rows are found by.
        form.TextBox1.Text = "PointTests Reabrir"
        form.tud.Text = "pt-10b"
        Dim marked As Boolean
        Dim listed As List(Of String) = Nothing
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim a = DirectCast(f, auricular)
                            ' RadioButton59 must stay unchecked, so only the saved numbers are
                            ' marked and not every button.
                            marked = a.RadioButton8.Checked AndAlso a.RadioButton60.Checked AndAlso Not a.RadioButton59.Checked
                            listed = Rows(a.pontoauricular)
                        End Sub
            Ui.Raise(form.KryptonButton5, "Click")
        End Using
        Assert.True(marked)
        ' The saved points come back listed with Frontal before Shen men.
        Assert.Equal({"Frontal|60", "Shen men|8"}, listed)
    End Sub

    ''' <summary>acrescentarponto: a blank point is not added, "Apagar ponto" keeps the treatment's own
    ''' points, "Sair sem alterar" hands nothing back.</summary>
    <Fact>
    Public Sub AddPointDialogSkipsBlankKeepsOwnPointsAndSairAddsNothing()
        Dim f As New acrescentarponto
        f.Show()
        f.poshu.Items.Add("P9").SubItems.AddRange({"Tonificar", "Yuan", "FENLALOR"})
        ' Text made only of spaces counts as blank.
        f.TextBox1.Text = "  "
        Ui.Raise(f.Button1, "Click")
        Assert.Equal(1, f.poshu.Items.Count)
        f.TextBox1.Text = "c7"
        Ui.Raise(f.Button1, "Click")
        ' Every row is selected, including P9, which carries a fourth column FENLALOR.
        For Each i As ListViewItem In f.poshu.Items
            i.Selected = True
        Next
        Ui.Raise(f.Button2, "Click")
        ' After the delete only P9 remains, so the C7 row was the only one removed.
        Assert.Equal({"P9|Tonificar|Yuan|FENLALOR"}, Rows(f.poshu))
        ' acres(0) is emptied first, so any value found afterwards could only come from the
        ' dialog.
        acres(0) = ""
        f.TextBox1.Text = "c7"
        Ui.Raise(f.Button1, "Click")
        ' Button4 leaves with C7 still listed; acres(0) must stay empty.
        Ui.Raise(f.Button4, "Click")
        Assert.Equal("", acres(0))
    End Sub
End Class
