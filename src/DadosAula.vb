' Saves edits to one lesson and refreshes the lesson list on the procuraAula form. On save, the
' name from TextBox3 and the date from criadaA are written to every editar row whose arquivoaula
' equals quivu. All rows for the subject in achei are then reloaded through oDataTable into
' procuraAula.aulanumero, which is striped and counted. quivu and achei must already be set before
' saving.
Imports Qios.DevSuite.Components
Imports System.Data.OleDb
Imports CloudToolkitN6
Imports System.Runtime.InteropServices
Imports AxShockwaveFlashObjects

Public Class DadosAula
    Dim iDSelect As String = ""
    Dim fulanu As String = ""
    Dim povinho As String = ""
    Dim numbromateria As Double

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Enter is swallowed, so it adds no newline, and the text is uppercased in place. Other
        ' keys pass through unchanged.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            TextBox1.Text = TextBox1.Text.ToUpper
        End If
    End Sub
 

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Runs the same update-and-reload steps as salvar1_MenuItemActivated.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strSQL As String = ""
        Dim listitem As ListViewItem
        Dim contaprocuraaula As Integer
        strSQL &= " UPDATE editar "
        strSQL &= " SET nomeaula    = '" & Replace(TextBox3.Text, "'", "''") & "',  "
        ' CDate throws on text that is not a date, so nothing is updated. The parsed date is
        ' turned back into text in the current culture's format when it is concatenated.
        strSQL &= "     data = '" & CDate(criadaA.Text) & "' "
        strSQL &= " WHERE arquivoaula = '" & Replace(quivu, "'", "''") & "'"
        ExecutarComando(strSQL)

        Try
            strSQL = ""
            strSQL &= " SELECT * FROM editar WHERE numeromateria = '" & Replace(achei, "'", "''") & "'"
            CarregarDataSet(strSQL)

        Catch ex As Exception

        End Try

        ' The list is cleared first, so it shows only the rows just loaded.
        procuraAula.aulanumero.Items.Clear()

        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                ' numeroaula becomes the item text, and the four subitems follow in column order.
                ' Reordering these lines shifts what each column shows.
                listitem = procuraAula.aulanumero.Items.Add(oDataRow("numeroaula"))
                listitem.SubItems.Add(oDataRow("nomeaula")) ' Add values to the subItems of the listitem
                listitem.SubItems.Add(oDataRow("arquivoaula"))
                listitem.SubItems.Add(oDataRow("numeromateria"))
                listitem.SubItems.Add(oDataRow("data"))

            End If
        Next
        ' Striping runs after filling because colours depend on each item's final index.
        ColorStripeListViewRowsBackColor(procuraAula.aulanumero, Color.White, Color.LightSkyBlue)

        contaprocuraaula = procuraAula.aulanumero.Items.Count
        procuraAula.embaixo.Text = "TOTAL DE AULAS NA MATÉRIA: " & contaprocuraaula
    End Sub


    Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, ByVal LightColor As Color, ByVal DarkColor As Color)

        With lvwView
            ' BeginUpdate and EndUpdate hold off repainting until every row is coloured.
            .BeginUpdate()

            Dim LItem As ListViewItem
            ' Set Striped Rows BackColor
            For Each LItem In .Items

                ' Odd indexes get LightColor and index 0 gets DarkColor. With the callers' (White,
                ' LightSkyBlue), row 0 is sky blue, row 1 white and row 2 sky blue.
                If LItem.Index Mod 2 <> 0 Then
                    LItem.BackColor = LightColor
                Else
                    LItem.BackColor = DarkColor
                End If
            Next

            .EndUpdate()
        End With

    End Sub

    ''' <summary>
    ''' Joins the chosen column's text from each selected item, one per line. It returns Nothing
    ''' when the column index is out of range or no item is selected. It also returns Nothing when
    ''' an exception occurs, for example an item with too few subitems.
    ''' </summary>
    Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, ByVal Column As Byte) As String

        Dim Item As ListViewItem
        Dim ItemText As String = ""
        Dim ReturnStr As String = ""

        If Column <= lvwView.Columns.Count - 1 Then

            Try

                With lvwView

                    For Each Item In .SelectedItems

                        ' Column 0 reads the item's own Text rather than a subitem.
                        If Column = 0 Then
                            ItemText = Item.Text
                            ReturnStr &= ItemText & vbNewLine
                        Else
                            ItemText = Item.SubItems(Column).Text
                            ReturnStr &= ItemText & vbNewLine
                        End If

                    Next

                End With

                If ReturnStr.Length > 0 Then
                    ' Drops the final vbNewLine, which is two characters. For "A" and "B", "A",
                    ' newline, "B", newline has length 6 and is cut to 4 characters, "A", newline,
                    ' "B".
                    ReturnStr = ReturnStr.Substring(0, Len(ReturnStr) - 2)
                    Return ReturnStr
                End If

            Catch ex As Exception
                Return Nothing
            End Try

        End If

    End Function

    Private Sub QMainMenu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QMainMenu2.Click

    End Sub

    ''' <summary>
    ''' Save handler. The update runs before the reload, so the refreshed list shows the new name
    ''' and date.
    ''' </summary>
    Private Sub salvar1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles salvar1.MenuItemActivated
        Dim strSQL As String = ""
        Dim listitem As ListViewItem
        Dim contaprocuraaula As Integer
        strSQL &= " UPDATE editar "
        strSQL &= " SET nomeaula    = '" & Replace(TextBox3.Text, "'", "''") & "',  "
        strSQL &= "     data = '" & CDate(criadaA.Text) & "' "
        strSQL &= " WHERE arquivoaula = '" & Replace(quivu, "'", "''") & "'"
        ExecutarComando(strSQL)

        ' A failed load is reported by CarregarDataSet, which then leaves oDataTable empty, so the
        ' list below is rebuilt empty.
        Try
            strSQL = ""
            strSQL &= " SELECT * FROM editar WHERE numeromateria = '" & Replace(achei, "'", "''") & "'"
            CarregarDataSet(strSQL)

        Catch ex As Exception

        End Try

        procuraAula.aulanumero.Items.Clear()

        For Each oDataRow In oDataTable.Rows
            If oDataRow IsNot DBNull.Value Then
                listitem = procuraAula.aulanumero.Items.Add(oDataRow("numeroaula"))
                listitem.SubItems.Add(oDataRow("nomeaula")) ' Add values to the subItems of the listitem
                listitem.SubItems.Add(oDataRow("arquivoaula"))
                listitem.SubItems.Add(oDataRow("numeromateria"))
                listitem.SubItems.Add(oDataRow("data"))

            End If
        Next
        ' Row 0 of the rebuilt list is LightSkyBlue, and the rows alternate after that.
        ColorStripeListViewRowsBackColor(procuraAula.aulanumero, Color.White, Color.LightSkyBlue)

        contaprocuraaula = procuraAula.aulanumero.Items.Count
        ' The total counts the items just added from oDataTable.
        procuraAula.embaixo.Text = "TOTAL DE AULAS NA MATÉRIA: " & contaprocuraaula
    End Sub

    Private Sub sair1_MenuItemActivated(ByVal sender As Object, ByVal e As Qios.DevSuite.Components.QMenuEventArgs) Handles sair1.MenuItemActivated
        Me.Close()
    End Sub
End Class
