Partial Public Class auricular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the selected point from the pontoauricular list and clears its marker on the ear
    ''' chart. The markers are radio buttons, which the user cannot untick by clicking, so setting
    ''' Checked to False here is the only way this form turns a marker off.
    ''' </summary>
    Private Sub CloudStartMenuButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'deselecionador
        'this part of the code is  used to remove this point from listview. see below how to do it..


        Dim columnIndex As String = "0"


        ' Each test reads the text of the first column ("0") of the selected row and compares it
        ' with a point name. The name must match the list text exactly, accents and spacing
        ' included. If the text matches no branch, the row is still removed below, but its marker
        ' stays checked. The tests are separate Ifs, not ElseIf, so every one runs. If a name
        ' appears in more than one test, each matching branch clears its radio button.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Alergia") Then
            ' The name-to-button pairs in this method are the same, in the same order, as those in
            ' KryptonButton2_Click. Adding or renaming a point therefore means changing both, or
            ' one of the two ways of removing a row would leave that point's marker lit.
            RadioButton12.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Útero") Then
            RadioButton19.Checked = False
        End If

        ' columnIndex is already a String, so columnIndex.ToString() returns "0" on every call and
        ' each test queries the same column. Pelve pairs with RadioButton3 even though its
        ' neighbours here clear RadioButton19 and RadioButton8.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Pelve") Then
            RadioButton3.Checked = False
        End If

        ' In "Shen men" only the first word is capitalised. Unless Option Compare Text is in
        ' effect, = compares case-sensitively, so "Shen Men" in the list would skip this test.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Shen men") Then
            RadioButton8.Checked = False
        End If
        ' Calcanhar is tested twice in this method, here and again after Tornozelo, and both tests
        ' clear RadioButton21. On a match both branches run, and the second assigns False to a
        ' button that is already off, which raises no further CheckedChanged.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Calcanhar") Then
            RadioButton21.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Yang do fígado 1") Then
            RadioButton13.Checked = False
        End If

        ' Yang do fígado 2 clears RadioButton15, not 14. RadioButton14 belongs to Tubérculo de
        ' Darwin just below.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Yang do fígado 2") Then
            RadioButton15.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Tubérculo de Darwin") Then
            RadioButton14.Checked = False
        End If

        ' The first three Hélix points clear RadioButton16 to 18 in order. Hélix 4, much further
        ' down, clears RadioButton65 instead.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Hélix 1") Then
            RadioButton16.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Hélix 2") Then
            RadioButton17.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Hélix 3") Then
            RadioButton18.Checked = False
        End If

        ' This one list entry stands for four markers on the chart, so all four are cleared
        ' together. If a marker is added to this line, it must be unchecked here too, or it will
        ' stay lit after the entry is gone.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Linha do câncer") Then
            ' Once the name matches, the four assignments run with no further condition. A line
            ' with only some of its markers lit still ends fully cleared, and a button that is
            ' already off stays off.
            RadioButton79.Checked = False
            RadioButton80.Checked = False
            RadioButton81.Checked = False
            RadioButton82.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Genitais externos") Then
            RadioButton6.Checked = False
        End If

        ' Anus is written without any accent, and the list text must match it character for
        ' character.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Anus") Then
            RadioButton36.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Diafragma") Then
            RadioButton37.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Ureter") Then
            ' Each branch only ever sets a button to False. Reordering the tests, or inserting a
            ' new one anywhere before the removal call, does not change which markers end up off.
            RadioButton86.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Orelha externa") Then
            RadioButton42.Checked = False
        End If

        ' "Tireóide" keeps the accented ó. "Tireoide" would differ by one character and match none
        ' of the tests.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Tireóide") Then
            RadioButton43.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Sede") Then
            RadioButton44.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Faringe e laringe") Then
            RadioButton45.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Nariz externo") Then
            RadioButton46.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Nariz interno") Then
            RadioButton47.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Fome") Then
            RadioButton48.Checked = False
        End If

        ' Hipotensão clears RadioButton49, while Hipotensor, tested near the end, clears
        ' RadioButton5. Whole-string equality keeps the two apart even though they share a stem.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Hipotensão") Then
            RadioButton49.Checked = False
        End If

        ' There are three eye entries: "Olho 1", "Olho 2" and plain "Olho". A selected "Olho 2"
        ' clears RadioButton51 only, because "Olho 2" is not equal to "Olho" and the RadioButton76
        ' test fails.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Olho 1") Then
            RadioButton50.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Olho 2") Then
            RadioButton51.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Analgesia dentária 1") Then
            RadioButton63.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Analgesia dentária 2") Then
            RadioButton64.Checked = False
        End If

        ' "Pálato" is written with an á in the first syllable, and the list entry must carry the
        ' same accent.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Pálato") Then
            RadioButton75.Checked = False
        End If


        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Olho") Then
            RadioButton76.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Amígdala") Then
            RadioButton77.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Hélix 4") Then
            RadioButton65.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Face") Then
            RadioButton78.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Ouvido interno") Then
            RadioButton74.Checked = False
        End If


        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Bochecha") Then
            RadioButton62.Checked = False
        End If

        ' "Hipotálamo" contains "tálamo" but is not equal to "Tálamo". Removing a Hipotálamo row
        ' clears RadioButton52 and leaves RadioButton53 as it was.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Hipotálamo") Then
            RadioButton52.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Tálamo") Then
            RadioButton53.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Cérebro") Then
            RadioButton54.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Tronco cerebral") Then
            RadioButton73.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Frontal") Then
            RadioButton60.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Temporal") Then
            RadioButton61.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Occipital") Then
            RadioButton58.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Escápula") Then
            RadioButton57.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Cervicais") Then
            RadioButton56.Checked = False
        End If

        ' The literal is the plural "Seios", so a list entry reading "Seio" matches nothing and
        ' RadioButton4 stays checked.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Seios") Then
            RadioButton4.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Clavícula") Then
            RadioButton7.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Ombro") Then
            RadioButton32.Checked = False
        End If

        ' Plain "Abdome" clears RadioButton33, and "Abdome 1", a few tests later, clears
        ' RadioButton29. Neither text equals the other, so each row clears only its own marker.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Abdome") Then
            RadioButton33.Checked = False
        End If

        ' The lumbar literals are plural with a trailing digit. The thoracic one at the end is the
        ' singular "Vértebra torácica", and each must keep its own form to match.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Vértebras lombares 1") Then
            RadioButton34.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Vértebras lombares 2") Then
            RadioButton35.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Cotovelo") Then
            RadioButton28.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Abdome 1") Then
            RadioButton29.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Área lombar") Then
            RadioButton26.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Nádegas") Then
            RadioButton30.Checked = False
        End If

        ' "Isquiático/ciático" is one literal. The slash and both words belong to a single list
        ' entry, which clears RadioButton31 alone.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Isquiático/ciático") Then
            RadioButton31.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Simpático") Then
            RadioButton27.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Joelho 1") Then
            RadioButton25.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Punho") Then
            RadioButton24.Checked = False
        End If

        ' "Dedos da mão" needs the tilde on "mão". Without it the row is removed and RadioButton23
        ' stays checked.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Dedos da mão") Then
            RadioButton23.Checked = False
        End If

        ' Joelho 2 clears RadioButton22, while Joelho 1 above clears RadioButton25, so the digit
        ' runs opposite to the button numbers.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Joelho 2") Then
            RadioButton22.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Tornozelo") Then
            RadioButton20.Checked = False
        End If

        ' This is the second Calcanhar test, tied to the same RadioButton21 as the first. The
        ' outcome for that button is the same whether one of these tests matches or both do.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Calcanhar") Then
            RadioButton21.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Hipotensor") Then
            RadioButton5.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Intestino grosso") Then
            RadioButton66.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Ceco") Then
            RadioButton11.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Intestino delgado") Then
            RadioButton10.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Próstata") Then
            RadioButton40.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Bexiga") Then
            RadioButton41.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Rim") Then
            RadioButton1.Checked = False
        End If

        ' The whole text, including the comma and both parenthesised letters, must match.
        ' "Pâncreas" alone would leave RadioButton2 checked.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Pâncreas (E), vesícula biliar (D)") Then
            RadioButton2.Checked = False
        End If

        ' "Fígado" stands alone here. The Yang do fígado entries contain the word but are not
        ' equal to it, so they never clear RadioButton9.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Fígado") Then
            RadioButton9.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Baço") Then
            RadioButton67.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Vago") Then
            RadioButton39.Checked = False
        End If

        ' Estômago and Esôfago, in the next test, both use the circumflex ô. An entry written with
        ' a different accent or none matches neither.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Estômago") Then
            RadioButton38.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Esôfago") Then
            RadioButton69.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Boca") Then
            RadioButton68.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Brônquios") Then
            RadioButton70.Checked = False
        End If

        ' "Coração" needs both the ç and the ã to clear RadioButton83.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Coração") Then
            RadioButton83.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Triplo aquecedor") Then
            RadioButton71.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Endócrino") Then
            RadioButton72.Checked = False
        End If

        ' Pulmão 1 clears RadioButton85, while Pulmão 2 clears RadioButton59. The digit in a name
        ' gives no clue to its button.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Pulmão 1") Then
            RadioButton85.Checked = False
        End If

        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Pulmão 2") Then
            RadioButton59.Checked = False
        End If

        ' This is the last test, and its literal is the singular "Vértebra torácica". An entry
        ' written in the plural, as the lumbar ones are, would not clear RadioButton55.
        If (Me.GetSelectedColumnItemsInListView(pontoauricular, columnIndex.ToString()) = "Vértebra torácica") Then
            RadioButton55.Checked = False
        End If

        ' This must come after all the checks above. They read the current selection, and once the
        ' row is removed there is nothing selected to compare, so no marker could be cleared.
        Me.RemoveSelectedListViewItems(pontoauricular)

        ' Removing a row shifts every row below it up by one, so the white and orange stripes are
        ' recomputed over the whole list. Otherwise two rows of the same colour could end up next
        ' to each other.
        Me.ColorStripeListViewRowsBackColor( _
            pontoauricular, _
            Color.White, _
            Color.Orange)

    End Sub

End Class
