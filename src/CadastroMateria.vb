' Keeps a register of texts as rows of the aulacriada table: each row has a materia name,
' observacao, a date, and an arquivo value that names an RTF file under dir\materiacriada. The
' list view is rebuilt from oDataTable after each CarregarDataSet query, with materia in column 0
' and arquivo in column 3. Clicking a row queries that row by arquivo and copies it into the text
' boxes, with TextBox5 holding arquivo. Later handlers depend on that order: the update, delete
' and open-file handlers keyed on arquivo do nothing until a row has been clicked and TextBox5 is
' filled. The save handlers insert a row, read its arquivo back and copy dir\estudo\modelo.rtf to
' <arquivo>.RTF; the delete handlers remove both the row and that file.
Imports System
Imports System.IO
Imports System.Data.oledb
Imports System.Array


Public Class CadastroMateria

    Dim iDSelect As String = ""
    ''' <summary>
    ''' Receives the materia found by a save handler's duplicate lookup. It is a field, so a handler
    ''' that does not empty it first compares against whatever an earlier lookup left in it.
    ''' </summary>
    Dim fulanu As String = ""
    Dim povinho As String = ""
    ''' <summary>
    ''' Holds arquivo as read back after an insert. The value is converted to Double, so the file
    ''' name comes from its Double text form; for example, 12 gives "12.RTF".
    ''' </summary>
    Dim numbromateria As Double


    ''' <summary>The arquivo of the text registered under this name; "" when there is none.</summary>
    Private Function ArquivoDoTexto(ByVal materia As String) As String
        ' OleDb binds ? placeholders by position, so "@materia" is only a label; the one parameter
        ' fills the one placeholder.
        Dim oBusca As New OleDbCommand("select arquivo from aulacriada WHERE materia = ?", oDB)
        oBusca.Parameters.AddWithValue("@materia", materia)
        Dim oLido As OleDbDataReader = oBusca.ExecuteReader
        ArquivoDoTexto = ""
        ' Only the first matching row is read, and its arquivo is converted to String.
        ' tsbSalvar_Click calls this after its insert, and tsbEscluir_Click calls it before its
        ' delete.
        If oLido.Read() Then ArquivoDoTexto = oLido("arquivo")
        oLido.Close()
    End Function

    Private Sub Aluno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    Private Sub Limpar()


        Dim c As Control

        ' Controls holds only the form's direct children, so a TextBox placed inside a container
        ' is not cleared by this loop.
        For Each c In Controls
            If TypeOf c Is TextBox Then
                c.Text = ""


            End If

            ' These two lines sit inside the loop and run on every pass; each pass sets criada to
            ' the current date and time again and returns focus to TextBox1.
            criada.Value = Date.Now
            TextBox1.Focus()

        Next

    End Sub

    Private Sub ExecutarComandoParametrizado(ByVal oCommand As OleDbCommand)
        Try
            ' Any exception is turned into a message box with caption oie and is not rethrown, so
            ' callers go on to clear the form and refresh the list even when the command failed.
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
        End Try
    End Sub

    Private Sub PreencherViwPrincipal()
        ' carrega dataset, atualiza listview e muda cores

        Dim strsql As String = ""

        ' monta comando
        strsql &= " SELECT * FROM aulacriada     ORDER BY materia "

        ' carrega dados no dataset
        CarregarDataSet(strsql)

        ' limpa lista de alunos
        viwPrincipal.Items.Clear()

        ' atualiza lista de alunos
        Dim oView As ListViewItem

        Dim total As Integer
        ' Rows come from oDataTable, which CarregarDataSet has just loaded with every aulacriada
        ' row, ordered by materia.
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                oView = viwPrincipal.Items.Add(oDataRow("materia"))
                ' The two blank subitems pad the row so that arquivo lands at column index 3, the
                ' column that viwPrincipal_Click reads back through
                ' GetSelectedColumnItemsInListView.
                oView.SubItems.Add("")
                oView.SubItems.Add("")
                oView.SubItems.Add(oDataRow("arquivo"))
            End If
        Next

        ' muda cores
        ColorStripeListViewRowsBackColor(viwPrincipal, Color.White, Color.Orange)


        ' TOTAL
        total = viwPrincipal.Items.Count
        embaixo.Text = "TOTAL DE MATÉRIAS: " & total
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Limpar()

        ' oDB is closed first and AbrirBanco runs next, so the listing query below comes after
        ' both.
        oDB.Close()

        ' carrega dataset e subs
        AbrirBanco()
        PreencherViwPrincipal()

        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White
        Balao.SetToolTip(viwPrincipal, "Clique para Consultar")
        ' Clears the total that PreencherViwPrincipal just wrote, so the count shows only after a
        ' later refresh.
        embaixo.Text = ""
    End Sub
    Private Sub tsbNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNovo.Click

        Limpar()
    End Sub

    Private Sub tsbSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSalvar.Click


        ' se arquivo for novo, monta e executa comando para INSERIR o novo registro
        Dim strarquivo As String = TextBox1.Text.ToUpper.Trim


        fulanu = ""
        Try

            ' Any error in this lookup is swallowed by the empty Catch. In that case fulanu stays
            ' empty and the insert below goes ahead.
            Dim oCommand As New OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
            oCommand.Parameters.AddWithValue("@materia", strarquivo)
            Dim oReader As OleDbDataReader
            oReader = oCommand.ExecuteReader

            ' fulanu is a field. It is emptied before the lookup, so when no row matches it stays
            ' empty.
            If oReader.Read() Then
                fulanu = oReader("materia")
            End If
            oReader.Close()


        Catch ex As Exception

        End Try


        ' An empty fulanu means no row matched, so an empty name falls through to the empty-field
        ' check below.
        If (fulanu <> "") And (fulanu = TextBox1.Text.ToUpper.Trim) Then

            MsgBox("Texto já existe", MsgBoxStyle.Information, "FENLALOR - Cadastro de Texto")
            Exit Sub

        End If


        ' The test uses the raw TextBox1 text, so a name made only of spaces passes it. Because
        ' VB's And does not short-circuit, both sides are always evaluated.
        If (TextBox1.Text <> "") And (TextBox3.Text <> "") Then

            ' novo aluno (INSERT)

            Dim oInsert As New OleDbCommand("INSERT INTO aulacriada(materia, observacao, data) VALUES (?, ?, ?)", oDB)
            ' The name is stored upper-cased but not trimmed, while the duplicate lookup above
            ' used the trimmed form.
            oInsert.Parameters.AddWithValue("@materia", TextBox1.Text.ToUpper)
            oInsert.Parameters.AddWithValue("@observacao", TextBox3.Text)
            ' CDate parses the displayed date text using the current culture. Text it cannot parse
            ' raises an exception here, outside any Try.
            oInsert.Parameters.Add("@data", OleDbType.Date).Value = CDate(criada.Text)

            ' After the row is inserted, its RTF file is copied from the template, as in
            ' salvar1_MenuItemActivated.
            ExecutarComandoParametrizado(oInsert)

            ' arquivo is not among the inserted columns, so its value is read back from the stored
            ' row by name.
            Dim arquivoCriado As String = ArquivoDoTexto(TextBox1.Text.ToUpper)
            If arquivoCriado <> "" Then
                ' File.Copy does not overwrite, so it throws if the target already exists. For
                ' example, arquivo "12" copies the template to dir\materiacriada\12.RTF.
                File.Copy(dir + "\estudo\modelo.rtf", dir + "\materiacriada\" & arquivoCriado & ".RTF")
            End If

            Limpar()

            ' atualiza lista e label
            PreencherViwPrincipal()


        Else
            MessageBox.Show("Preencha todos os campos", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End If

    End Sub
    Private Sub tsbSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSair.Click
        ' oDB is the connection that every query in this form uses, and it is closed before the
        ' form itself.
        oDB.Close()
        Me.Close()
    End Sub
    Private Sub viwPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viwPrincipal.Click
        ' identifica linha selecionada e carrega seus dados para alteração
        Dim coluna As String = "3"


        ' procura aluno 
        Dim oView As ListViewItem
        For Each oView In viwPrincipal.SelectedItems
            ' The same call repeats once per selected item and yields the same value each time.
            ' With several rows selected, the result is their column-3 texts joined by new lines.
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, coluna.ToString)
        Next

        Dim stringDefault As String = ""

        ' monta comando para registro selecionado
        Dim strsql As String = ""
        strsql &= stringDefault
        strsql &= " SELECT * FROM aulacriada WHERE arquivo = "
        ' The arquivo text is appended without quotes, so the condition compares arquivo with it
        ' as a numeric literal. With no selection, the function returns Nothing and nothing is
        ' appended.
        strsql &= GetSelectedColumnItemsInListView(viwPrincipal, coluna.ToString)
        strsql &= ""

        ' carrega dataset
        CarregarDataSet(strsql)

        'preenche campos
        For Each oDataRow In oDataTable.Rows
            ' Each matching row overwrites the fields, so the last row wins. TextBox5 receives
            ' arquivo, which the arquivo-keyed update, delete and open handlers use as their key.
            TextBox1.Text = oDataRow("materia")
            TextBox3.Text = oDataRow("observacao")
            criada.Text = oDataRow("data")
            TextBox5.Text = oDataRow("arquivo")
        Next

    End Sub

    Private Sub tsbEscluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEscluir.Click

        Dim stmaterial As String = Trim(TextBox1.Text.ToUpper)


        If MsgBox("Deseja excluir o Texto? ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then


            Try

                ' executa comando
                Dim objcmd As OleDbCommand
                Dim strsqld As Object
                ' Deletes by name; the arquivo read first names the RTF file removed under
                ' materiacriada.
                strsqld = "DELETE * FROM aulacriada WHERE materia = ?"
                objcmd = New OleDbCommand(strsqld, oDB)
                objcmd.Parameters.AddWithValue("@materia", stmaterial)
                ' This lookup must come before ExecuteNonQuery. Once the row is deleted it would
                ' return "", and the RTF file would be left in place.
                Dim arquivoExcluido As String = ArquivoDoTexto(stmaterial)
                ' If the delete throws, the Catch is reached before the file code, so the file
                ' stays on disk.
                objcmd.ExecuteNonQuery()
                If arquivoExcluido <> "" Then
                    Dim local As String = dir + "\materiacriada\" & arquivoExcluido & ".RTF"
                    If File.Exists(local) Then
                        File.Delete(local)
                    End If
                End If

            Catch ex As Exception
                MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
            End Try

        End If

        ' limpa campos e atualiza lista 
        Limpar()
        ' Runs whether or not the user confirmed, so a No answer still clears the form and reloads
        ' the list.
        PreencherViwPrincipal()

    End Sub

    Private Sub tsbAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlterar.Click

        Dim stmateria As String = Trim(TextBox1.Text.ToUpper)

        ' Only observacao and data change, and the row is found by its trimmed, upper-cased
        ' materia. Parameters are added in placeholder order, as OleDb requires.
        Dim oUpdate As New OleDbCommand("UPDATE aulacriada SET observacao = ?, data = ? WHERE materia = ?", oDB)
        oUpdate.Parameters.AddWithValue("@observacao", TextBox3.Text)
        oUpdate.Parameters.Add("@data", OleDbType.Date).Value = CDate(criada.Text)
        oUpdate.Parameters.AddWithValue("@materia", stmateria)

        ' executa comando
        ExecutarComandoParametrizado(oUpdate)
        ' limpa tela e refaz listview
        Limpar()
        PreencherViwPrincipal()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Keys.Return has code 13, so Enter is caught here. Setting Handled stops the character
        ' from reaching the box, and focus moves on to TextBox3.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            TextBox1.Text = TextBox1.Text.ToUpper
            TextBox3.Focus()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Limpar()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (TextBox1.Text <> "") And (TextBox3.Text <> "") Then

            Dim strarquivo As String = TextBox1.Text.ToUpper.Trim


            Try

                Dim oCommand As New OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
                oCommand.Parameters.AddWithValue("@materia", strarquivo)
                Dim oReader As OleDbDataReader
                oReader = oCommand.ExecuteReader
                ' The result of Read is ignored. When no row matches, reading the column throws,
                ' and the empty Catch leaves fulanu with whatever it held before.
                oReader.Read()

                fulanu = oReader("materia")


            Catch ex As Exception

            End Try

            If (fulanu = TextBox1.Text.ToUpper.Trim) Then

                MsgBox("  Texto já existe  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Texto")
                Exit Sub

            End If

            If (TextBox1.Text <> "") And (TextBox3.Text <> "") Then

                ' novo aluno (INSERT)

                Dim nom As String = TextBox1.Text

                Dim oInsert As New OleDbCommand("INSERT INTO aulacriada(materia, observacao, data) VALUES (?, ?, ?)", oDB)
                oInsert.Parameters.AddWithValue("@materia", TextBox1.Text.ToUpper)
                oInsert.Parameters.AddWithValue("@observacao", TextBox3.Text)
                oInsert.Parameters.Add("@data", OleDbType.Date).Value = CDate(criada.Text)

                ExecutarComandoParametrizado(oInsert)

                ' TextBox1 is emptied here, which is why the read-back below uses nom, captured
                ' before the clear.
                Limpar()

                ' atualiza lista e label
                PreencherViwPrincipal()


                'criando arquivo

                Try

                    Dim oCommand As New OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
                    oCommand.Parameters.AddWithValue("@materia", nom)
                    Dim oReader As OleDbDataReader
                    oReader = oCommand.ExecuteReader
                    oReader.Read()


                    ' If this read throws, the empty Catch leaves numbromateria unchanged, and the
                    ' copy below uses that value.
                    numbromateria = oReader("arquivo")


                Catch ex As Exception

                End Try

                Dim pass As Double

                pass = 0

                Dim arquivoN, arquivoL, arquivoNov As String

                arquivoNov = "AULA"

                ' The file name is the arquivo number plus the extension; for example, 12 gives
                ' "12.RTF" under dir\materiacriada.
                arquivoN = numbromateria & ".RTF"
                arquivoL = dir + "\materiacriada\" + arquivoN

                Dim local2 As String

                local2 = dir + "\estudo\modelo.rtf"


                ' This call is not inside a Try, so a missing template or an existing target file
                ' raises an exception out of the handler.
                File.Copy(local2, arquivoL)



            Else
                MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")


            End If

        Else

            MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Unlike tsbAlterar_Click, this update is keyed on arquivo from TextBox5, which is filled
        ' only by clicking a row. With TextBox5 empty, nothing happens, not even a clear.
        If (TextBox5.Text <> "") Then


            Dim oUpdate As New OleDbCommand("UPDATE aulacriada SET observacao = ?, data = ? WHERE arquivo = ?", oDB)
            oUpdate.Parameters.AddWithValue("@observacao", TextBox3.Text)
            oUpdate.Parameters.Add("@data", OleDbType.Date).Value = CDate(criada.Text)
            oUpdate.Parameters.AddWithValue("@arquivo", Trim(TextBox5.Text))

            ' executa comando
            ExecutarComandoParametrizado(oUpdate)
            ' limpa tela e refaz listview
            Limpar()
            PreencherViwPrincipal()


        End If

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If (TextBox5.Text <> "") Then


            If MsgBox("    Deseja excluir o Texto?    ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then


                Try

                    ' executa comando
                    Dim objcmd As OleDbCommand
                    Dim strsqld As Object
                    strsqld = "DELETE * FROM aulacriada WHERE arquivo = ?"
                    objcmd = New OleDbCommand(strsqld, oDB)
                    objcmd.Parameters.AddWithValue("@arquivo", Trim(TextBox5.Text))
                    ' The file is deleted only after the row delete succeeds; if the delete
                    ' throws, control jumps to the Catch and the file is kept.
                    objcmd.ExecuteNonQuery()


                    Dim local As String

                    ' The path is built from TextBox5 rather than read from the table, so it
                    ' matches the name used when the file was copied from the template.
                    local = dir + "\materiacriada\" + Trim(TextBox5.Text) + ".RTF"
                    If File.Exists(local) Then
                        File.Delete(local)
                    End If


                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

            End If

        End If

        ' limpa campos e atualiza lista 
        Limpar()
        PreencherViwPrincipal()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oDB.Close()
        Me.Close()
    End Sub

    Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, ByVal LightColor As Color, ByVal DarkColor As Color)

        'Set our listview
        With lvwView

            'Don't draw the control each time through
            .BeginUpdate()

            'Loop through our items in the listview
            Dim oView As ListViewItem
            For Each oView In .Items

                ' Even indexes get DarkColor. With the colors the callers pass, rows 0, 2, 4 are
                ' orange and rows 1, 3, 5 are white.
                If oView.Index Mod 2 <> 0 Then
                    oView.BackColor = LightColor
                Else
                    oView.BackColor = DarkColor
                End If

            Next oView

            .EndUpdate()

        End With

    End Sub

    ' Retorna os itens de uma coluna das linhas selecionadas no listview
    Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, ByVal Column As Byte) As String

        Dim strValue As String = ""
        Dim strValues As String = ""

        ' An out-of-range column skips the whole body, and the function then returns Nothing. It
        ' also returns Nothing when no item is selected, because strValues stays empty.
        If Column <= lvwView.Columns.Count - 1 Then

            Try

                With lvwView

                    Dim oView As ListViewItem
                    For Each oView In .SelectedItems

                        ' Column 0 is the item's own Text; higher columns come from SubItems. A
                        ' row with fewer subitems throws here, and the Catch returns Nothing.
                        If Column = 0 Then
                            strValue = oView.Text
                            strValues = strValues & strValue & vbNewLine
                        Else
                            strValue = oView.SubItems(Column).Text
                            strValues = strValues & strValue & vbNewLine
                        End If

                    Next oView

                End With

                If strValues.Length > 0 Then
                    ' Drops the trailing vbNewLine, which is two characters (CR and LF). For
                    ' example, selections "12" and "15" give "12" & vbNewLine & "15".
                    strValues = strValues.Substring(0, Len(strValues) - 2)
                    Return strValues
                End If

            Catch ex As Exception
                Return Nothing
            End Try

        End If

    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub procurarM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles procurarM.TextChanged
        'carregar dataset e atualizar listview

        PreencherViwPrincipal2()

    End Sub

    Private Sub PreencherViwPrincipal2()
        ' carrega dataset, atualiza listview e muda cores

        Dim strsql As String = ""

        ' monta comando
        strsql &= " SELECT * FROM aulacriada  WHERE materia LIKE '" & Me.procurarM.Text.Replace("'", "''") & "%'   ORDER BY materia "

        ' carrega dados no dataset
        CarregarDataSet(strsql)

        ' limpa lista de alunos
        viwPrincipal.Items.Clear()

        ' atualiza lista de alunos
        Dim oView As ListViewItem

        Dim total As Integer
        For Each oDataRow In oDataTable.Rows
            ' The same row layout as PreencherViwPrincipal keeps arquivo at column 3 for
            ' viwPrincipal_Click.
            If oDataRow IsNot DBNull.Value Then
                oView = viwPrincipal.Items.Add(oDataRow("materia"))
                oView.SubItems.Add("")
                oView.SubItems.Add("")
                oView.SubItems.Add(oDataRow("arquivo"))
            End If
        Next

        ' muda cores
        ColorStripeListViewRowsBackColor(viwPrincipal, Color.White, Color.Orange)


        ' TOTAL
        total = viwPrincipal.Items.Count
        embaixo.Text = "TOTAL DE TEXTOS: " & total
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' identifica linha selecionada e carrega seus dados para alteração
        Dim coluna As String = "3"
        Dim coluna2 As String = "2"
        Dim coluna3 As String = "0"


        ' procura aluno 
        Dim oView As ListViewItem
        For Each oView In viwPrincipal.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, coluna2.ToString)
        Next

        ' An empty TextBox5 means no row has been loaded, so nothing is opened.
        If Len(TextBox5.Text) = 0 Then

        Else

            Dim local As String

            local = dir + "\materiacriada\" + Trim(TextBox5.Text) + ".RTF"
            Dim abrir As New criandoED()

            ' editando and quitovendo are assigned before the modal dialog opens. editando gets
            ' the same path that is loaded below.
            editando = local

            quitovendo = "Texto: " & TextBox1.Text

            ' LoadFile with RichText throws if the file is missing or is not valid RTF, and no Try
            ' surrounds it here.
            abrir.Ed.LoadFile(local, RichTextBoxStreamType.RichText)
            abrir.ShowDialog()

        End If

    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' identifica linha selecionada e carrega seus dados para alteração
        Dim coluna As String = "1"
        Dim coluna2 As String = "2"
        Dim coluna3 As String = "0"


        ' procura aluno 
        Dim oView As ListViewItem
        For Each oView In viwPrincipal.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, coluna.ToString)
        Next

        ' Follows the same path as CloudStartMenuButton2_Click, but loads the file into textoRtf
        ' and disables its opcoes1 before showing it.
        If Len(TextBox5.Text) = 0 Then

        Else

            Dim local As String

            local = dir + "\materiacriada\" + Trim(TextBox5.Text) + ".RTF"

            editandotexto = "Texto: " & TextBox1.Text

            Dim abrir As New textoRtf()

            abrir.textor.LoadFile(local, RichTextBoxStreamType.RichText)
            abrir.faixa.Text = editandotexto
            abrir.opcoes1.Enabled = False

            abrir.ShowDialog()

        End If

    End Sub

    Private Sub QMainMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QMainMenu1.Click

    End Sub

    Private Sub limpar1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles limpar1.MenuItemActivated

        Limpar()

    End Sub

    Private Sub salvar1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles salvar1.MenuItemActivated
        If (TextBox1.Text <> "") And (TextBox3.Text <> "") Then

            Dim strarquivo As String = TextBox1.Text.ToUpper.Trim


            ' fulanu is emptied here so that a lookup with no match cannot reuse a value left by
            ' an earlier save.
            fulanu = ""
            Try

                Dim oCommand As New OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
                oCommand.Parameters.AddWithValue("@materia", strarquivo)
                Dim oReader As OleDbDataReader
                oReader = oCommand.ExecuteReader
                If oReader.Read() Then
                    fulanu = oReader("materia")
                End If
                oReader.Close()


            Catch ex As Exception

            End Try

            ' The same fulanu rule applies here: a lookup that finds no row leaves it empty.
            If (fulanu = TextBox1.Text.ToUpper.Trim) Then

                MsgBox("  Texto já existe  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Texto")
                Exit Sub

            End If

            If (TextBox1.Text <> "") And (TextBox3.Text <> "") Then

                ' novo texto (INSERT)

                Dim nom As String = TextBox1.Text

                Dim oInsert As New OleDbCommand("INSERT INTO aulacriada(materia, observacao, data) VALUES (?, ?, ?)", oDB)
                oInsert.Parameters.AddWithValue("@materia", TextBox1.Text.ToUpper)
                oInsert.Parameters.AddWithValue("@observacao", TextBox3.Text)
                oInsert.Parameters.Add("@data", OleDbType.Date).Value = CDate(criada.Text)

                ExecutarComandoParametrizado(oInsert)

                ' TextBox1 is emptied here, which is why the read-back below uses nom, captured
                ' before the clear.
                Limpar()

                ' atualiza lista e label
                PreencherViwPrincipal()


                'criando arquivo

                Dim encontrado As Boolean = False
                Try

                    Dim oCommand As New OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
                    oCommand.Parameters.AddWithValue("@materia", nom)
                    Dim oReader As OleDbDataReader
                    oReader = oCommand.ExecuteReader


                    ' When no row is found, numbromateria is not used and no file is copied
                    ' below.
                    If oReader.Read() Then
                        numbromateria = oReader("arquivo")
                        encontrado = True
                    End If
                    oReader.Close()


                Catch ex As Exception

                End Try

                Dim pass As Double

                pass = 0

                Dim arquivoN, arquivoL, arquivoNov As String

                arquivoNov = "AULA"

                arquivoN = numbromateria & ".RTF"
                arquivoL = dir + "\materiacriada\" + arquivoN

                Dim local2 As String

                local2 = dir + "\estudo\modelo.rtf"


                If encontrado Then
                    ' File.Copy does not overwrite, so an existing <arquivo>.RTF raises an
                    ' exception, and no Try surrounds this call.
                    File.Copy(local2, arquivoL)
                End If



            Else
                MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")


            End If

        Else

            MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
        End If
    End Sub

    Private Sub alterar1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles alterar1.MenuItemActivated

        ' Keyed on arquivo from TextBox5, like ToolStripButton3_Click. Nothing runs until a row
        ' has been clicked.
        If (TextBox5.Text <> "") Then


            Dim oUpdate As New OleDbCommand("UPDATE aulacriada SET observacao = ?, data = ? WHERE arquivo = ?", oDB)
            oUpdate.Parameters.AddWithValue("@observacao", TextBox3.Text)
            oUpdate.Parameters.Add("@data", OleDbType.Date).Value = CDate(criada.Text)
            oUpdate.Parameters.AddWithValue("@arquivo", Trim(TextBox5.Text))

            ' executa comando
            ExecutarComandoParametrizado(oUpdate)
            ' limpa tela e refaz listview
            Limpar()
            PreencherViwPrincipal()


        End If

    End Sub

    Private Sub excluir1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles excluir1.MenuItemActivated

        If (TextBox5.Text <> "") Then


            If MsgBox("    Deseja excluir o Texto?    ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then


                Try

                    ' executa comando
                    Dim objcmd As OleDbCommand
                    Dim strsqld As Object
                    strsqld = "DELETE * FROM aulacriada WHERE arquivo = ?"
                    objcmd = New OleDbCommand(strsqld, oDB)
                    objcmd.Parameters.AddWithValue("@arquivo", Trim(TextBox5.Text))
                    ' The row delete runs first; if it throws, the Catch skips the file deletion,
                    ' so the file stays on disk.
                    objcmd.ExecuteNonQuery()


                    Dim local As String

                    local = dir + "\materiacriada\" + Trim(TextBox5.Text) + ".RTF"
                    If File.Exists(local) Then
                        File.Delete(local)
                    End If


                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

            End If

        End If

        ' limpa campos e atualiza lista 
        Limpar()
        ' Runs even when TextBox5 is empty or the user answered No, so the form is always cleared
        ' and the list reloaded.
        PreencherViwPrincipal()

    End Sub

    Private Sub sair1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles sair1.MenuItemActivated
        ' Closes the shared connection oDB before the form closes, the same as tsbSair_Click.
        oDB.Close()
        Me.Close()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' identifica linha selecionada e carrega seus dados para alteração
        Dim coluna As String = "3"
        Dim coluna2 As String = "2"
        Dim coluna3 As String = "0"


        ' procura aluno 
        Dim oView As ListViewItem
        For Each oView In viwPrincipal.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, coluna2.ToString)
        Next

        ' Opens the selected text's RTF file in criandoED, the same path as
        ' CloudStartMenuButton2_Click. An empty TextBox5 skips it.
        If Len(TextBox5.Text) = 0 Then

        Else

            Dim local As String

            local = dir + "\materiacriada\" + Trim(TextBox5.Text) + ".RTF"
            Dim abrir As New criandoED()

            editando = local

            quitovendo = "Texto: " & TextBox1.Text

            ' A missing or invalid RTF file makes LoadFile throw before the dialog is shown.
            abrir.Ed.LoadFile(local, RichTextBoxStreamType.RichText)
            abrir.ShowDialog()

        End If

    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        ' identifica linha selecionada e carrega seus dados para alteração
        Dim coluna As String = "1"
        Dim coluna2 As String = "2"
        Dim coluna3 As String = "0"


        ' procura aluno 
        Dim oView As ListViewItem
        For Each oView In viwPrincipal.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, coluna.ToString)
        Next

        ' Opens the file in textoRtf with opcoes1 disabled, as CloudStartMenuButton1_Click does.
        ' An empty TextBox5 skips it.
        If Len(TextBox5.Text) = 0 Then

        Else

            Dim local As String

            local = dir + "\materiacriada\" + Trim(TextBox5.Text) + ".RTF"

            editandotexto = "Texto: " & TextBox1.Text

            Dim abrir As New textoRtf()

            ' LoadFile runs before faixa and opcoes1 are set, so a failed load leaves the dialog
            ' unshown.
            abrir.textor.LoadFile(local, RichTextBoxStreamType.RichText)
            abrir.faixa.Text = editandotexto
            abrir.opcoes1.Enabled = False

            abrir.ShowDialog()

        End If

    End Sub
End Class
