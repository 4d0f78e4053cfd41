' Handles this form's toolbar buttons, theme menu items and yes/no field toggles. The buttons open
' a data dialog preloaded from shared fields, print the record as a chain of up to eight print
' documents, and edit the pontostratado point list through helper dialogs. The point dialogs trade
' data with this form through shared arrays (acres, acres1, acres2 and bum1 to bum3). Those arrays
' are cleared before ShowDialog and read back after it returns, which works only because the
' dialogs are modal. Every change to a point list ends with NUMBRO so the two count labels stay
' current, and database reads close and reopen oDB before querying.
Imports System.Data.OleDb

Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    Private Sub CloudStartMenuButton4_Click(sender As System.Object, e As System.EventArgs) Handles CloudStartMenuButton4.Click
        ' Builds a fresh dialog on every click and fills its fields from this form's shared values
        ' before showing it modally.
        Dim c As New dadosP
        c.TextBox1.Text = t1
        c.TextBox2.Text = t2
        c.TextBox3.Text = t3
        c.TextBox8.Text = t8
        c.TextBox7.Text = t7
        c.TextBox10.Text = t10
        c.MaskedTextBox3.Text = m3
        c.TextBox9.Text = t9
        c.MaskedTextBox1.Text = m1
        ' CDate parses m2 before the result is assigned back to Text as a date string in the
        ' current culture. A value that is not a date, an empty one included, throws
        ' InvalidCastException here.
        c.MaskedTextBox2.Text = CDate(m2)
        c.TextBox4.Text = t4
        c.TextBox5.Text = t5
        c.TextBox6.Text = t6
        c.MaskedTextBox4.Text = m4
        c.combobox1.Text = c1
        c.ShowDialog()

    End Sub

    Private Sub CloudStartMenuButton5_Click(sender As System.Object, e As System.EventArgs) Handles CloudStartMenuButton5.Click
        ' Only a Yes answer prints. The three calls below run first, in this order, and are the
        ' same ones made when QTabPage7 is entered.
        If (MsgBox("Imprimir ficha?", MsgBoxStyle.YesNo, "FENLALOR")) = MsgBoxResult.Yes Then
            RelatorioTitulo = ""
            RelatorioTitulo2 = ""
            muitacoisa()
            gravei()
            calculei()
            Dim pd, pee As System.Drawing.Printing.PrintDocument
            ' pula is shared with the print handlers. It is reset here so a value left by an
            ' earlier print run cannot suppress this one.
            pula = ""
            Dim cc As Integer
            ' pri and acabou must have at least 60 elements, because slots 0 to 59 are blanked
            ' before printing starts.
            For cc = 0 To 59
                pri(cc) = ""
                acabou(cc) = ""
            Next
            pd = New System.Drawing.Printing.PrintDocument()
            AddHandler pd.PrintPage, AddressOf pdRelatorios_PrintPage
            ' Print runs synchronously and raises PrintPage on the attached handler, so by the
            ' next check pula already holds whatever that handler left in it.
            pd.Print()
            pd.Dispose()
            ' Each following document prints only if pula is not "nao" after the previous one
            ' finished. A handler setting it to "nao" therefore stops the rest of the chain.
            If pula <> "nao" Then
                pee = New System.Drawing.Printing.PrintDocument()
                AddHandler pee.PrintPage, AddressOf pdd2_PrintPage
                pee.Print()
                pee.Dispose()
            End If
            If pula <> "nao" Then
                Dim pe3 As System.Drawing.Printing.PrintDocument
                pe3 = New System.Drawing.Printing.PrintDocument()
                AddHandler pe3.PrintPage, AddressOf pdd3_PrintPage
                pe3.Print()
                pe3.Dispose()
            End If
            If pula <> "nao" Then
                Dim pe4 As System.Drawing.Printing.PrintDocument
                pe4 = New System.Drawing.Printing.PrintDocument()
                AddHandler pe4.PrintPage, AddressOf pdd4_PrintPage
                pe4.Print()
                pe4.Dispose()
            End If
            If pula <> "nao" Then
                Dim pe5 As System.Drawing.Printing.PrintDocument
                pe5 = New System.Drawing.Printing.PrintDocument()
                AddHandler pe5.PrintPage, AddressOf pdd5_PrintPage
                pe5.Print()
                pe5.Dispose()
            End If
            If pula <> "nao" Then
                Dim pe6 As System.Drawing.Printing.PrintDocument
                pe6 = New System.Drawing.Printing.PrintDocument()
                AddHandler pe6.PrintPage, AddressOf pdd6_PrintPage
                pe6.Print()
                pe6.Dispose()
            End If
            If pula <> "nao" Then
                Dim pe7 As System.Drawing.Printing.PrintDocument
                pe7 = New System.Drawing.Printing.PrintDocument()
                AddHandler pe7.PrintPage, AddressOf pdd7_PrintPage
                pe7.Print()
                pe7.Dispose()
            End If
            If pula <> "nao" Then
                Dim pe8 As System.Drawing.Printing.PrintDocument
                pe8 = New System.Drawing.Printing.PrintDocument()
                AddHandler pe8.PrintPage, AddressOf pdd8_PrintPage
                pe8.Print()
                pe8.Dispose()
            End If
        End If
    End Sub


    Private Sub RibbonButton2_Click(sender As Object, e As EventArgs)
        ' BeginUpdate suspends repainting while every row is checked. EndUpdate sits in Finally so
        ' drawing resumes even when checking fails.
        Try
            With tratamento
                .BeginUpdate()

                For Each LItem As ListViewItem In .Items
                    LItem.Checked = True
                Next
            End With
        Catch ex As Exception
            MessageBox.Show("Error while checking items", "Check Error", MessageBoxButtons.OK)
        Finally
            tratamento.EndUpdate()
        End Try
        ' Runs after every row has been checked, so all of tratamento is handed to the copy helper
        ' with a tab as separator.
        CopyCheckedListViewRows(tratamento, vbTab)

        Eliminar(pontostratado)
        NUMBRO()

    End Sub

    Private Sub RibbonButton3_Click(sender As Object, e As EventArgs)
        ' After the selected rows are removed, the count labels are refreshed.
        RemoveSelectedListViewItems(pontostratado)
        NUMBRO()

    End Sub

    Private Sub RibbonButton4_Click(sender As Object, e As EventArgs)
        Dim d As New acrescentarponto
        Dim a, at As Integer
        Dim teste(10) As String
        ' Slots 0 to 50 are blanked so that after the dialog closes, only entries the dialog
        ' filled in are non-empty and get added.
        For i As Integer = 0 To 50
            acres(i) = ""
            acres1(i) = ""
            acres2(i) = ""
        Next
        ' Each existing point is copied into the dialog with "FENLALOR" as a fourth column. Only the
        ' first three columns of pontostratado are read, so every row must have at least three.
        For a = 0 To pontostratado.Items.Count - 1
            teste(0) = pontostratado.Items(a).SubItems(0).Text
            teste(1) = pontostratado.Items(a).SubItems(1).Text
            teste(2) = pontostratado.Items(a).SubItems(2).Text

            With d
                Dim itemx As ListViewItem

                itemx = .poshu.Items.Add(teste(0))
                itemx.SubItems.Add(teste(1))
                itemx.SubItems.Add(teste(2))
                itemx.SubItems.Add("FENLALOR")

            End With
        Next
        d.ShowDialog()
        ' Reads back what the dialog left in the three shared arrays. A slot becomes a new row
        ' only when its first column is non-empty.
        For at = 0 To 50

            If acres(at) <> "" Then
                Dim item11 As ListViewItem

                item11 = pontostratado.Items.Add(acres(at))
                item11.SubItems.Add(acres1(at))
                item11.SubItems.Add(acres2(at))

            End If
        Next
        ' Then the list is striped, which also sorts pontostratado ascending, and the counts are
        ' refreshed.
        Eliminar(pontostratado)
        ColorStripeListViewRowsBackColor(pontostratado, Color.White, Color.Orange)
        NUMBRO()

    End Sub

    Private Sub RibbonButton5_Click(sender As Object, e As EventArgs)
        Dim d As New auricular
        Dim mac, jj As String
        mac = ""
        ' The shared connection is closed and reopened before the query so it starts from an open
        ' state.
        oDB.Close()
        AbrirBanco()

        mac = ""
        ' Single quotes are doubled so the values stay inside the SQL string literals; for
        ' example, text a'b is sent as 'a''b'. Rows come back sorted by ponto.
        mac = " SELECT * FROM auricula " & " WHERE nome = " & "'" & Replace(TextBox1.Text, "'", "''") & "'" & " " & " AND busca = " & "'" & Replace(tud.Text, "'", "''") & "'" & " " & "ORDER BY ponto "

        CarregarDataSet(mac)
        tudu1 = tud.Text
        auricular.pontoauricular.Items.Clear()
        jj = ""
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot System.DBNull.Value Then
                jj = oDataRow("busca")
                ' Each row's busca is compared again with tud.Text, and only matching rows become
                ' items in the new dialog's list.
                If jj = tud.Text Then
                    Dim x As ListViewItem
                    x = d.pontoauricular.Items.Add(Trim(oDataRow("ponto")))

                    x.SubItems.Add(oDataRow("radio"))
                    ' poo ends up holding the ponto of the last matching row, or keeps its earlier
                    ' value if no row matches.
                    poo = oDataRow("ponto")

                End If
            End If
        Next
        RemoveSelectedListViewItems(d.pontoauricular)

        ColorStripeListViewRowsBackColor(d.pontoauricular, Color.White, Color.Orange)
        NUMBRO()

        d.ShowDialog()

    End Sub

    Private Sub RibbonButton6_Click(sender As Object, e As EventArgs)
        constitu = ""
        tudu1 = tud.Text
        ' Snapshots up to 100 rows of pontostratado into bum1 to bum3. A list with more than 100
        ' rows would index past the arrays.
        For zz As Integer = 0 To 99
            bum1(zz) = ""
            bum2(zz) = ""
            bum3(zz) = ""
        Next
        For cont As Integer = 0 To pontostratado.Items.Count - 1

            bum1(cont) = pontostratado.Items.Item(cont).SubItems.Item(0).Text
            bum2(cont) = pontostratado.Items.Item(cont).SubItems.Item(1).Text
            bum3(cont) = pontostratado.Items.Item(cont).SubItems.Item(2).Text


        Next
        pontostratado.Items.Clear()
        ' Blanks every snapshot row whose third column is one of the four constitutional types, so
        ' re-adding the rows later drops the old constitutional points.
        For zz As Integer = 0 To 99
            If bum3(zz) = "Constitucional - Tipo I" Then
                bum1(zz) = ""
                bum2(zz) = ""
                bum3(zz) = ""
            End If
            If bum3(zz) = "Constitucional - Tipo II" Then
                bum1(zz) = ""
                bum2(zz) = ""
                bum3(zz) = ""
            End If
            If bum3(zz) = "Constitucional - Tipo III" Then
                bum1(zz) = ""
                bum2(zz) = ""
                bum3(zz) = ""
            End If
            If bum3(zz) = "Constitucional - Tipo IV" Then
                bum1(zz) = ""
                bum2(zz) = ""
                bum3(zz) = ""
            End If
        Next
        Dim biotipooo As String = ""
        Dim re As New AConstitucional
        For i3 As Integer = 0 To 99
            acres(i3) = ""
            acres1(i3) = ""
            acres2(i3) = ""
        Next
        oDB.Close()
        AbrirBanco()
        Try

            ' OleDb binds ? placeholders by position, not by name, so the parameters must be added
            ' in this order: nome first, then busca.
            Dim x1 As New OleDb.OleDbCommand("select * from ficha WHERE nome = ?" & "  AND busca = ?" & "  ORDER BY nome", oDB)
            x1.Parameters.AddWithValue("@nome", coisona)
            x1.Parameters.AddWithValue("@busca", tud.Text)
            Dim y1 As OleDb.OleDbDataReader
            y1 = x1.ExecuteReader
            ' Only the first matching row is read. If there is no row or the read fails, the
            ' exception is swallowed and biotipooo stays empty, so no type is preselected and the
            ' three labels stay blank.
            y1.Read()
            biotipooo = y1("biotipo")

        Catch ex As Exception

        End Try
        re.Label6.Text = ""
        re.Label7.Text = ""
        re.Label8.Text = ""
        If biotipooo = "I" Then

            re.RadioButton1.Checked = True
            re.PictureBox1.Image = My.Resources.contitucionalTIPO1
            re.PictureBox2.Image = My.Resources.quatroelementostipo1
            re.Label6.Text = "Tipo I - Neo sanguíneo - Ponto de choque: Tonificar F8"
            re.Label7.Text = "Hiperfunção : Pulmão - Intestino grosso"
            re.Label8.Text = "Hipofunção: Fígado - Vesícula biliar"
            re.quatroe.Visible = True
            re.cincoe.Visible = True

        End If
        If biotipooo = "II" Then

            re.RadioButton2.Checked = True
            re.PictureBox1.Image = My.Resources.contitucionalTIPO2
            re.PictureBox2.Image = My.Resources.quatroelementostipo2
            re.Label6.Text = "Tipo II - Neo colérico - Ponto de choque: Tonificar R7"
            re.Label7.Text = "Hiperfunção : Coração - Intestino delgado"
            re.Label8.Text = "Hipofunção: Rim - Bexiga"
            re.quatroe.Visible = True
            re.cincoe.Visible = True

        End If
        If biotipooo = "III" Then

            re.RadioButton3.Checked = True
            re.PictureBox1.Image = My.Resources.contitucionalTIPO3
            re.PictureBox2.Image = My.Resources.quatroelementostipo3
            re.Label6.Text = "Tipo III - Neo melancólico - Ponto de choque: Sedar F2"
            re.Label7.Text = "Hiperfunção : Fígado - Vesícula biliar"
            re.Label8.Text = "Hipofunção: Pulmão - Intestino grosso"
            re.quatroe.Visible = True
            re.cincoe.Visible = True

        End If
        If biotipooo = "IV" Then

            re.RadioButton4.Checked = True
            re.PictureBox1.Image = My.Resources.contitucionalTIPO4
            re.PictureBox2.Image = My.Resources.quatroelementostipo4
            re.Label6.Text = "Tipo IV - Neo fleugmático - Ponto de choque: Sedar R1"
            re.Label7.Text = "Hiperfunção : Rim - Bexiga"
            re.Label8.Text = "Hipofunção: Coração - Intestino delgado"
            re.quatroe.Visible = True
            re.cincoe.Visible = True

        End If
        re.ShowDialog()

        ' Merges the snapshot back after the dialog closes: every slot the dialog left empty takes
        ' the next bum row in order. For example, if the dialog filled acres(0) and acres(1), bum
        ' row 0 goes to slot 2 and bum row 1 to slot 3. cont1 is a Double that VB converts to an
        ' index.
        Dim cont1 As Double = 0
        For i7 As Integer = 0 To 99

            If acres(i7) = "" Then

                acres(i7) = bum1(cont1)
                acres1(i7) = bum2(cont1)
                acres2(i7) = bum3(cont1)
                cont1 = cont1 + 1

            End If
        Next

        ' Blanked constitutional rows were copied as empty strings, so this non-empty filter keeps
        ' them out of the rebuilt list.
        For i1 As Integer = 0 To 99

            If acres(i1) <> "" Then
                Dim item1 As ListViewItem

                item1 = pontostratado.Items.Add(acres(i1))
                item1.SubItems.Add(acres1(i1))
                item1.SubItems.Add(acres2(i1))

            End If
        Next
        oDB.Close()

        Eliminar(pontostratado)

        NUMBRO()
    End Sub
    Public Sub procc(ByRef lvwView As ListView, ByVal LightColor As System.Drawing.Color, ByVal DarkColor As System.Drawing.Color)
        Dim cont As Integer = 0
        Dim ghh As Double
        Dim pnts As String = "1"
        Dim patt As String
        Dim ptr As String = "2"
        Dim ptm As String = "1"
        ' Reads Items(0), so the list must hold at least one item or this throws.
        lvwView.Items(0).Selected = True
        With lvwView
            .BeginUpdate()
            For ghh = 0 To .Items.Count - 1
                pnts = lvwView.Items(0).Text
                patt = lvwView.Items(0).SubItems(0).Text


            Next
            .EndUpdate()
        End With

    End Sub
    Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, ByVal LightColor As System.Drawing.Color, ByVal DarkColor As System.Drawing.Color)
        ' Setting Sorting to Ascending reorders pontostratado before striping, so the alternating
        ' colours follow the sorted order.
        If lvwView.Name.ToString = "pontostratado" Then

            pontostratado.Sorting = System.Windows.Forms.SortOrder.Ascending
        End If

        With lvwView
            .BeginUpdate()
            Dim LItem As ListViewItem

            For Each LItem In .Items
                ' Even indexes get DarkColor and odd ones LightColor, so the first row is always
                ' dark; for example, with White and Orange, rows 0 and 2 are orange.
                If LItem.Index Mod 2 = 0 Then
                    LItem.BackColor = DarkColor
                Else
                    LItem.BackColor = LightColor
                End If
            Next
            .EndUpdate()
        End With

        If lvwView.Name.ToString = "pontostratado" Then

            pontostratado.Sorting = System.Windows.Forms.SortOrder.Ascending
        End If


        ' Refreshes the same two count labels that NUMBRO sets.
        Dim cont As Double = 0

        Dim cont1 As Double = 0
        cont1 = tratamento.Items.Count

        cont = pontostratado.Items.Count
        quanttrat.Text = "Quantidade de pontos: " & cont1

        quantdef.Text = "Quantidade de pontos: " & cont

    End Sub
    ''' <summary>
    ''' Writes the item counts of tratamento and pontostratado into their labels, for example
    ''' "Quantidade de pontos: 3". Callers run it after any change to either list.
    ''' </summary>
    Public Sub NUMBRO()

        Dim cont As Double = 0

        Dim cont1 As Double = 0
        cont1 = tratamento.Items.Count

        cont = pontostratado.Items.Count
        quanttrat.Text = "Quantidade de pontos: " & cont1

        quantdef.Text = "Quantidade de pontos: " & cont

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        ' GlobalPaletteMode changes the look of every Krypton control that uses the global
        ' palette. Each of these menu items selects one built-in mode.
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver

    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Black
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalOffice2003

    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Blue

    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Silver


    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2010Black

    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        kryptonManager.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.ProfessionalSystem
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        Dim tt As New Paciente
        tt.ShowDialog()

    End Sub

    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles CloudStartMenuButton3.Click
        ' Saves before closing, and stops the timer so it cannot tick while the form is being
        ' closed.
        gravar()
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub QTabPage7_Enter(sender As Object, e As EventArgs) Handles QTabPage7.Enter

        muitacoisa()
        gravei()
        calculei()

    End Sub

    Private Sub ComboBox19_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox19.SelectedIndexChanged
        ' The dependent fields are enabled only when this combo says "Não". Any other text, empty
        ' included, disables all of them and the detail boxes.
        If ComboBox19.Text = "Não" Then
            afetahumor.Enabled = True
            afetafun.Enabled = True
            houvele.Enabled = True

            estadodegeneracao.Enabled = True
            If houvele.Text = "Sim" Then
                lesa.Enabled = True
            End If

            ' When the section is re-enabled, each detail box reflects its own yes/no combo,
            ' matching the separate handlers below.
            If afetafun.Text = "Sim" Then
                funca.Enabled = True
            Else
                funca.Enabled = False
            End If

            If afetahumor.Text = "Sim" Then
                humo.Enabled = True
            Else
                humo.Enabled = False
            End If
        Else
            afetahumor.Enabled = False
            afetafun.Enabled = False
            houvele.Enabled = False

            estadodegeneracao.Enabled = False
            humo.Enabled = False
            funca.Enabled = False
            lesa.Enabled = False
        End If


    End Sub

    Private Sub afetahumor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles afetahumor.SelectedIndexChanged
        ' Answering anything but "Sim" disables the detail box and clears it, so no stale text is
        ' kept.
        If afetahumor.Text = "Sim" Then
            humo.Enabled = True
        Else
            humo.Enabled = False
            humo.Text = ""
        End If
    End Sub

    Private Sub afetafun_SelectedIndexChanged(sender As Object, e As EventArgs) Handles afetafun.SelectedIndexChanged
        If afetafun.Text = "Sim" Then
            funca.Enabled = True


        Else
            funca.Enabled = False
            funca.Text = ""

        End If
    End Sub

    Private Sub houvele_SelectedIndexChanged(sender As Object, e As EventArgs) Handles houvele.SelectedIndexChanged
        If houvele.Text = "Sim" Then
            lesa.Enabled = True


        Else
            ' The text is cleared before the box is disabled, so a hidden leftover value cannot
            ' stay in lesa.
            lesa.Text = ""
            lesa.Enabled = False

        End If
    End Sub

End Class
End Namespace
