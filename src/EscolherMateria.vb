''' <summary>
''' Lists the subjects stored in the aulacriada table, lets the user add, change and delete them,
''' and passes the chosen one back through file_name1. Loading the form and every save, change or
''' delete rebuild viwPrincipal from the database. Each list item keeps materia in column 0 and
''' arquivo in column 3. Clicking an item looks its row up by arquivo and fills TextBox1, TextBox3,
''' the criada date picker and TextBox5, which the save, change, delete and choose actions then
''' read. Queries go through the shared oDB connection, CarregarDataSet, which leaves its rows in
''' oDataTable, and ExecutarComando.
''' </summary>
Public Class EscolherMateria


    Dim iDSelect As String = ""
    ''' <summary>
    ''' Holds the materia found by the duplicate check; tsbSalvar resets it to "" first, so a name
    ''' from an earlier lookup cannot block a new save.
    ''' </summary>
    Dim fulanu As String = ""
    Dim povinho As String = ""
    ''' <summary>
    ''' Receives the arquivo value of a just-inserted row, which becomes the RTF file name.
    ''' </summary>
    Dim numbromateria As Double


    Private Sub Aluno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress


    End Sub

    ''' <summary>
    ''' Me.Controls holds only the form's direct children, so text boxes inside panels or group
    ''' boxes keep their text; the date reset and focus run inside the loop, once per control.
    ''' </summary>
    Private Sub Limpar()
        Dim c As Control
        For Each c In Me.Controls
            If TypeOf c Is TextBox Then c.Text = ""
            Me.criada.Value = DateTime.Now
            Me.TextBox1.Focus()
        Next c
    End Sub

    ''' <summary>
    ''' The SELECT lands in oDataTable through CarregarDataSet, and the loop reads it back from
    ''' there. Each item puts arquivo in column 3 after two blank subitems, because
    ''' viwPrincipal_Click reads column 3 to find the row again.
    ''' </summary>
    Private Sub PreencherViwPrincipal()
        Dim linha As ListViewItem

        Dim SQL As String
        SQL = ""
        SQL &= " SELECT * FROM aulacriada     ORDER BY materia "
        CarregarDataSet(SQL)

        Me.viwPrincipal.Items.Clear()
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                linha = Me.viwPrincipal.Items.Add(oDataRow("materia"))
                linha.SubItems.Add("")
                linha.SubItems.Add("")
                linha.SubItems.Add(oDataRow("arquivo"))

            End If
        Next
        With Me
            .ColorStripeListViewRowsBackColor(.viwPrincipal, Color.White, Color.LightSkyBlue)
        End With

        Dim total2 As Integer = viwPrincipal.Items.Count
        ' The count is taken after the loop, so it counts items actually added, e.g. 5 rows give
        ' "TOTAL DE MATÉRIAS: 5".
        Me.embaixo.Text = "TOTAL DE MATÉRIAS: " & total2

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Limpar()
        ' Closing before AbrirBanco means the first list load runs on a newly opened connection.
        oDB.Close()
        AbrirBanco()
        PreencherViwPrincipal()

        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White
        Balao.SetToolTip(viwPrincipal, "Clique para Consultar")
        ' This runs after the list is filled, so the total written by PreencherViwPrincipal is
        ' blanked until the next refresh.
        Me.embaixo.Text = ""

    End Sub


    Private Sub tsbNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNovo.Click
        Limpar()

    End Sub

    Private Sub tsbSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSalvar.Click

        Dim nome As String = TextBox1.Text.ToUpper.Trim

        fulanu = ""
        Try

            ' OleDb binds "?" placeholders by position, not by name, so the one AddWithValue call
            ' fills the single placeholder.
            Using oCMD As New OleDb.OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
                oCMD.Parameters.AddWithValue("?", nome)
                Using oLeitor As OleDb.OleDbDataReader = oCMD.ExecuteReader()
                    If oLeitor.Read() Then
                        fulanu = oLeitor("materia")
                    End If
                End Using
            End Using

        Catch ex As Exception
            MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
            Return
        End Try

        'testa se já existe o usuario no AB
        If fulanu = TextBox1.Text.ToUpper.Trim Then
            MsgBox("Matéria já existe", MsgBoxStyle.Information, "FENLALOR - Cadastro de Aula")
            Return
        End If

        If TextBox1.Text <> "" And TextBox3.Text <> "" Then


            Dim SQL As String

            SQL = ""
            SQL &= " INSERT INTO aulacriada(materia,          "
            SQL &= "observacao, data )        "
            ' Doubling single quotes keeps a name such as D'AVILA inside the literal as
            ' 'D''AVILA'.
            SQL &= " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
            SQL &= "         '" & Replace(TextBox3.Text, "'", "''") & "',   "
            ' CDate parses the picker's displayed text, and the date is concatenated back as text
            ' in the current culture's format.
            SQL &= "         '" & CDate(Me.criada.Text) & "')   "
            ExecutarComando(SQL)


            ' Clearing and reloading show the new row with the arquivo value the database
            ' assigned.
            Limpar()
            PreencherViwPrincipal()

        Else
            MessageBox.Show("Preencha todos os campos", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.DefaultDesktopOnly)

        End If
    End Sub

    Private Sub tsbSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSair.Click

        oDB.Close()
        Me.Close()
    End Sub

    Private Sub viwPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viwPrincipal.Click

        ' The string "3" converts to the Byte column index 3, which is where arquivo was stored.
        Dim [short] As String = "3"
        For Each li As ListViewItem In viwPrincipal.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, [short].ToString)

        Next

        If viwPrincipal.SelectedItems.Count = 0 Then Return

        Dim SQL As String

        SQL = ""
        ' arquivo is inserted without quotes, so the WHERE compares it as a number; with one item
        ' selected the helper returns just that value, e.g. "WHERE arquivo = 12".
        SQL &= " SELECT * FROM aulacriada WHERE arquivo = " & GetSelectedColumnItemsInListView(viwPrincipal, [short].ToString) & ""


        CarregarDataSet(SQL)


        ' If several rows come back, each overwrites the fields and the last one stays on screen.
        For Each oDataRow In oDataTable.Rows
            TextBox1.Text = oDataRow("materia")
            TextBox3.Text = oDataRow("observacao")
            Me.criada.Value = oDataRow("data")
            TextBox5.Text = oDataRow("arquivo")


        Next


    End Sub

    Private Sub tsbEscluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEscluir.Click


        ' The name is uppercased and trimmed the same way it was when saved, so the parameter
        ' matches the stored materia.
        Dim Nome As String = Trim(TextBox1.Text.ToUpper)


        If MsgBox("Deseja excluir a Matéria? ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then


            Try


                'Excluindo o Registro do Banco
                Dim Candela As Object = "DELETE * FROM aulacriada WHERE materia = ?"

                Dim Geni As New OleDb.OleDbCommand(Candela, oDB)
                Geni.Parameters.AddWithValue("?", Nome)
                Geni.ExecuteNonQuery()


            Catch ex As Exception
                MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
            End Try
        End If


        ' The form is cleared and reloaded whether the user answered Yes or No and whether the
        ' delete failed.
        Limpar()
        PreencherViwPrincipal()
    End Sub

    ''' <summary>
    ''' Rows are matched by materia, so only observacao and data change; a name with no stored row
    ''' updates nothing.
    ''' </summary>
    Private Sub tsbAlterar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlterar.Click

        Dim nome As String = Trim(TextBox1.Text.ToUpper)
        Dim SQL As String

        SQL = ""
        SQL &= " UPDATE aulacriada "
        SQL &= " SET observacao = '" & Replace(TextBox3.Text, "'", "''") & "', "
        SQL &= "     data = '" & CDate(Me.criada.Text) & "' "
        SQL &= " WHERE materia = '" & Replace(nome, "'", "''") & "'"

        ExecutarComando(SQL)


        Limpar()
        PreencherViwPrincipal()
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            ' Marking Enter handled stops the key from reaching the box, and the text is
            ' uppercased to match how names are stored.
            e.Handled = True
            TextBox1.Text = TextBox1.Text.ToUpper
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Limpar()
    End Sub

    ''' <summary>
    ''' Inserts a subject like tsbSalvar, then creates its lesson file by copying the template to a
    ''' name taken from the new row's arquivo.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If TextBox1.Text <> "" And TextBox3.Text <> "" Then


            Dim nome As String = TextBox1.Text.ToUpper.Trim

            Try

                Using oCMD As New OleDb.OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
                    oCMD.Parameters.AddWithValue("?", nome)
                    Using oLeitor As OleDb.OleDbDataReader = oCMD.ExecuteReader()
                        oLeitor.Read()
                        fulanu = oLeitor("materia")
                    End Using
                End Using

            Catch ex As Exception

            End Try

            'testa se já existe o usuario no AB
            If fulanu = TextBox1.Text.ToUpper.Trim Then
                MsgBox("  Matéria já existe  ", MsgBoxStyle.Information, "FENLALOR - Cadastro de Matéria")
                Return
            End If

            If TextBox1.Text <> "" And TextBox3.Text <> "" Then

                ' The typed name is kept here because Limpar clears TextBox1 before the arquivo
                ' lookup below runs.
                Dim nome5 As String = TextBox1.Text

                Dim SQL As String

                SQL = ""
                SQL &= " INSERT INTO aulacriada(materia,          "
                SQL &= "observacao, data )        "
                SQL &= " VALUES ('" & Replace(TextBox1.Text.ToUpper, "'", "''") & "',     "
                SQL &= "         '" & Replace(TextBox3.Text, "'", "''") & "',   "
                SQL &= "         '" & CDate(Me.criada.Text) & "')   "
                ExecutarComando(SQL)


                Limpar()
                PreencherViwPrincipal()


                Try

                    Using oCMD As New OleDb.OleDbCommand("select * from aulacriada WHERE materia = ?  ORDER BY materia", oDB)
                        oCMD.Parameters.AddWithValue("?", nome5)
                        Using oLeitor As OleDb.OleDbDataReader = oCMD.ExecuteReader()
                            oLeitor.Read()
                            numbromateria = oLeitor("arquivo")
                        End Using
                    End Using

                Catch ex As Exception

                End Try

                ' Variáveis usadas 
                Dim Tmp As String
                Dim Dest As String
                Dim arquivo2 As String
                Dim nomeArquivo As String
                Dim origin As Double

                origin = 0

                arquivo2 = "AULA"

                ' A Double concatenates without decimals when whole, so arquivo 12 gives "12.RTF".
                nomeArquivo = numbromateria & ".RTF"

                Dest = dir & "\materiacriada\" & nomeArquivo
                Tmp = dir & "\estudo\modelo.rtf"


                ' File.Copy without an overwrite flag throws if that RTF already exists.
                System.IO.File.Copy(Tmp, Dest)


            Else
                MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")

            End If

        Else
            MsgBox("Preencha todos os campos", MsgBoxStyle.Information, "FENLALOR")

        End If

    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' TextBox5 is only filled by clicking a list item, so an update needs a row chosen from
        ' the list first.
        If TextBox5.Text <> "" Then


            Dim SQL As String

            SQL = ""
            SQL &= " UPDATE aulacriada "
            SQL &= " SET observacao = '" & Replace(TextBox3.Text, "'", "''") & "', "
            SQL &= "     data = '" & CDate(Me.criada.Text) & "' "
            ' Matching by arquivo rather than materia means the update hits exactly the row that
            ' was loaded.
            SQL &= " WHERE arquivo = " & TextBox5.Text & ""

            ExecutarComando(SQL)


            Limpar()
            PreencherViwPrincipal()

        End If

    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If TextBox5.Text <> "" Then

            If MsgBox("    Deseja excluir a Matéria?    ", MsgBoxStyle.YesNo, oie) = MsgBoxResult.Yes Then


                Try


                    'Excluindo o Registro do Banco
                    Dim Candela As Object = "DELETE * FROM aulacriada WHERE arquivo = " & TextBox5.Text & ""

                    Dim Geni As New OleDb.OleDbCommand(Candela, oDB)
                    Geni.ExecuteNonQuery()


                    Dim arquivoexcluirarquivo As String

                    arquivoexcluirarquivo = dir & "\materiacriada\" & Trim(TextBox5.Text) & ".RTF"

                    ' The RTF is deleted only when present, so a subject without a file is still
                    ' removed from the table.
                    If System.IO.File.Exists(arquivoexcluirarquivo) Then



                        System.IO.File.Delete(arquivoexcluirarquivo)

                    End If

                Catch ex As Exception
                    MsgBox("Erro no Acesso do Banco de Dados", MsgBoxStyle.Information, oie)
                End Try
            End If
        End If


        Limpar()
        PreencherViwPrincipal()
    End Sub


    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        oDB.Close()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Turns off redrawing while rows are recolored and redraws once at the end.
    ''' </summary>
    Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, ByVal LightColor As Color, _
    ByVal DarkColor As Color)

        With lvwView
            ' Prevent the screen from flickering (the listview will not
            ' be redrawn until the EndUpdate method is called).
            .BeginUpdate()

            ' Loop through each listview item.
            For Each lvwItem As ListViewItem In .Items

                ' If the item index is odd, color it with the Light Color.
                If lvwItem.Index Mod 2 Then
                    lvwItem.BackColor = LightColor

                    ' If the item index is even, color it with the Dark Color.
                Else
                    lvwItem.BackColor = DarkColor
                End If
            Next

            ' Redraw the listview now that all listviem items colored.
            .EndUpdate()
        End With
    End Sub
    ''' <summary>
    ''' Joins the text of one column from every selected item with vbNewLine and then strips the
    ''' final two characters, which are the CR and LF of that newline. Two selected items with
    ''' arquivo 4 and 9 give "4", a CR LF, then "9"; one item gives "4".
    ''' </summary>
    Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, _
    ByVal Column As Byte) As String

        Dim sCurItemText, sList As String
        sCurItemText = "" : sList = ""

        ' An index past the defined columns skips the loop, and the function ends with Nothing, as
        ' it does when no item is selected.
        If Column <= lvwView.Columns.Count - 1 Then
            Try
                With lvwView
                    For Each lvwItem As ListViewItem In .SelectedItems
                        ' Column 0 is the item's own Text; higher indexes read SubItems, where
                        ' index 0 is that same text.
                        If Column = 0 Then
                            sCurItemText = lvwItem.Text
                            sList = sList & sCurItemText & vbNewLine
                        Else
                            sCurItemText = lvwItem.SubItems(Column).Text
                            sList = sList & sCurItemText & vbNewLine

                        End If

                    Next

                End With

                If sList.Length > 0 Then

                    sList = sList.Substring(0, Len(sList) - 2)

                    Return sList

                End If
            Catch ex As Exception

                ' Something went wrong, return nothing.
                Return Nothing
            End Try

        End If

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Each keystroke reruns the prefix search, so the list narrows while typing.
    ''' </summary>
    Private Sub procurarM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles procurarM.TextChanged

        PreencherViwPrincipal2()

    End Sub


    ''' <summary>
    ''' Works like PreencherViwPrincipal but keeps only names starting with the search text: "HI"
    ''' becomes LIKE 'HI%' and matches HISTORIA. An empty box gives '%', which lists every row whose
    ''' materia is not null.
    ''' </summary>
    Private Sub PreencherViwPrincipal2()
        Dim linha As ListViewItem

        Dim SQL As String
        SQL = ""
        SQL &= " SELECT * FROM aulacriada " & _
                    " WHERE materia LIKE '" & Replace(Me.procurarM.Text, "'", "''") & "%'   ORDER BY materia "
        CarregarDataSet(SQL)

        Me.viwPrincipal.Items.Clear()
        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                linha = Me.viwPrincipal.Items.Add(oDataRow("materia"))
                linha.SubItems.Add("")
                linha.SubItems.Add("")
                linha.SubItems.Add(oDataRow("arquivo"))

            End If
        Next

        With Me
            .ColorStripeListViewRowsBackColor(.viwPrincipal, Color.White, Color.LightSkyBlue)
        End With

        Dim total2 As Integer = viwPrincipal.Items.Count

        Me.embaixo.Text = "TOTAL DE MATÉRIAS: " & total2
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged


    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim [short] As String = "3"
        Dim wrong As String = "2"
        Dim none As String = "0"

        For Each li As ListViewItem In viwPrincipal.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, wrong.ToString)
        Next

        If Len(Me.TextBox5.Text) <> 0 Then

            file_name1 = dir & "\materiacriada\" & Trim(TextBox5.Text) & ".RTF"


            Me.Close()
        Else

        End If


    End Sub

    Private Sub QMainMenu2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QMainMenu2.Click

    End Sub

    ''' <summary>
    ''' Closes the shared connection before the form, as tsbSair does.
    ''' </summary>
    Private Sub sair1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles sair1.MenuItemActivated
        oDB.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets file_name1 only when TextBox5 holds a loaded row's arquivo, e.g. 7 gives
    ''' dir\materiacriada\7.RTF, then closes; with no row loaded the form stays open.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click

        Dim [short] As String = "3"
        Dim wrong As String = "2"
        Dim none As String = "0"

        For Each li As ListViewItem In viwPrincipal.SelectedItems
            iDSelect = GetSelectedColumnItemsInListView(viwPrincipal, wrong.ToString)
        Next

        If Len(Me.TextBox5.Text) <> 0 Then

            file_name1 = dir & "\materiacriada\" & Trim(TextBox5.Text) & ".RTF"


            Me.Close()
        Else

        End If
    End Sub
End Class
