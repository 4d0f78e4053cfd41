Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these controls WithEvents lets Handles clauses attach handlers to them; tud's Text
    ''' is the busca key used by both database queries below.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tud As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox

    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Each of the form-level handlers from here to VisibleChanged only calls LimparClipboard, so
    ''' it runs very often, for example on every MouseMove, and whatever it does must stay cheap.
    ''' </summary>
    Private Sub Anamnese_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()
    End Sub

    Private Sub Anamnese_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        LimparClipboard()
    End Sub

    Private Sub Anamnese_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        LimparClipboard()
    End Sub

    Private Sub Anamnese_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        LimparClipboard()
    End Sub

    Private Sub Anamnese_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LimparClipboard()
    End Sub

    Private Sub Anamnese_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        LimparClipboard()
    End Sub

    Private Sub Anamnese_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        LimparClipboard()
    End Sub

    Private Sub Anamnese_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()
    End Sub

    Private Sub Anamnese_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' VisibleChanged also fires when the form first appears, so opening the form calls
    ''' LimparClipboard at least twice.
    ''' </summary>
    Private Sub Anamnese_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        LimparClipboard()
    End Sub

    Private Sub Anamnese_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        LimparClipboard()
    End Sub

    Private Sub Anamnese_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only if attached with AddHandler; Keys.Return is 13, and
    ''' Convert.ToChar turns it into the carriage-return character that KeyPress reports for Enter.
    ''' </summary>
    Private Sub RichTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter's line break goes in, and a Backspace keystroke is queued to take it out again. It
        ' goes to whichever window is active rather than to this control specifically.
        If (e.KeyChar = Convert.ToChar(Keys.Return)) Then
            SendKeys.Send("{BACKSPACE}")
        End If
    End Sub

    Private Sub RichTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    Private Sub tabe2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabe2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Buttons 1 and 2 differ only in which list's selected rows they remove.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        RemoveSelectedListViewItems(dorpaciente)
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        RemoveSelectedListViewItems(sintomaspaciente)
    End Sub

    ''' <summary>
    ''' gravar runs while the form and its controls are still open; if it throws, Timer1 keeps
    ''' running and the form stays open.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        gravar()
        Timer1.Stop()
        Me.Close()
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        ' A fresh dadosP is built on each click and filled from the shared fields, and ShowDialog
        ' blocks until the user closes it.
        Dim alter As New dadosP
        alter.TextBox1.Text = t1
        alter.TextBox2.Text = t2
        alter.TextBox3.Text = t3
        alter.TextBox8.Text = t8
        alter.TextBox7.Text = t7
        alter.TextBox10.Text = t10
        alter.MaskedTextBox3.Text = m3
        alter.TextBox9.Text = t9
        alter.MaskedTextBox1.Text = m1
        ' CDate throws InvalidCastException when m2 cannot be read as a date; otherwise the Date
        ' is turned back into text in the current culture's date format.
        alter.MaskedTextBox2.Text = CDate(m2)
        alter.TextBox4.Text = t4
        alter.TextBox5.Text = t5
        alter.TextBox6.Text = t6
        alter.MaskedTextBox4.Text = m4
        alter.combobox1.Text = c1
        alter.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton5.Click
        ' Any answer other than Yes skips the whole print sequence.
        If MsgBox("Imprimir ficha?", MsgBoxStyle.YesNo, "FENLALOR") = MsgBoxResult.Yes Then
            RelatorioTitulo = ""
            RelatorioTitulo2 = ""
            ' These three run before any page prints, so the PrintPage handlers see whatever state
            ' they leave behind.
            muitacoisa()
            gravei()
            calculei()
            ' Nothing later in this method sets pula, so any "nao" the checks below see comes from
            ' code that ran inside a Print() call; resetting it here stops an earlier job's value
            ' from suppressing pages.
            pula = ""
            ' Clears 60 slots (0 to 59) in both pri and acabou, so each array must hold at least
            ' 60 elements.
            For i As Integer = 0 To 59
                pri(i) = ""
                acabou(i) = ""
            Next

            Dim pd As New Drawing.Printing.PrintDocument
            AddHandler pd.PrintPage, AddressOf pdRelatorios_PrintPage
            ' Print() is synchronous: PrintPage is raised on this thread until the job ends, so
            ' pula is already updated when the next If runs.
            pd.Print()
            ' Once pula becomes "nao" it stays that way, so every later document is skipped; for
            ' example, if it is set while pd3 prints, pd4 through pd8 never print.
            If pula <> "nao" Then
                Dim pd2 As New Drawing.Printing.PrintDocument
                AddHandler pd2.PrintPage, AddressOf pdd2_PrintPage
                pd2.Print()
            End If
            If pula <> "nao" Then
                Dim pd3 As New Drawing.Printing.PrintDocument
                AddHandler pd3.PrintPage, AddressOf pdd3_PrintPage
                pd3.Print()
            End If
            If pula <> "nao" Then
                Dim pd4 As New Drawing.Printing.PrintDocument
                AddHandler pd4.PrintPage, AddressOf pdd4_PrintPage
                pd4.Print()
            End If
            If pula <> "nao" Then
                Dim pd5 As New Drawing.Printing.PrintDocument
                AddHandler pd5.PrintPage, AddressOf pdd5_PrintPage
                pd5.Print()
            End If
            If pula <> "nao" Then
                Dim pd6 As New Drawing.Printing.PrintDocument
                AddHandler pd6.PrintPage, AddressOf pdd6_PrintPage
                pd6.Print()
            End If

            If pula <> "nao" Then
                Dim pd7 As New Drawing.Printing.PrintDocument
                AddHandler pd7.PrintPage, AddressOf pdd7_PrintPage
                pd7.Print()
            End If
            If pula <> "nao" Then
                Dim pd8 As New Drawing.Printing.PrintDocument
                AddHandler pd8.PrintPage, AddressOf pdd8_PrintPage
                pd8.Print()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Acts only on the rows the user checked in tratamento; RibbonButton2 runs the same three
    ''' calls after checking every row.
    ''' </summary>
    Private Sub RibbonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton1.Click
        CopyCheckedListViewRows(tratamento, vbTab)
        Eliminar(pontostratado)

        NUMBRO()
    End Sub

    Private Sub RibbonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton2.Click
        Try
            With tratamento
                ' BeginUpdate stops repainting while rows are checked; EndUpdate sits in Finally
                ' so painting resumes even if checking throws.
                .BeginUpdate()

                For Each row As ListViewItem In .Items
                    row.Checked = True
                Next row
            End With
        Catch ex As Exception
            ' After this message the copy below still runs, on whichever rows did get checked.
            MessageBox.Show("Error while checking items", _
                        "Check Error", MessageBoxButtons.OK)
        Finally
            tratamento.EndUpdate()
        End Try
        CopyCheckedListViewRows(tratamento, vbTab)
        Eliminar(pontostratado)

        NUMBRO()
    End Sub

    Private Sub RibbonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton3.Click
       
        RemoveSelectedListViewItems(pontostratado)
        NUMBRO()
    End Sub

    Private Sub RibbonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton4.Click
        Dim i As Integer
        ' The three shared arrays are cleared at slots 0 to 50 (51 entries); the dialog fills
        ' them, and only those 51 slots are read back after it closes.
        Dim alter As New acrescentarponto
        For i = 0 To 50
            acres(i) = ""
            acres1(i) = ""
            acres2(i) = ""
        Next
        Dim c As Integer
        Dim alteritem As ListViewItem
        Dim itemnovo As ListViewItem
        Dim stringarray(10) As String
        For i = 0 To pontostratado.Items.Count - 1

            ' Each pontostratado row must have at least three columns, or SubItems(1)/(2) throws
            ' ArgumentOutOfRangeException.
            stringarray(0) = pontostratado.Items.Item(i).SubItems(0).Text
            stringarray(1) = pontostratado.Items.Item(i).SubItems(1).Text
            stringarray(2) = pontostratado.Items.Item(i).SubItems(2).Text
            ' Items.Add returns the new item, with the text as SubItems(0), so the three Adds that
            ' follow become columns 1 to 3, the last being the fixed "FENLALOR".
            alteritem = alter.poshu.Items.Add(stringarray(0))
            alteritem.SubItems.Add(stringarray(1))
            alteritem.SubItems.Add(stringarray(2))
            alteritem.SubItems.Add("FENLALOR")
        Next
        alter.ShowDialog()
        For c = 0 To 50

            ' Slots the dialog left empty are skipped, so gaps in acres never become blank rows.
            If acres(c) <> "" Then
                itemnovo = pontostratado.Items.Add(acres(c))
                itemnovo.SubItems.Add(acres1(c))
                itemnovo.SubItems.Add(acres2(c))
            End If

        Next
        Eliminar(pontostratado)
        ' Rows are restriped white/orange only after Eliminar, so the stripes match the final row
        ' order.
        ColorStripeListViewRowsBackColor(pontostratado, Color.White, Color.Orange)
        NUMBRO()
    End Sub

    Private Sub RibbonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton5.Click
        Dim sql As String
        Dim pego As String
        Dim alter As New auricular
        Dim itemnovo As ListViewItem
        ' The connection is closed and reopened through AbrirBanco before each load, so the query
        ' runs on a fresh connection.
        oDB.Close()
        AbrirBanco()


        ' Doubling single quotes keeps names inside the SQL literal; O'Neil becomes O''Neil.
        sql = " SELECT * FROM auricula  WHERE nome = '" & Me.TextBox1.Text.Replace("'", "''") & _
                  "'  AND busca = '" & tud.Text.Replace("'", "''") & _
                  "' ORDER BY ponto "
        CarregarDataSet(sql)
        ' tudu1 is set to tud.Text before the dialog opens, as RibbonButton6 also does.
        tudu1 = tud.Text


        auricular.pontoauricular.Items.Clear()
        pego = ""
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                ' Assigning a DBNull busca or ponto value to a String throws, so rows with NULL in
                ' those columns stop the loop.
                pego = oDataRow.Item("busca")
                If pego = Me.tud.Text Then
                    itemnovo = alter.pontoauricular.Items.Add(Trim(oDataRow.Item("ponto")))
                    itemnovo.SubItems.Add(oDataRow.Item("radio"))
                    ' poo ends up holding the untrimmed ponto of the last matching row, which is
                    ' the highest ponto because of the ORDER BY.
                    poo = oDataRow.Item("ponto")
                End If
            End If
        Next
        RemoveSelectedListViewItems(alter.pontoauricular)
        ColorStripeListViewRowsBackColor(alter.pontoauricular, Color.White, Color.Orange)
        NUMBRO()
        alter.ShowDialog()
    End Sub

    Private Sub RibbonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonButton6.Click

        Dim alter As AConstitucional
        Dim zezinho As String
        Dim i As Integer
        constitu = ""
        tudu1 = Me.tud.Text
        For i = 0 To 99
            bum1(i) = ""
            bum2(i) = ""
            bum3(i) = ""
        Next
        Dim c As Integer
        Dim itemnovo As ListViewItem

        ' Copies the current rows into bum1 to bum3 by index; a row index past the arrays' upper
        ' bound throws IndexOutOfRangeException.
        For c = 0 To pontostratado.Items.Count - 1
            bum1(c) = pontostratado.Items(c).SubItems(0).Text
            bum2(c) = pontostratado.Items(c).SubItems(1).Text
            bum3(c) = pontostratado.Items(c).SubItems(2).Text
        Next
       
        ' The list is emptied before the dialog opens and rebuilt from acres after it closes.
        pontostratado.Items.Clear()
        ' A row whose third column exactly equals one of the four constitutional labels is blanked
        ' in place, leaving a "" gap at its index instead of shifting later rows up.
        For c = 0 To 99
            If Me.bum3(c) = "Constitucional - Tipo I" Then
                bum1(c) = ""
                bum2(c) = ""
                bum3(c) = ""
            End If
            If Me.bum3(c) = "Constitucional - Tipo II" Then
                bum1(c) = ""
                bum2(c) = ""
                bum3(c) = ""
            End If
            If Me.bum3(c) = "Constitucional - Tipo III" Then
                bum1(c) = ""
                bum2(c) = ""
                bum3(c) = ""
            End If
            If Me.bum3(c) = "Constitucional - Tipo IV" Then
                bum1(c) = ""
                bum2(c) = ""
                bum3(c) = ""
            End If
        Next
        zezinho = ""
        alter = New AConstitucional

        For i = 0 To 99
            acres(i) = ""
            acres1(i) = ""
            acres2(i) = ""
        Next

        oDB.Close()
        AbrirBanco()
        Try
            ' OleDb binds ? markers by position, not by name, so the two AddWithValue calls must
            ' stay in nome, busca order.
            Dim oCommand As New System.Data.OleDb.OleDbCommand("select * from ficha WHERE nome = ?  AND busca = ?  ORDER BY nome", oDB)
            ' If(coisona, "") sends an empty string when coisona is Nothing.
            oCommand.Parameters.AddWithValue("@nome", If(coisona, ""))
            oCommand.Parameters.AddWithValue("@busca", tud.Text)
            Dim oDataReader As System.Data.OleDb.OleDbDataReader = oCommand.ExecuteReader()
            ' Read's result is not checked: with no matching row, or a NULL biotipo, the read
            ' throws. The empty Catch then leaves zezinho as "", so no type is preselected.
            oDataReader.Read()
            zezinho = oDataReader("biotipo")
        Catch ex As Exception
        End Try

        alter.Label6.Text = ""
        alter.Label7.Text = ""
        alter.Label8.Text = ""

        ' Only "I", "II", "III" and "IV" preselect a radio button, the two images, the three
        ' labels and the quatroe/cincoe controls; any other value leaves the labels blank and
        ' those controls in their designer state.
        If zezinho = "I" Then
            alter.RadioButton1.Checked = True
            alter.PictureBox1.Image = My.Resources.contitucionalTIPO1
            alter.PictureBox2.Image = My.Resources.quatroelementostipo1


            alter.Label6.Text = "Tipo I - Neo sanguíneo - Ponto de choque: Tonificar F8"
            alter.Label7.Text = "Hiperfunção : Pulmão - Intestino grosso"
            alter.Label8.Text = "Hipofunção: Fígado - Vesícula biliar"
            alter.quatroe.Visible = True
            alter.cincoe.Visible = True

        End If
        If zezinho = "II" Then
            alter.RadioButton2.Checked = True
            alter.PictureBox1.Image = My.Resources.contitucionalTIPO2
            alter.PictureBox2.Image = My.Resources.quatroelementostipo2
            alter.Label6.Text = "Tipo II - Neo colérico - Ponto de choque: Tonificar R7"
            alter.Label7.Text = "Hiperfunção : Coração - Intestino delgado"
            alter.Label8.Text = "Hipofunção: Rim - Bexiga"
            alter.quatroe.Visible = True
            alter.cincoe.Visible = True
        End If
        If zezinho = "III" Then
            alter.RadioButton3.Checked = True
            alter.PictureBox1.Image = My.Resources.contitucionalTIPO3
            alter.PictureBox2.Image = My.Resources.quatroelementostipo3
            alter.Label6.Text = "Tipo III - Neo melancólico - Ponto de choque: Sedar F2"
            alter.Label7.Text = "Hiperfunção : Fígado - Vesícula biliar"
            alter.Label8.Text = "Hipofunção: Pulmão - Intestino grosso"
            alter.quatroe.Visible = True
            alter.cincoe.Visible = True
        End If
        If zezinho = "IV" Then
            alter.RadioButton4.Checked = True
            alter.PictureBox1.Image = My.Resources.contitucionalTIPO4
            alter.PictureBox2.Image = My.Resources.quatroelementostipo4

            alter.Label6.Text = "Tipo IV - Neo fleugmático - Ponto de choque: Sedar R1"
            alter.Label7.Text = "Hiperfunção : Rim - Bexiga"
            alter.Label8.Text = "Hipofunção: Coração - Intestino delgado"
            alter.quatroe.Visible = True
            alter.cincoe.Visible = True
        End If


        alter.ShowDialog()
        ' Empty acres slots are filled in order with the saved bum rows. For example, if
        ' acres(0)="A" and bum1 is P, "", Q, then z=1 gets P, z=2 gets "" and z=3 gets Q, giving
        ' rows A, P, Q.
        Dim x As Double = 0
        For z As Integer = 0 To 99
            If acres(z) = "" Then
                acres(z) = bum1(x)
                acres1(z) = bum2(x)
                acres2(z) = bum3(x)
                x += 1
            End If
        Next
        
        For c = 0 To 99

            ' Gaps left by blanked constitutional rows stay empty here and are skipped, so those
            ' rows come back only if the dialog wrote them into acres.
            If acres(c) <> "" Then
                itemnovo = pontostratado.Items.Add(acres(c))
                itemnovo.SubItems.Add(acres1(c))
                itemnovo.SubItems.Add(acres2(c))
            End If

        Next
        ' Eliminar and then NUMBRO run on the rebuilt list, in the same order RibbonButton1 and
        ' RibbonButton2 use.
        oDB.Close()
        Eliminar(pontostratado)
        NUMBRO()
    End Sub

    Private Sub humo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles humo.SelectedIndexChanged

    End Sub

    Private Sub funca_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles funca.SelectedIndexChanged

    End Sub

    Private Sub lesa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lesa.SelectedIndexChanged

    End Sub

    Private Sub estadodegeneracao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub dormerapid_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub comosaosonhos_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox22_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox25_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
