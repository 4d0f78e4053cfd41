Public Class ProcAula
    ''' <summary>
    ''' Holds the text of the most recently clicked item from either list view, and both click
    ''' handlers share it; while it is still empty, no lesson case below matches.
    ''' </summary>
    Private iDSelect As String = ""
    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        oDB.Close()
        Me.Close()
    End Sub

    Private Sub janela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles janela.Click
        ' Only the last selected item's text is kept; with nothing selected, iDSelect keeps its
        ' earlier value.
        For Each iColl As ListViewItem In janela.SelectedItems
            iDSelect = iColl.Text
        Next
        ' Text matching none of the cases opens nothing.
        Select Case iDSelect
            Case "AULA 1.1"
                ' Each case loads its RTF file from the aula folder under dir into a modal
                ' textoRtf and shows the lesson group in faixa, e.g. "AULA 2.1" loads "2.1 aula de
                ' acupuntura.rtf" and shows "Aula 2"; Dispose is needed because a form shown with
                ' ShowDialog is not disposed when it closes.
                Dim aula As New textoRtf
                aula.textor.LoadFile(dir + "\aula\1.1 aula de acupuntura.rtf", RichTextBoxStreamType.RichText)
                aula.faixa.Text = "Aula 1"
                aula.ShowDialog()
                aula.Dispose()
            Case "AULA 1.2"
                Dim aula As New textoRtf
                aula.textor.LoadFile(dir + "\aula\1.2 aula de acupuntura.rtf", RichTextBoxStreamType.RichText)
                aula.faixa.Text = "Aula 1"
                aula.ShowDialog()
                aula.Dispose()
            Case "AULA 2.0"
                Dim aula As New textoRtf
                aula.textor.LoadFile(dir + "\aula\2.0 aula de acupuntura.rtf", RichTextBoxStreamType.RichText)
                aula.faixa.Text = "Aula 2"
                aula.ShowDialog()
                aula.Dispose()
            Case "AULA 2.1"
                Dim aula As New textoRtf
                aula.textor.LoadFile(dir + "\aula\2.1 aula de acupuntura.rtf", RichTextBoxStreamType.RichText)
                aula.faixa.Text = "Aula 2"
                aula.ShowDialog()
                aula.Dispose()
        End Select

    End Sub

    Private Sub janela_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janela.SelectedIndexChanged

    End Sub

    Private Sub ProcAula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        oDB.Close()
        AbrirBanco()

    End Sub

    Private Sub viwPrincipal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles viwPrincipal.Click
        For Each iColl As ListViewItem In viwPrincipal.SelectedItems
            iDSelect = iColl.Text
        Next
        Dim str As String = ""
        str = str & " SELECT * FROM editar    "
        ' Single quotes are doubled so a subject name such as d'agua stays inside the SQL string
        ' literal.
        str = str & " WHERE materia = '" & iDSelect.Replace("'", "''") & "'"

        CarregarDataSet(str)
        ' The list is emptied after CarregarDataSet runs, whether or not the query returned rows.
        viwPrincipal.Items.Clear()
        For Each oDataRow In oDataTable.Rows
            If (Not oDataRow Is System.DBNull.Value) Then

            End If
        Next

    End Sub

    Private Sub viwPrincipal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles viwPrincipal.SelectedIndexChanged

    End Sub
End Class
