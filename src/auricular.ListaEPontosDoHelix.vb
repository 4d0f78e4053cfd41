' Keeps a list of chosen ear points in the pontoauricular ListView: each radio button's
' CheckedChanged handler, once its button is checked, adds a row with the point name and a number
' in the second column. It then calls Eliminar and ColorStripeListViewRowsBackColor, in that
' order. Duplicate names are dropped before the rows are restriped and the point count in
' quanttrat is refreshed, so the count reflects the deduplicated list. The handlers share the Iit
' field, which holds the newly added row long enough to attach its subitem.
Partial Public Class auricular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets these Krypton toolkit buttons be wired to handlers through Handles clauses.
    ''' </summary>
    Public WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents CloudStartMenuButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Returns how many rows were removed as repeats, comparing each row with every later row and
    ''' deleting the later one, so the earliest row with a given name survives and keeps its own
    ''' number column.
    ''' </summary>
    Function Eliminar(ByVal LB As ListView) As Integer
        Dim i As Integer
        Dim r As Integer
        Dim can As Integer
        ' Example: rows A, B, A. With i=0, r starts at 2, matches A and removes it (count 1); r=1
        ' is B, so nothing changes. With i=1 the inner range 1 down to 2 is empty, so 1 is
        ' returned.
        For i = 0 To LB.Items.Count - 2
            For r = LB.Items.Count - 1 To i + 1 Step -1
                ' ListViewItem.ToString includes only the item text, so two rows match by name
                ' regardless of their number subitems.
                If Trim(LB.Items(i).ToString) = Trim(LB.Items(r).ToString) Then
                    LB.Items.RemoveAt(r)
                    can = can + 1
                End If
                If Trim(LB.Items(i).ToString) = "Shen men " Then
                    LB.Items.RemoveAt(i)
                End If
            Next
        Next
        Return can
    End Function
    ''' <summary>
    ''' Paints alternating row colours, then rewrites the quanttrat label from pontoauricular's item
    ''' count, whichever ListView was passed in, so it doubles as the count refresh after every
    ''' change.
    ''' </summary>
    Public Sub ColorStripeListViewRowsBackColor(ByRef lvwView As ListView, ByVal LightColor As Color, ByVal DarkColor As Color)
        Dim LI As ListViewItem
        With lvwView
            ' BeginUpdate/EndUpdate suppress repainting until every row has its colour.
            .BeginUpdate()
            For Each LI In .Items
                ' The Integer remainder is converted to Boolean: 1 is True, 0 is False. Odd
                ' indices get LightColor and even ones DarkColor, so with the handlers' arguments
                ' row 0 is orange and row 1 white.
                If LI.Index Mod (2) Then
                    LI.BackColor = LightColor
                Else
                    LI.BackColor = DarkColor
                End If
            Next LI
            .EndUpdate()
        End With
        Dim soma As Double = 0

        ' The count is read after deduplication, so three rows where two share a name give
        ' "Quantidade de pontos: 2" once Eliminar has run first.
        soma = pontoauricular.Items.Count
        quanttrat.Text = "Quantidade de pontos: " & soma

    End Sub
    ''' <summary>
    ''' Removes every selected row from the given ListView. Any exception raised while removing is
    ''' caught and reported with a message box instead of propagating.
    ''' </summary>
    Public Sub RemoveSelectedListViewItems(ByRef lvwView As ListView)
        Dim LI As ListViewItem
        Try
            With lvwView
                .BeginUpdate()

                For Each LI In .Items
                    If LI.Selected Then
                        .Items.Remove(LI)
                    End If
                Next

                .EndUpdate()
            End With
        Catch exc As Exception

            MessageBox.Show("Error while removing items.", "Remove Items", MessageBoxButtons.OK)

        End Try
    End Sub
    ''' <summary>
    ''' Joins the selected rows' values from one column, one per line. Column 0 reads the item text
    ''' and higher columns read the matching subitem.
    ''' </summary>
    Public Function GetSelectedColumnItemsInListView(ByRef lvwView As ListView, ByVal Column As Byte) As String
        Dim indx As ListViewItem
        Dim RetVal As String = ""
        Dim strVal As String = ""

        ' Column is a Byte, so it is never negative; a value past the last column skips
        ' everything, and the function returns Nothing.
        If Column <= lvwView.Columns.Count - 1 Then
            Try
                With lvwView
                    For Each indx In .SelectedItems
                        If Column = 0 Then
                            RetVal = indx.Text
                            strVal = strVal & RetVal & vbCrLf
                        Else
                            RetVal = indx.SubItems(Column).Text
                            strVal = strVal & RetVal & vbCrLf
                        End If
                    Next
                End With

                ' Example: two selected rows with "8" and "3" build "8" & vbCrLf & "3" & vbCrLf.
                ' Cutting the last two characters drops the trailing vbCrLf, leaving "8", a line
                ' break and "3". With no selection the string stays empty and Nothing is returned.
                If strVal.Length > 0 Then
                    strVal = strVal.Substring(0, Len(strVal) - 2)
                    Return strVal
                End If

            Catch exc As Exception
                ' A failure while reading, such as a row lacking that subitem, also yields Nothing
                ' rather than a partial string.
                Return Nothing
            End Try
        End If

    End Function

    ''' <summary>
    ''' Unchecking raises this event too, but only the transition to checked adds a row; the row
    ''' stays listed when the button is cleared.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            ' Items.Add returns the new row, stored in Iit so the point number can be appended as
            ' its second column.
            Iit = pontoauricular.Items.Add("Shen men")
            Iit.SubItems.Add("8")
            ' Checking this button again after the point is already listed adds a second "Shen
            ' men" row; this call removes the newer row and keeps the original.
            Eliminar(pontoauricular)
            ' Restriping comes last because Eliminar may have shifted row indices, which decide
            ' each row's colour.
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            ' Same sequence as the other point handlers: add, deduplicate, then restripe and
            ' recount.
            Iit = pontoauricular.Items.Add("Pelve")
            Iit.SubItems.Add("3")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        If RadioButton19.Checked = True Then
            Iit = pontoauricular.Items.Add("Útero")
            Iit.SubItems.Add("19")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        If RadioButton12.Checked = True Then
            Iit = pontoauricular.Items.Add("Alergia")
            Iit.SubItems.Add("12")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Names are compared as whole text, so each numbered point here and below counts separately
    ''' even when names are similar.
    ''' </summary>
    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        If RadioButton21.Checked = True Then
            Iit = pontoauricular.Items.Add("Calcanhar")
            Iit.SubItems.Add("21")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton37.CheckedChanged
        If RadioButton37.Checked = True Then
            Iit = pontoauricular.Items.Add("Diafragma")
            Iit.SubItems.Add("37")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton36.CheckedChanged
        If RadioButton36.Checked = True Then
            Iit = pontoauricular.Items.Add("Anus")
            Iit.SubItems.Add("36")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            Iit = pontoauricular.Items.Add("Genitais externos")
            Iit.SubItems.Add("6")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            Iit = pontoauricular.Items.Add("Yang do fígado 1")
            Iit.SubItems.Add("13")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            Iit = pontoauricular.Items.Add("Tubérculo de Darwin")
            Iit.SubItems.Add("14")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked = True Then
            Iit = pontoauricular.Items.Add("Yang do fígado 2")
            Iit.SubItems.Add("15")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        If RadioButton16.Checked = True Then
            ' "Hélix 1" to "Hélix 4" have distinct text, so all four can be listed together.
            Iit = pontoauricular.Items.Add("Hélix 1")
            Iit.SubItems.Add("16")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked = True Then
            Iit = pontoauricular.Items.Add("Hélix 2")
            Iit.SubItems.Add("17")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        If RadioButton18.Checked = True Then
            Iit = pontoauricular.Items.Add("Hélix 3")
            Iit.SubItems.Add("18")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton65_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton65.CheckedChanged
        If RadioButton65.Checked = True Then
            Iit = pontoauricular.Items.Add("Hélix 4")
            Iit.SubItems.Add("65")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' One of four handlers for "Linha do câncer" rows numbered 79 to 82, each of which checks the
    ''' other three buttons.
    ''' </summary>
    Private Sub RadioButton79_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton79.CheckedChanged
        If RadioButton79.Checked = True Then
            Iit = pontoauricular.Items.Add("Linha do câncer")
            Iit.SubItems.Add("79")
            ' Setting Checked raises that button's CheckedChanged only if its state changes. Each
            ' such handler adds its own same-named row and tries to check the rest, so the calls
            ' nest.
            RadioButton80.Checked = True
            RadioButton81.Checked = True
            RadioButton82.Checked = True
            ' All four rows share one name, so deduplication keeps only the first one added, here
            ' the one numbered 79 unless a same-named row was already listed.
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the handler for 79. When this button is checked first, its row numbered 80 is the
    ''' one kept after deduplication.
    ''' </summary>
    Private Sub RadioButton80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton80.CheckedChanged
        If RadioButton80.Checked = True Then
            Iit = pontoauricular.Items.Add("Linha do câncer")
            Iit.SubItems.Add("80")
            RadioButton79.Checked = True
            RadioButton81.Checked = True
            RadioButton82.Checked = True
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Same cascade as the handlers for 79 and 80; buttons already checked raise no event, which
    ''' ends the nesting.
    ''' </summary>
    Private Sub RadioButton81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton81.CheckedChanged
        If RadioButton81.Checked = True Then
            Iit = pontoauricular.Items.Add("Linha do câncer")
            Iit.SubItems.Add("81")
            RadioButton80.Checked = True
            RadioButton79.Checked = True
            RadioButton82.Checked = True
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Last of the four "Linha do câncer" handlers, with the same cascade and the same single
    ''' surviving row.
    ''' </summary>
    Private Sub RadioButton82_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton82.CheckedChanged
        If RadioButton82.Checked = True Then
            Iit = pontoauricular.Items.Add("Linha do câncer")
            Iit.SubItems.Add("82")
            RadioButton80.Checked = True
            RadioButton81.Checked = True
            RadioButton79.Checked = True
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Handlers from here to the end follow the plain pattern again and check no other buttons.
    ''' </summary>
    Private Sub RadioButton77_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton77.CheckedChanged
        If RadioButton77.Checked = True Then
            Iit = pontoauricular.Items.Add("Amígdala")
            Iit.SubItems.Add("77")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton64.CheckedChanged
        If RadioButton64.Checked = True Then
            Iit = pontoauricular.Items.Add("Analgesia dentária 2")
            Iit.SubItems.Add("64")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Listed with number 63 and kept apart from "Analgesia dentária 2" because their names differ.
    ''' </summary>
    Private Sub RadioButton63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton63.CheckedChanged
        If RadioButton63.Checked = True Then
            Iit = pontoauricular.Items.Add("Analgesia dentária 1")
            Iit.SubItems.Add("63")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub
End Class
