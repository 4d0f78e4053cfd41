' Keeps a register of subjects (materia) per class (turma) in the aulas table, and for each
' subject a set of lesson RTF files under dir\estudo, each listed by a row in the editar table.
' Clicking a list row loads that record into the text boxes, with its arquivo value in TextBox5,
' the key that updates, deletes and lesson-count changes use. The menu and ToolStripButton2 saves
' insert the aulas row, read back its arquivo, then copy modelo.rtf once per lesson and add a
' matching editar row. Deleting removes the aulas row, then the listed files, then the editar
' rows.
Imports System.Data.OleDb

Public Class CadastroAula
    ''' <summary>
    ''' Receives the text of column 3, arquivo, of the selected list rows in viwPrincipal_Click.
    ''' </summary>
    Dim iDSelect As String = ""
    ''' <summary>
    ''' Materia read from the first row of the latest duplicate lookup; the save and edit handlers
    ''' compare it with the trimmed, uppercased TextBox1. When a lookup finds no row, reading the
    ''' column throws inside its Try and the field keeps its earlier value, except in
    ''' alterar1_MenuItemActivated1, which clears it first.
    ''' </summary>
    Dim fulanu As String = ""
    ''' <summary>
    ''' Turma from the same lookups, compared with TextBox2 alongside fulanu; the materia-only
    ''' lookup in tsbSalvar_Click leaves it untouched.
    ''' </summary>
    Dim povinho As String = ""
    ''' <summary>
    ''' Arquivo value of the subject just saved; it becomes the numeromateria of each new editar row
    ''' and the prefix of its lesson file names, so arquivo 12 gives 12_1.RTF, 12_2.RTF and so on.
    ''' </summary>
    Dim numbromateria As Double
    ''' <summary>
    ''' Returns the form to an empty entry state. It blanks each TextBox held directly in
    ''' Me.Controls, so boxes nested inside a container are not reached. It also resets criada to
    ''' the current date and time, focuses TextBox1, and hides and disables Button1 and Button2.
    ''' </summary>
    Private Sub Limpar()
        Dim ctl As Control

        For Each ctl In Me.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = ""
            End If
            criada.Value = Date.Now
            TextBox1.Focus()
        Next ctl

        ' Button1 and Button2 run the lesson-count handlers on the record keyed by TextBox5, which
        ' is now blank, so they stay hidden until viwPrincipal_Click loads a record again.
        Button1.Visible = False
        Button2.Visible = False
        Button1.Enabled = False
        Button2.Enabled = False

    End Sub


    ''' <summary>
    ''' Runs an action query with values bound in order: each value becomes one positional OleDb
    ''' parameter, so the Nth value fills the Nth ? marker. For the aulas insert, the five values
    ''' fill materia, turma, numerodeaula, observacao and data in that order. Any failure, including
    ''' one while opening the connection, ends in a message box rather than an exception, so the
    ''' caller carries on with its next step.
    ''' </summary>
    Private Sub ExecutarComandoParametros(ByVal Sql As String, ByVal ParamArray valores() As Object)
        Try
            ' AbrirBanco is called only when oDB is not already open, so callers need not open the
            ' connection themselves.
            If oDB.State <> System.Data.ConnectionState.Open Then AbrirBanco()
            Dim comando As New OleDbCommand(Sql, oDB)
            For Each valor As Object In valores
                ' OleDb binds by position and ignores parameter names, so every value can share
                ' the same placeholder name.
                comando.Parameters.AddWithValue("?", valor)
            Next
            comando.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds viwPrincipal from every aulas row, sorted by materia. The column order is materia,
    ''' turma, numerodeaula, arquivo, which puts arquivo at index 3, the index viwPrincipal_Click
    ''' reads. Under On Error Resume Next, a failing statement is skipped and the fill goes on with
    ''' whatever it has.
    ''' </summary>
    Private Sub PreencherViwPrincipal()
        On Error Resume Next

        Dim Sql As String
        Dim qtd As Integer

        Sql = ""
        Sql = Sql & " SELECT * FROM aulas     ORDER BY materia "

        ' CarregarDataSet receives the query, and the loop below reads its rows from oDataTable.
        CarregarDataSet(Sql)


        ' The list is cleared first so that each refresh replaces the rows rather than appending
        ' to them.
        viwPrincipal.Items.Clear()


        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                Dim oItm As ListViewItem = viwPrincipal.Items.Add(oDataRow("materia"))
                'preenchendo os dados do DataSet no ListView
                oItm.SubItems.Add(oDataRow("turma"))
                oItm.SubItems.Add(oDataRow("numerodeaula"))
                ' The arquivo subitem stays in the list so that a click can find the record again
                ' by its key.
                oItm.SubItems.Add(oDataRow("arquivo"))
            End If
        Next
        ' Striping runs after all rows are added, because each colour depends on the item's final
        ' index.
        ColorStripeListViewRowsBackColor(viwPrincipal, Color.White, Color.Orange)
        qtd = viwPrincipal.Items.Count()

        ' Shows the row count; for example, four rows give TOTAL DE MATÉRIAS: 4.
        embaixo.Text = "TOTAL DE MATÉRIAS: " & qtd
     
    End Sub

    ''' <summary>
    ''' Prepares the form: it clears the fields, reconnects, fills the list and styles the tooltip.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Limpar()
        ' oDB is closed before AbrirBanco is called, so the load starts from a closed connection
        ' whatever state it was in before.
        oDB.Close()

        AbrirBanco()

        PreencherViwPrincipal()

        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White

        Balao.SetToolTip(viwPrincipal, "Matéria / Tema Cadastrado")

        ' Clears the total that PreencherViwPrincipal just wrote, so the label stays blank until
        ' the next refresh.
        embaixo.Text = ""
    End Sub

    Private Sub tsbNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNovo.Click
        Limpar()
    End Sub

    ''' <summary>
    ''' Saves a subject without creating lesson files. It refuses a name that already appears in
    ''' aulas for any class, checks that the fields are filled, then inserts only the aulas row.
    ''' </summary>
    Private Sub tsbSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSalvar.Click
        Dim Nome, Sql As String
        Nome = TextBox1.Text.ToUpper.Trim

        'Teste para verificar se já existe 
        Try
            Dim sqldev As OleDbCommand
            Dim oDataReader As OleDbDataReader


            ' The lookup matches on materia alone, so the same subject in another class also
            ' counts as existing.
            sqldev = New OleDb.OleDbCommand("select * from aulas WHERE materia = ?  ORDER BY materia", oDB)
            sqldev.Parameters.AddWithValue("@materia", Nome)
            oDataReader = sqldev.ExecuteReader()

            ' With no matching row, Read returns False and indexing the reader throws. The empty
            ' Catch swallows that, and fulanu keeps its earlier value.
            oDataReader.Read()
            fulanu = oDataReader("materia")

        Catch ex As Exception

        End Try


        ' The entry is trimmed and uppercased before the comparison, so a typed " math " matches a
        ' stored MATH.
        If fulanu = TextBox1.Text.ToUpper.Trim Then

            MsgBox("Matéria já existe", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
            Exit Sub
        End If

        If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" And Not TextBox4.Text = "" Then

            Sql = ""
            Sql = Sql & " INSERT INTO aulas(materia,          "
            Sql = Sql & "turma, numerodeaula, observacao, data )        "
            Sql = Sql & " VALUES (?, ?, ?, ?, ?)   "

            ' The values follow the column list, so numerodeaula takes TextBox4 and observacao
            ' takes TextBox3. The date is parsed from criada's text with CDate and turned back
            ' into a string.
            ExecutarComandoParametros(Sql, TextBox1.Text.ToUpper, TextBox2.Text.ToUpper, TextBox4.Text, TextBox3.Text, CStr(CDate(criada.Text)))

            ' Clearing first and then refilling leaves the form empty and the list showing the new
            ' row.
            Limpar()
            PreencherViwPrincipal()
        Else

            MessageBox.Show("Preencha todos os campos", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Closes the shared connection before closing the form.
    ''' </summary>
    Private Sub tsbSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSair.Click
        oDB.Close()
        Close()
    End Sub

    ''' <summary>
    ''' Loads the clicked subject into the fields and enables the lesson-count buttons. lguard
    ''' parses to byte 3, the arquivo column, so the record is found by its key rather than by its
    ''' name.
    ''' </summary>
    Private Sub viwPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viwPrincipal.Click
        On Error Resume Next

        Dim lguard As String = "3"
        Dim itm As ListViewItem
        Dim Sql As String

        For Each itm In viwPrincipal.SelectedItems
            ' Every pass stores the same text, since the function already joins all selected rows.
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, Byte.Parse(lguard.ToString))

        Next

        'id do registro para buscar no dataset o registro.

        Sql = ""
        ' arquivo is placed into the SQL unquoted, so it is read as a numeric literal. With no
        ' selection the function returns Nothing and the WHERE clause gets no value; On Error
        ' Resume Next carries on past the failure.
        Sql = Sql & " SELECT * FROM aulas WHERE arquivo = " & GetSelectedColumnItemsInListView(viwPrincipal, Byte.Parse(lguard.ToString)) & ""
        CarregarDataSet(Sql)


        ' Copies the record's columns into the fields: TextBox4 takes numerodeaula and TextBox3
        ' takes observacao. If several rows came back, the last one's values remain.
        For Each oDataRow In oDataTable.Rows
            TextBox1.Text = oDataRow.Item("materia")
            TextBox2.Text = oDataRow.Item("turma")
            TextBox4.Text = oDataRow.Item("numerodeaula")
            TextBox3.Text = oDataRow.Item("observacao")
            criada.Text = oDataRow.Item("data")
            ' TextBox5 now holds the arquivo key that later updates, deletes and lesson-count
            ' changes read.
            TextBox5.Text = oDataRow.Item("arquivo")
        Next

        ' The buttons are shown only now because their handlers act on the record held in
        ' TextBox5.
        Button1.Visible = True
        Button2.Visible = True
        Button1.Enabled = True
        Button2.Enabled = True

    End Sub

    ''' <summary>
    ''' Deletes the subject held in TextBox5 once the user answers Yes. A No leaves the data as it
    ''' is, but the form is still cleared and refreshed.
    ''' </summary>
    Private Sub tsbEscluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEscluir.Click
        If MsgBox("Deseja excluir a Matéria? ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then
            Try
                Dim sqldev As OleDbCommand
                Dim sql As Object


                ' Deletes the selected subject by its arquivo key, so other subjects with the same
                ' name are untouched, and then its lesson files and editar rows.
                sql = "DELETE * FROM aulas WHERE arquivo = ?"
                sqldev = New OleDb.OleDbCommand(sql, oDB)
                sqldev.Parameters.AddWithValue("@arquivo", TextBox5.Text)
                sqldev.ExecuteNonQuery()
                sqldev = New OleDb.OleDbCommand("select * FROM editar WHERE numeromateria = ?", oDB)
                sqldev.Parameters.AddWithValue("@numeromateria", TextBox5.Text)
                ' The file names to delete come from the editar rows, so the files must go before
                ' the rows that list them.
                Dim aulasDaMateria As OleDbDataReader = sqldev.ExecuteReader()
                While aulasDaMateria.Read()
                    ' The existence check means that a lesson file already gone from dir\estudo is
                    ' passed over.
                    If System.IO.File.Exists(dir + "\estudo\" + aulasDaMateria("arquivoaula")) Then
                        System.IO.File.Delete(dir + "\estudo\" + aulasDaMateria("arquivoaula"))
                    End If
                End While
                ' The reader is closed before the next command because the connection cannot run
                ' another command while a data reader is open on it.
                aulasDaMateria.Close()
                sqldev = New OleDb.OleDbCommand("DELETE * FROM editar WHERE numeromateria = ?", oDB)
                sqldev.Parameters.AddWithValue("@numeromateria", TextBox5.Text)
                sqldev.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
            End Try

        End If

        ' Runs whether or not the delete happened, so the form is always left cleared.
        Limpar()
        PreencherViwPrincipal()

    End Sub

    ''' <summary>
    ''' Updates the selected subject's row from the text boxes, then clears and refills the form.
    ''' Under On Error Resume Next, a failing date conversion skips the update statement, and the
    ''' form is still cleared.
    ''' </summary>
    Private Sub tsbAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlterar.Click
        On Error Resume Next

        Dim Sql As String

        Sql = ""
        Sql = Sql & " UPDATE Aulas "
        Sql = Sql & " SET turma    = ?,  "
        Sql = Sql & "     observacao = ?, "
        Sql = Sql & "     data = ? "
        ' Matches the selected subject by its arquivo key and leaves materia and numerodeaula
        ' unchanged.
        Sql = Sql & " WHERE arquivo = ?"


        ' Values bind by position: turma, observacao, data, then arquivo for the WHERE.
        ExecutarComandoParametros(Sql, TextBox2.Text.ToUpper, TextBox3.Text, CStr(CDate(criada.Text)), TextBox5.Text)
        Limpar()
        PreencherViwPrincipal()

    End Sub

    ''' <summary>
    ''' Pressing Enter in the subject box uppercases the value and moves focus to the next control.
    ''' Setting Handled stops the Enter key from reaching the box itself.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        On Error Resume Next
        If e.KeyChar = vbCr Then
            e.Handled = True
            TextBox1.Text = (TextBox1.Text.ToUpper)
        End If

        If e.KeyChar = vbCr Then
            e.Handled = True
            ' SendKeys sends TAB, so focus moves along the tab order as if Tab had been pressed.
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Lets only digits and control keys into the lesson-count box: a typed 'a' is dropped, while
    ''' '7' and Backspace get through. Enter is a control character, so it passes the first test and
    ''' then moves focus like Tab.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress

        If Char.IsNumber(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If

        If e.KeyChar = vbCr Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Clears the form, as tsbNovo_Click does.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Limpar()

        
    End Sub

    ''' <summary>
    ''' Saves a new subject and creates its lessons. It refuses when the entered subject already
    ''' exists for the entered class, then inserts the aulas row and reads back its arquivo. Finally
    ''' it makes one RTF copy and one editar row for each lesson counted in TextBox4.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Verifica se  algum campo está com erro de digiltação
        '------------------------------------------------------
        If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" Then

            Dim materiaPri, turmaPri As String


            materiaPri = TextBox1.Text.ToUpper.Trim

            turmaPri = TextBox2.Text.ToUpper.Trim
            'Teste para verificar se já existe a materia para a mesma classe.
            Try
                Dim sqldev3 As OleDbCommand
                Dim oDataReader3 As OleDbDataReader


                ' Matching both columns lets the same subject exist once per class; only the first
                ' row returned is read.
                sqldev3 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ? and turma = ?  ORDER BY materia", oDB)
                sqldev3.Parameters.AddWithValue("@materia", materiaPri)
                sqldev3.Parameters.AddWithValue("@turma", turmaPri)
                oDataReader3 = sqldev3.ExecuteReader()

                oDataReader3.Read()
                fulanu = oDataReader3("materia")
                povinho = oDataReader3("turma")

            Catch ex As Exception

            End Try


            If fulanu = TextBox1.Text.ToUpper.Trim And povinho = TextBox2.Text.ToUpper.Trim Then

                MsgBox("  Matéria já existe para essa Turma  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
                Exit Sub
            End If

            If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" Then

                Dim Sql As String
                Dim arrparaque As Double
                Dim num_aula, nome_materia As String

                ' The lesson count comes from the text by implicit conversion. TextBox4_KeyPress
                ' limits the box to digits, so "3" becomes 3.
                arrparaque = TextBox4.Text

                ' num_aula holds the subject text from TextBox1 and nome_materia the class text
                ' from TextBox2. Both are stored in editar as typed, without uppercasing.
                num_aula = TextBox1.Text
                nome_materia = TextBox2.Text




                'grava na classe aula
                '---------------------------------------------

                Sql = ""
                Sql = Sql & " INSERT INTO aulas(materia,          "
                Sql = Sql & "turma, numerodeaula, observacao, data )        "
                Sql = Sql & " VALUES (?, ?, ?, ?, ?)   "
                ' The aulas row must exist before the lookup below, because arquivo is read back
                ' from the inserted row.
                ExecutarComandoParametros(Sql, TextBox1.Text.ToUpper, TextBox2.Text.ToUpper, TextBox4.Text, TextBox3.Text, CStr(CDate(criada.Text)))

                Try
                    Dim sqldev2 As OleDbCommand
                    Dim oDataReader2 As OleDbDataReader

                    sqldev2 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ?  ORDER BY materia", oDB)
                    ' Searches by subject name only and reads arquivo from the first row returned.
                    sqldev2.Parameters.AddWithValue("@materia", num_aula)
                    oDataReader2 = sqldev2.ExecuteReader()

                    oDataReader2.Read()
                    numbromateria = oDataReader2("arquivo")

                Catch ex As Exception
                End Try

               
                Dim vo As Double
                Dim narquivo As String
                Dim narquivoOri As String
                Dim narquivoDest As String
                Dim nomeaula As String
                Dim lab2 As String
                vo = 0

                ' Runs once per lesson, from 1 up to the count inclusive, so a count of 0 creates
                ' no lessons. With arquivo 12 and a count of 3, it makes 12_1.RTF, 12_2.RTF and
                ' 12_3.RTF.
                For vo = 1 To arrparaque

                    nomeaula = "AULA"
                    narquivo = numbromateria & "_" & vo & ".RTF"
                    narquivoDest = dir + "\estudo\" & narquivo
                    narquivoOri = dir + "\estudo\modelo.rtf"
                    ' File.Copy without overwrite throws if the destination file already exists.
                    ' Nothing here catches that, so the loop stops at that lesson.
                    System.IO.File.Copy(narquivoOri, narquivoDest)

                    lab2 = ""
                    lab2 = lab2 & " INSERT INTO editar(numeromateria,          "
                    lab2 = lab2 & "numeroaula, materia, turma, nomeaula, arquivoaula, data )        "
                    lab2 = lab2 & " VALUES (?, ?, ?, ?, ?, ?, ?)   "

                    ' Each editar row ties lesson vo to the subject through numeromateria, written
                    ' as arquivo's text. The delete handlers later match that value as a quoted
                    ' string.
                    ExecutarComandoParametros(lab2, numbromateria.ToString, vo.ToString, num_aula.ToString, nome_materia.ToString, nomeaula.ToString, narquivo.ToString, CStr(CDate(criada.Text)))

                Next


                Limpar()
                PreencherViwPrincipal()
            Else

                MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
               Exit Sub
            End If

        Else
            MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Edits the subject, class, observation and date of the record keyed by TextBox5, refusing
    ''' when a row with the entered subject and class is found. While no record is loaded, it does
    ''' nothing.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not TextBox5.Text = "" Then
            ' Verifica se  algum campo está com erro de digiltação
            '------------------------------------------------------
            Dim Sql, materiaPri, turmaPri, Valor As String

            materiaPri = TextBox1.Text.ToUpper.Trim

            turmaPri = TextBox2.Text.ToUpper.Trim
            Valor = TextBox5.Text
            'Teste para verificar se já existe a materia para a mesma classe.
            Try
                Dim sqldev3 As OleDbCommand
                Dim oDataReader3 As OleDbDataReader


                sqldev3 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ? and turma = ?  ORDER BY materia", oDB)
                sqldev3.Parameters.AddWithValue("@materia", materiaPri)
                sqldev3.Parameters.AddWithValue("@turma", turmaPri)
                oDataReader3 = sqldev3.ExecuteReader()

                oDataReader3.Read()
                fulanu = oDataReader3("materia")
                povinho = oDataReader3("turma")

            Catch ex As Exception

            End Try

            If fulanu = TextBox1.Text.ToUpper.Trim And povinho = TextBox2.Text.ToUpper.Trim Then

                MsgBox("  Matéria já existe para essa Turma  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
                Exit Sub
            End If

            Sql = ""
            Sql = Sql & " UPDATE Aulas "
            Sql = Sql & " SET materia = ?, turma    = ?,  "
            Sql = Sql & "     observacao = ?, "
            Sql = Sql & "     data = ? "
            Sql = Sql & " WHERE arquivo = ?"
            ' The values bind in SET order, with Valor, the arquivo key, last to fill the WHERE
            ' marker.
            ExecutarComandoParametros(Sql, TextBox1.Text.ToUpper, TextBox2.Text.ToUpper, TextBox3.Text, CStr(CDate(criada.Text)), Valor)
            Limpar()
            PreencherViwPrincipal()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the loaded subject, its lesson files and its editar rows in three separate Try
    ''' blocks, so a failure in one step does not stop the next.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not TextBox5.Text = "" Then
            If MsgBox("    Deseja excluir a Matéria?    ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then
                Try
                    Dim sqldev As OleDbCommand
                    Dim sql1 As Object


                    ' arquivo is placed unquoted, giving a numeric comparison: TextBox5 holding
                    ' "12" yields WHERE arquivo = 12.
                    sql1 = "DELETE * FROM aulas WHERE arquivo = " & TextBox5.Text & ""
                    sqldev = New OleDb.OleDbCommand(sql1, oDB)
                    sqldev.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

                Try
                    Dim kotele As Double
                    kotele = 0
                    Dim sql1 As Object
                    ' numeromateria is quoted because the save handlers write it as text, so "12"
                    ' is matched as '12'.
                    sql1 = "select * FROM editar WHERE numeromateria = '" & TextBox5.Text & "'"

                    ' The editar rows are read before they are deleted, since they supply the file
                    ' names.
                    CarregarDataSet(sql1)

                    For Each oDataRow In oDataTable.Rows
                        If oDataRow IsNot DBNull.Value Then
                            If System.IO.File.Exists(dir + "\estudo\" + oDataRow("arquivoaula")) Then
                                System.IO.File.Delete(dir + "\estudo\" + oDataRow("arquivoaula"))
                            End If
                        End If
                    Next


                Catch ex As Exception

                End Try


                Try
                    Dim sqldev As OleDbCommand
                    Dim sql1 As Object


                    sql1 = "DELETE * FROM editar WHERE numeromateria = '" & TextBox5.Text & "'"
                    sqldev = New OleDb.OleDbCommand(sql1, oDB)
                    sqldev.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

            End If

        End If

        Limpar()
        PreencherViwPrincipal()
    End Sub

    ''' <summary>
    ''' Closes the shared connection, then the form.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        oDB.Close()
        Close()
    End Sub

    ''' <summary>
    ''' Alternates row colours to make the list easier to read. Index Mod 2 is read as a Boolean:
    ''' odd indexes give 1, which is True, and take LightColor, while even ones take DarkColor. With
    ''' White and Orange, rows 0, 2 and 4 are orange and rows 1 and 3 are white.
    ''' </summary>
    Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, _
    ByVal LightColor As Color, _
    ByVal DarkColor As Color)

        'Melhora a Visibilidade dos dados nas linhas do listview 

        Dim lviRow As ListViewItem

        With lvwView
            ' BeginUpdate and EndUpdate hold back repainting, so the list redraws once after all
            ' rows are coloured.
            .BeginUpdate()

            For Each lviRow In .Items
                If lviRow.Index Mod 2 Then
                    lviRow.BackColor = LightColor
                Else
                    lviRow.BackColor = DarkColor
                End If
            Next

            .EndUpdate()
        End With
    End Sub
    ''' <summary>
    ''' Returns the text in one column of every selected row, joined by line breaks. It returns
    ''' Nothing when the column is out of range, nothing is selected, or an error occurs. Column 0
    ''' is the item's own text, and higher columns are subitems. With two selected rows whose column
    ''' 3 holds 12 and 15, the result is 12, a line break, then 15.
    ''' </summary>
    Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, _
    ByVal Column As Byte) As String

        'chama o evento Clique e exibe o valor da coluna  3 do listview 

        Dim lviRow As ListViewItem
        Dim strSingleItem As String = ""
        Dim strReturn As String = ""

        ' check to see if column is inside the listview
        ' So we can differentiate from ListView Subitems

        If Column <= lvwView.Columns.Count - 1 Then

            Try
                With lvwView

                    For Each lviRow In .SelectedItems

                        If Column = 0 Then
                            strSingleItem = lviRow.Text
                            strReturn &= strSingleItem & vbNewLine
                        Else
                            strSingleItem = lviRow.SubItems(Column).Text
                            strReturn &= strSingleItem & vbNewLine
                        End If

                    Next

                End With

                If strReturn.Length > 0 Then
                    ' vbNewLine is two characters, CR and LF, so cutting two off the end drops the
                    ' trailing separator.
                    strReturn = strReturn.Substring(0, Len(strReturn) - 2)
                    Return strReturn
                End If
            Catch oException As Exception
                Return Nothing
            End Try

        End If
    End Function

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

        If e.KeyChar = vbCr Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox4_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyUp


    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub viwPrincipal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viwPrincipal.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
       
    End Sub

    ''' <summary>
    ''' Closes the shared connection, hides this form and shows procuraAula modally. Hide is called
    ''' again once the dialog returns, so this form stays hidden rather than closed.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oDB.Close()
        Me.Hide()
        Dim abula As New procuraAula
        abula.ShowDialog()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Lowers the lesson count of the loaded subject. diminuiraulas is shown with the current
    ''' count, and afterwards the global disminui is used as the new count. The work runs only if
    ''' voltei is still "N" and disminui is below the current count.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Diminui o número de Aulas da Matéria selecionado
        Dim materiama, turmauma, Sql As String
        Dim txtaueladepois As Double
        Dim atuacao As Double
        materiama = TextBox1.Text
        turmauma = TextBox2.Text

        txtaueladepois = CDbl(TextBox4.Text)
        atuacao = 0

        ' voltei is reset to "N" before the dialog because the test below reads it after the
        ' dialog closes.
        voltei = "N"


        Dim tibi As New diminuiraulas
        tibi.TextBox4.Text = txtaueladepois

        tibi.ShowDialog()

        ' disminui = todas as aulas que serão deletadas 

        If disminui < txtaueladepois And voltei = "N" Then


            ' Removes the highest lessons. With a current count of 5 and disminui of 3, it deletes
            ' lessons 4 and 5, which for arquivo 12 are files 12_4.RTF and 12_5.RTF, together with
            ' their editar rows.
            For atuacao = disminui + 1 To txtaueladepois

                Dim nomeaula, narquivo, narquivoDest, lab2 As String
                Dim sqldevVela As OleDbCommand
                nomeaula = "AULA"

                narquivo = TextBox5.Text & "_" & atuacao & ".RTF"

                narquivoDest = dir + "\estudo\" & narquivo

                System.IO.File.Delete(narquivoDest)

                Try
                    ' Each editar row is matched by its arquivoaula, the same name the file was
                    ' just deleted under.
                    lab2 = "DELETE * FROM editar WHERE arquivoaula = '" & narquivo & "'"
                    sqldevVela = New OleDb.OleDbCommand(lab2, oDB)
                    sqldevVela.ExecuteNonQuery()
                Catch ex As Exception
                End Try


            Next

            'atualiza a numeração 
            Sql = ""
            Sql = Sql & " UPDATE Aulas "
            ' The stored count becomes disminui, written quoted into the SQL text, for example
            ' numerodeaula = '3'.
            Sql = Sql & " SET numerodeaula    = '" & disminui & "'  "
            Sql = Sql & " WHERE arquivo = " & TextBox5.Text & ""
            ExecutarComando(Sql)

            Limpar()
            PreencherViwPrincipal()

        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Raises the lesson count of the loaded subject through aumentaraulas. After the dialog,
    ''' maisaula is used as the new total and atualico as the last existing lesson number. New
    ''' lessons run from atualico + 1 to maisaula, but only if voltei is still "N" and maisaula
    ''' exceeds the count in TextBox4.
    ''' </summary>
    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'aumenta o número de Aulas da Matéria selecionado
        Dim nomematria, nometurma, insertsql As String
        Dim adepois As Double
        Dim atuacao As Double

       
        nomematria = TextBox1.Text
        nometurma = TextBox2.Text
        adepois = CDbl(TextBox4.Text)
        atuacao = 0

        voltei = "N"

        Dim tibi As New aumentaraulas
        tibi.TextBox4.Text = adepois

        tibi.ShowDialog()


        ' maisaula = quantidade de aulas que serão inclusas.

        If maisaula > adepois And voltei = "N" Then
            ' With atualico 5 and maisaula 8, this creates lessons 6, 7 and 8, copying modelo.rtf
            ' to 12_6.RTF through 12_8.RTF for arquivo 12.
            For atuacao = (atualico + 1) To maisaula

                Dim nomeaula, narquivo, narquivoDest, narquivoOri, lab2 As String

                nomeaula = "AULA"

                narquivo = TextBox5.Text & "_" & atuacao & ".RTF"

                narquivoDest = dir + "\estudo\" & narquivo
                narquivoOri = dir + "\estudo\modelo.rtf"
                System.IO.File.Copy(narquivoOri, narquivoDest)

                lab2 = ""
                lab2 = lab2 & " INSERT INTO editar(numeromateria,          "
                lab2 = lab2 & "numeroaula, materia, turma, nomeaula, arquivoaula, data )        "
                lab2 = lab2 & " VALUES (?, ?, ?, ?, ?, ?, ?)   "

                ' numeromateria comes from TextBox5 here, the same arquivo text the initial save
                ' writes.
                ExecutarComandoParametros(lab2, TextBox5.Text, atuacao.ToString, nomematria.ToString, nometurma.ToString, nomeaula.ToString, narquivo.ToString, CStr(CDate(criada.Text)))

            Next

            'atualiza a numeração 
            insertsql = ""
            insertsql = insertsql & " UPDATE Aulas "
            insertsql = insertsql & " SET numerodeaula    = ?  "
            insertsql = insertsql & " WHERE arquivo = ?"
            ' maisaula is bound as a parameter, so the stored count becomes the new total.
            ExecutarComandoParametros(insertsql, maisaula, TextBox5.Text)

            Limpar()
            PreencherViwPrincipal()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Wired to Button1, which is shown after a list click. It performs the same lesson reduction
    ''' as CloudStartMenuButton1_Click on the record in TextBox5.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Diminui o número de Aulas da Matéria selecionado
        Dim materiama, turmauma, Sql As String
        Dim txtaueladepois As Double
        Dim atuacao As Double
        materiama = TextBox1.Text
        turmauma = TextBox2.Text

        txtaueladepois = CDbl(TextBox4.Text)
        atuacao = 0

        voltei = "N"


        Dim tibi As New diminuiraulas
        ' The dialog receives the current count in its TextBox4 before it opens.
        tibi.TextBox4.Text = txtaueladepois

        tibi.ShowDialog()

        ' disminui = todas as aulas que serão deletadas 

        If disminui < txtaueladepois And voltei = "N" Then


            ' Runs from the first lesson above the new count up to the old count. For example, a
            ' count of 4 with disminui 2 removes lessons 3 and 4.
            For atuacao = disminui + 1 To txtaueladepois

                Dim nomeaula, narquivo, narquivoDest, lab2 As String
                Dim sqldevVela As OleDbCommand
                nomeaula = "AULA"

                narquivo = TextBox5.Text & "_" & atuacao & ".RTF"

                narquivoDest = dir + "\estudo\" & narquivo

                ' A missing file raises no error from File.Delete. Any other failure here is
                ' outside the Try and ends the handler before the row delete.
                System.IO.File.Delete(narquivoDest)

                Try
                    lab2 = "DELETE * FROM editar WHERE arquivoaula = '" & narquivo & "'"
                    sqldevVela = New OleDb.OleDbCommand(lab2, oDB)
                    sqldevVela.ExecuteNonQuery()
                Catch ex As Exception
                End Try


            Next

            'atualiza a numeração 
            Sql = ""
            Sql = Sql & " UPDATE Aulas "
            Sql = Sql & " SET numerodeaula    = '" & disminui & "'  "
            Sql = Sql & " WHERE arquivo = " & TextBox5.Text & ""
            ExecutarComando(Sql)

            Limpar()
            PreencherViwPrincipal()

        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Wired to Button2. It adds lessons to the record in TextBox5 in the same way
    ''' CloudStartMenuButton3_Click does.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'aumenta o número de Aulas da Matéria selecionado
        Dim nomematria, nometurma, insertsql As String
        Dim adepois As Double
        Dim atuacao As Double


        nomematria = TextBox1.Text
        nometurma = TextBox2.Text
        adepois = CDbl(TextBox4.Text)
        atuacao = 0

        voltei = "N"

        Dim tibi As New aumentaraulas
        tibi.TextBox4.Text = adepois

        tibi.ShowDialog()


        ' maisaula = quantidade de aulas que serão inclusas.

        If maisaula > adepois And voltei = "N" Then
            ' Each new lesson gets a copy of modelo.rtf and an editar row. File.Copy throws if a
            ' lesson file with that number already exists, which ends the loop there.
            For atuacao = (atualico + 1) To maisaula

                Dim nomeaula, narquivo, narquivoDest, narquivoOri, lab2 As String

                nomeaula = "AULA"

                narquivo = TextBox5.Text & "_" & atuacao & ".RTF"

                narquivoDest = dir + "\estudo\" & narquivo
                narquivoOri = dir + "\estudo\modelo.rtf"
                System.IO.File.Copy(narquivoOri, narquivoDest)

                lab2 = ""
                lab2 = lab2 & " INSERT INTO editar(numeromateria,          "
                lab2 = lab2 & "numeroaula, materia, turma, nomeaula, arquivoaula, data )        "
                lab2 = lab2 & " VALUES (?, ?, ?, ?, ?, ?, ?)   "

                ExecutarComandoParametros(lab2, TextBox5.Text, atuacao.ToString, nomematria.ToString, nometurma.ToString, nomeaula.ToString, narquivo.ToString, CStr(CDate(criada.Text)))

            Next

            'atualiza a numeração 
            insertsql = ""
            insertsql = insertsql & " UPDATE Aulas "
            insertsql = insertsql & " SET numerodeaula    = ?  "
            insertsql = insertsql & " WHERE arquivo = ?"
            ' The count is updated only after all files and rows have been created.
            ExecutarComandoParametros(insertsql, maisaula, TextBox5.Text)

            Limpar()
            PreencherViwPrincipal()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same navigation as CloudStartMenuButton2_Click: the connection is closed, the form hidden,
    ''' and procuraAula shown modally.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        oDB.Close()
        Me.Hide()
        Dim abula As New procuraAula
        abula.ShowDialog()
        Me.Hide()
    End Sub

    Private Sub QMainMenu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Clears the form, as limpar1_MenuItemActivated1 does.
    ''' </summary>
    Private Sub limpar1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs)
        Limpar()
    End Sub

    ''' <summary>
    ''' Edits the loaded record with the same subject-and-class check as ToolStripButton3_Click.
    ''' </summary>
    Private Sub alterar1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs)
        If Not TextBox5.Text = "" Then
            ' Verifica se  algum campo está com erro de digiltação
            '------------------------------------------------------
            Dim Sql, materiaPri, turmaPri, Valor As String
           
            materiaPri = TextBox1.Text.ToUpper.Trim

            turmaPri = TextBox2.Text.ToUpper.Trim
            Valor = TextBox5.Text
            'Teste para verificar se já existe a materia para a mesma classe.
            Try
                Dim sqldev3 As OleDbCommand
                Dim oDataReader3 As OleDbDataReader


                sqldev3 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ? and turma = ?  ORDER BY materia", oDB)
                sqldev3.Parameters.AddWithValue("@materia", materiaPri)
                sqldev3.Parameters.AddWithValue("@turma", turmaPri)
                oDataReader3 = sqldev3.ExecuteReader()

                oDataReader3.Read()
                fulanu = oDataReader3("materia")
                povinho = oDataReader3("turma")

            Catch ex As Exception

            End Try

            If fulanu = TextBox1.Text.ToUpper.Trim And povinho = TextBox2.Text.ToUpper.Trim Then

                MsgBox("  Matéria já existe para essa Turma  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
                Exit Sub
            End If

            Sql = ""
            Sql = Sql & " UPDATE Aulas "
            Sql = Sql & " SET materia = ?, turma    = ?,  "
            Sql = Sql & "     observacao = ?, "
            Sql = Sql & "     data = ? "

            Sql = Sql & " WHERE arquivo = ?"

           
            ExecutarComandoParametros(Sql, TextBox1.Text.ToUpper, TextBox2.Text.ToUpper, TextBox3.Text, CStr(CDate(criada.Text)), Valor)
            Limpar()
            PreencherViwPrincipal()
        End If
    End Sub

    ''' <summary>
    ''' Performs the full save with lesson files, as ToolStripButton2_Click does, reading arquivo
    ''' from the first row with the entered subject name.
    ''' </summary>
    Private Sub salvar1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs)
        If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" Then

            Dim materiaPri, turmaPri As String


            materiaPri = TextBox1.Text.ToUpper.Trim

            turmaPri = TextBox2.Text.ToUpper.Trim
            'Teste para verificar se já existe a materia para a mesma classe.
            Try
                Dim sqldev3 As OleDbCommand
                Dim oDataReader3 As OleDbDataReader


                sqldev3 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ? and turma = ?  ORDER BY materia", oDB)
                sqldev3.Parameters.AddWithValue("@materia", materiaPri)
                sqldev3.Parameters.AddWithValue("@turma", turmaPri)
                oDataReader3 = sqldev3.ExecuteReader()

                oDataReader3.Read()
                fulanu = oDataReader3("materia")
                povinho = oDataReader3("turma")

            Catch ex As Exception

            End Try

           
            If fulanu = TextBox1.Text.ToUpper.Trim And povinho = TextBox2.Text.ToUpper.Trim Then

                MsgBox("  Matéria já existe para essa Turma  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
                Exit Sub
            End If


            If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" Then

                Dim Sql As String
                Dim arrparaque As Double
                Dim num_aula, nome_materia As String
               

                arrparaque = TextBox4.Text

                num_aula = TextBox1.Text
                nome_materia = TextBox2.Text




                'grava na classe aula
                '---------------------------------------------

                Sql = ""
                Sql = Sql & " INSERT INTO aulas(materia,          "
                Sql = Sql & "turma, numerodeaula, observacao, data )        "
                Sql = Sql & " VALUES (?, ?, ?, ?, ?)   "
                ExecutarComandoParametros(Sql, TextBox1.Text.ToUpper, TextBox2.Text.ToUpper, TextBox4.Text, TextBox3.Text, CStr(CDate(criada.Text)))

                Try
                    Dim sqldev2 As OleDbCommand
                    Dim oDataReader2 As OleDbDataReader

                    sqldev2 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ?  ORDER BY materia", oDB)
                    sqldev2.Parameters.AddWithValue("@materia", num_aula)
                    oDataReader2 = sqldev2.ExecuteReader()

                    oDataReader2.Read()
                    numbromateria = oDataReader2("arquivo")

                Catch ex As Exception
                End Try


                Dim vo As Double
                Dim narquivo As String
                Dim narquivoOri As String
                Dim narquivoDest As String
                Dim nomeaula As String
                Dim lab2 As String
                vo = 0

                For vo = 1 To arrparaque

                    nomeaula = "AULA"
                    narquivo = numbromateria & "_" & vo & ".RTF"
                    narquivoDest = dir + "\estudo\" & narquivo
                    narquivoOri = dir + "\estudo\modelo.rtf"
                    System.IO.File.Copy(narquivoOri, narquivoDest)

                    lab2 = ""
                    lab2 = lab2 & " INSERT INTO editar(numeromateria,          "
                    lab2 = lab2 & "numeroaula, materia, turma, nomeaula, arquivoaula, data )        "
                    lab2 = lab2 & " VALUES (?, ?, ?, ?, ?, ?, ?)   "

                    ExecutarComandoParametros(lab2, numbromateria.ToString, vo.ToString, num_aula.ToString, nome_materia.ToString, nomeaula.ToString, narquivo.ToString, CStr(CDate(criada.Text)))

                Next


                Limpar()
                PreencherViwPrincipal()
            Else


                MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
                Exit Sub
            End If

        Else
            MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Deletes the loaded subject with its lesson files and editar rows, step by step, as
    ''' ToolStripButton4_Click does.
    ''' </summary>
    Private Sub excluir1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs)
        If Not TextBox5.Text = "" Then
            If MsgBox("    Deseja excluir a Matéria?    ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then
                Try
                    Dim sqldev As OleDbCommand
                    Dim sql1 As Object


                    sql1 = "DELETE * FROM aulas WHERE arquivo = " & TextBox5.Text & ""
                    sqldev = New OleDb.OleDbCommand(sql1, oDB)
                    sqldev.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

                Try
                    Dim kotele As Double
                    kotele = 0
                    Dim sql1 As Object
                    sql1 = "select * FROM editar WHERE numeromateria = '" & TextBox5.Text & "'"

                    CarregarDataSet(sql1)

                    For Each oDataRow In oDataTable.Rows
                        If oDataRow IsNot DBNull.Value Then
                            If System.IO.File.Exists(dir + "\estudo\" + oDataRow("arquivoaula")) Then
                                System.IO.File.Delete(dir + "\estudo\" + oDataRow("arquivoaula"))
                            End If
                        End If
                    Next


                Catch ex As Exception

                End Try


                Try
                    Dim sqldev As OleDbCommand
                    Dim sql1 As Object


                    sql1 = "DELETE * FROM editar WHERE numeromateria = '" & TextBox5.Text & "'"
                    sqldev = New OleDb.OleDbCommand(sql1, oDB)
                    sqldev.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

            End If

        End If

        Limpar()
        PreencherViwPrincipal()
    End Sub

    ''' <summary>
    ''' Closes the shared connection, then the form.
    ''' </summary>
    Private Sub sair1_MenuItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs)
        oDB.Close()
        Close()
    End Sub

    Private Sub QMainMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QMainMenu2.Click

    End Sub

    ''' <summary>
    ''' Clears the form when the limpar1 menu item is chosen.
    ''' </summary>
    Private Sub limpar1_MenuItemActivated1(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles limpar1.MenuItemActivated
        Limpar()
    End Sub

    ''' <summary>
    ''' Menu save. It checks the fields, refuses an existing subject-and-class pair, inserts the
    ''' aulas row, finds its arquivo, then creates one lesson file and one editar row per lesson.
    ''' </summary>
    Private Sub salvar1_MenuItemActivated1(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles salvar1.MenuItemActivated
        If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" Then

            Dim materiaPri, turmaPri As String


            materiaPri = TextBox1.Text.ToUpper.Trim

            turmaPri = TextBox2.Text.ToUpper.Trim
            'Teste para verificar se já existe a materia para a mesma classe.
            Try
                Dim sqldev3 As OleDbCommand
                Dim oDataReader3 As OleDbDataReader


                sqldev3 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ? and turma = ?  ORDER BY materia", oDB)
                sqldev3.Parameters.AddWithValue("@materia", materiaPri)
                sqldev3.Parameters.AddWithValue("@turma", turmaPri)
                oDataReader3 = sqldev3.ExecuteReader()

                oDataReader3.Read()
                fulanu = oDataReader3("materia")
                povinho = oDataReader3("turma")

            Catch ex As Exception

            End Try


            ' The save is refused only when both stored values equal the trimmed, uppercased
            ' entries.
            If fulanu = TextBox1.Text.ToUpper.Trim And povinho = TextBox2.Text.ToUpper.Trim Then

                MsgBox("  Matéria já existe para essa Turma  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
                Exit Sub
            End If


            If Not TextBox1.Text = "" And Not TextBox2.Text = "" And Not TextBox3.Text = "" And Not TextBox4.Text = "" Then

                Dim Sql As String
                Dim arrparaque As Double
                Dim num_aula, nome_materia As String

                ' For a TextBox4 value of "3", three lessons are made below.
                arrparaque = TextBox4.Text

                num_aula = TextBox1.Text
                nome_materia = TextBox2.Text

                'grava na classe aula
                '---------------------------------------------

                Sql = ""
                Sql = Sql & " INSERT INTO aulas(materia,          "
                Sql = Sql & "turma, numerodeaula, observacao, data )        "
                Sql = Sql & " VALUES (?, ?, ?, ?, ?)   "
                ExecutarComandoParametros(Sql, TextBox1.Text.ToUpper, TextBox2.Text.ToUpper, TextBox4.Text, TextBox3.Text, CStr(CDate(criada.Text)))

                Try
                    Dim sqldev2 As OleDbCommand
                    Dim oDataReader2 As OleDbDataReader

                    ' The lookup uses the name alone, and another class may hold the same subject;
                    ' the row just inserted has the highest arquivo of them.
                    sqldev2 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ?  ORDER BY materia", oDB)
                    sqldev2.Parameters.AddWithValue("@materia", num_aula)
                    oDataReader2 = sqldev2.ExecuteReader()

                    While oDataReader2.Read()
                        ' With rows of arquivo 7 and 12, and numbromateria at 0 on a fresh form,
                        ' the result is 12. The maximum starts from whatever the field already
                        ' holds.
                        numbromateria = Math.Max(numbromateria, CDbl(oDataReader2("arquivo")))
                    End While

                Catch ex As Exception
                End Try

                Dim vo As Double
                Dim narquivo As String
                Dim narquivoOri As String
                Dim narquivoDest As String
                Dim nomeaula As String
                Dim lab2 As String
                vo = 0
                For vo = 1 To arrparaque

                    nomeaula = "AULA"
                    ' For arquivo 12 and lesson 2, the file is 12_2.RTF inside dir\estudo.
                    narquivo = numbromateria & "_" & vo & ".RTF"
                    narquivoDest = dir + "\estudo\" & narquivo
                    narquivoOri = dir + "\estudo\modelo.rtf"
                    System.IO.File.Copy(narquivoOri, narquivoDest)

                    lab2 = ""
                    lab2 = lab2 & " INSERT INTO editar(numeromateria,          "
                    lab2 = lab2 & "numeroaula, materia, turma, nomeaula, arquivoaula, data )        "
                    lab2 = lab2 & " VALUES (?, ?, ?, ?, ?, ?, ?)   "

                    ' Binds seven values in the order of the editar column list.
                    ExecutarComandoParametros(lab2, numbromateria.ToString, vo.ToString, num_aula.ToString, nome_materia.ToString, nomeaula.ToString, narquivo.ToString, CStr(CDate(criada.Text)))

                Next

                Limpar()
                PreencherViwPrincipal()
            Else


                MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
                Exit Sub
            End If

        Else
            MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Menu edit of the subject, class, observation and date for the record keyed by TextBox5; it
    ''' needs a loaded record.
    ''' </summary>
    Private Sub alterar1_MenuItemActivated1(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles alterar1.MenuItemActivated
        If Not TextBox5.Text = "" Then
            ' Verifica se  algum campo está com erro de digiltação
            '------------------------------------------------------
            Dim Sql, materiaPri, turmaPri, Valor As String

            materiaPri = TextBox1.Text.ToUpper.Trim

            turmaPri = TextBox2.Text.ToUpper.Trim
            Valor = TextBox5.Text
            'Teste para verificar se já existe a materia para a mesma classe.
            fulanu = ""
            Try
                Dim sqldev3 As OleDbCommand
                Dim oDataReader3 As OleDbDataReader


                ' The first row of another subject with the entered name and class decides whether
                ' the save is refused; the subject's own row, by its arquivo, is left out.
                sqldev3 = New OleDb.OleDbCommand("select * from aulas WHERE materia = ? and turma = ? and arquivo <> ?  ORDER BY materia", oDB)
                sqldev3.Parameters.AddWithValue("@materia", materiaPri)
                sqldev3.Parameters.AddWithValue("@turma", turmaPri)
                sqldev3.Parameters.AddWithValue("@arquivo", Valor)
                oDataReader3 = sqldev3.ExecuteReader()

                oDataReader3.Read()
                fulanu = oDataReader3("materia")
                povinho = oDataReader3("turma")

            Catch ex As Exception

            End Try

            ' fulanu was cleared above, so when no other row matches, it stays empty and, with a
            ' subject entered, the update goes ahead.
            If fulanu = TextBox1.Text.ToUpper.Trim And povinho = TextBox2.Text.ToUpper.Trim Then

                MsgBox("  Matéria já existe para essa Turma  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
                Exit Sub
            End If

            Sql = ""
            Sql = Sql & " UPDATE Aulas "
            Sql = Sql & " SET materia = ?, turma    = ?,  "
            Sql = Sql & "     observacao = ?, "
            Sql = Sql & "     data = ? "

            Sql = Sql & " WHERE arquivo = ?"


            ' Valor goes last so that it fills the WHERE marker.
            ExecutarComandoParametros(Sql, TextBox1.Text.ToUpper, TextBox2.Text.ToUpper, TextBox3.Text, CStr(CDate(criada.Text)), Valor)
            Limpar()
            PreencherViwPrincipal()
        End If
    End Sub

    ''' <summary>
    ''' Menu delete. After a Yes, it removes the aulas row by arquivo, then the lesson files named
    ''' in editar, then those editar rows. Each step has its own Try, so one failure does not block
    ''' the rest.
    ''' </summary>
    Private Sub excluir1_MenuItemActivated1(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles excluir1.MenuItemActivated
        If Not TextBox5.Text = "" Then
            If MsgBox("    Deseja excluir a Matéria?    ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then
                Try
                    Dim sqldev As OleDbCommand
                    Dim sql1 As Object


                    sql1 = "DELETE * FROM aulas WHERE arquivo = " & TextBox5.Text & ""
                    sqldev = New OleDb.OleDbCommand(sql1, oDB)
                    sqldev.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

                Try
                    Dim kotele As Double
                    kotele = 0
                    Dim sql1 As Object
                    sql1 = "select * FROM editar WHERE numeromateria = '" & TextBox5.Text & "'"

                    CarregarDataSet(sql1)

                    ' Reads the subject's editar rows before they are deleted, since they hold the
                    ' lesson file names.
                    For Each oDataRow In oDataTable.Rows
                        If oDataRow IsNot DBNull.Value Then
                            If System.IO.File.Exists(dir + "\estudo\" + oDataRow("arquivoaula")) Then
                                System.IO.File.Delete(dir + "\estudo\" + oDataRow("arquivoaula"))
                            End If
                        End If
                    Next


                Catch ex As Exception

                End Try


                Try
                    Dim sqldev As OleDbCommand
                    Dim sql1 As Object


                    sql1 = "DELETE * FROM editar WHERE numeromateria = '" & TextBox5.Text & "'"
                    sqldev = New OleDb.OleDbCommand(sql1, oDB)
                    sqldev.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try

            End If

        End If

        ' Runs even when the user answers No or no record is loaded.
        Limpar()
        PreencherViwPrincipal()
    End Sub

    ''' <summary>
    ''' Closes the shared connection, then the form.
    ''' </summary>
    Private Sub sair1_MenuItemActivated1(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles sair1.MenuItemActivated
        oDB.Close()
        Close()
    End Sub
End Class
