Imports System.Data.SqlClient
Imports CloudToolkitN6.BuscaRegistros

Partial Public Class auricular
    Inherits System.Windows.Forms.Form

#Region "Adicionar, Remover ListView Items"
    ''' <summary>
    ''' Handles the remove button. It first clears the chart radio buttons whose point name matches
    ''' the value read from the list, then removes the selected entries and re-stripes the rows. A
    ''' selected entry whose text matches none of the names below is still removed, but its chart
    ''' mark stays set.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        ' The column is passed to the lookup as the string "0". Item.ToString gives back that same
        ' string, so every lookup below uses identical arguments.
        Dim Item As String = "0"

        ' Each block repeats the same lookup and tests it against one point name. The list is not
        ' changed until RemoveSelectedListViewItems runs, so every lookup sees the same entries.
        ' The test compares the whole string, so "Hélix 1" does not match "Hélix 10". Each
        ' literal, accents included, must be written exactly as the text put into the list.
        Dim Alergia As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' VB's = operator on strings is case-sensitive unless Option Compare Text is in effect.
        ' This test and every one below it work that way, so a row reading "alergia" would be
        ' removed without clearing RadioButton12.
        If Alergia = "Alergia" Then
            ' Setting Checked to False raises CheckedChanged only when the button was checked. Any
            ' handler wired to these buttons therefore runs during removal, before the list
            ' entries are gone.
            Me.RadioButton12.Checked = False
        End If

        ' Clearing a radio button leaves its siblings alone. WinForms unchecks the other buttons
        ' in a container only when one of them becomes checked, so setting RadioButton19 to False
        ' here changes no other marker on the chart.
        Dim Utero As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Utero = "Útero" Then
            Me.RadioButton19.Checked = False
        End If

        ' Button numbers follow no order tied to the names. Útero clears RadioButton19, while the
        ' next point, Pelve, clears RadioButton3. Read each pair from its own block rather than
        ' guessing it from its neighbours.
        Dim Pelve As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Pelve = "Pelve" Then
            Me.RadioButton3.Checked = False
        End If

        ' The literal has a single space and a lower-case "men". A list entry written "ShenMen",
        ' or "Shen Men" under binary comparison, matches nothing here and leaves RadioButton8
        ' checked.
        Dim ShenMen As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If ShenMen = "Shen men" Then
            Me.RadioButton8.Checked = False
        End If

        ' This is the first of two Calcanhar blocks, and the second, near the end, clears the same
        ' RadioButton21. When the entry matches, this block turns the button off. The later block
        ' then assigns False to a button that is already off, which changes nothing and raises no
        ' second CheckedChanged.
        Dim Calcanhar As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Calcanhar = "Calcanhar" Then
            Me.RadioButton21.Checked = False
        End If

        Dim Yang1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Yang1 = "Yang do fígado 1" Then
            Me.RadioButton13.Checked = False
        End If

        ' The two Yang do fígado points clear RadioButton13 and RadioButton15. RadioButton14,
        ' which lies between them by number, belongs to Tubérculo de Darwin in the next block.
        Dim Yang2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Yang2 = "Yang do fígado 2" Then
            Me.RadioButton15.Checked = False
        End If

        Dim Tuber As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' The literal includes a capital D in "Darwin". Under case-sensitive comparison, a list
        ' entry with a lower-case d would fail this test.
        If Tuber = "Tubérculo de Darwin" Then
            Me.RadioButton14.Checked = False
        End If

        ' Hélix 1 to 3 clear RadioButton16, 17 and 18 in sequence. Hélix 4, tested further down,
        ' clears RadioButton65, so the run cannot be extended by counting.
        Dim Helix1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Helix1 = "Hélix 1" Then
            Me.RadioButton16.Checked = False
        End If

        Dim Helix2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Helix2 = "Hélix 2" Then
            Me.RadioButton17.Checked = False
        End If

        Dim Helix3 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Helix3 = "Hélix 3" Then
            Me.RadioButton18.Checked = False
        End If

        Dim LinhaCancer As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' This one list entry stands for four marks on the chart, so all four buttons are cleared
        ' together when it matches.
        If LinhaCancer = "Linha do câncer" Then
            ' All four assignments run whenever the name matches, whatever each button's current
            ' state. A button that is already False stays False, so a line with only some markers
            ' lit still ends fully cleared.
            Me.RadioButton79.Checked = False
            Me.RadioButton80.Checked = False
            Me.RadioButton81.Checked = False
            Me.RadioButton82.Checked = False
        End If

        Dim Genital As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Genital = "Genitais externos" Then
            Me.RadioButton6.Checked = False
        End If

        ' "Anus" carries no accent, unlike most literals here. It matches only a list entry
        ' written the same plain way.
        Dim Anus As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Anus = "Anus" Then
            Me.RadioButton36.Checked = False
        End If

        Dim Diafragma As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Diafragma = "Diafragma" Then
            Me.RadioButton37.Checked = False
        End If

        ' Each block only ever sets a button to False. The order of the blocks therefore does not
        ' decide which markers end up cleared, and a new point can be inserted anywhere above the
        ' removal call with the same result.
        Dim Ureter As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Ureter = "Ureter" Then
            Me.RadioButton86.Checked = False
        End If

        Dim OrelhaExterna As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If OrelhaExterna = "Orelha externa" Then
            Me.RadioButton42.Checked = False
        End If

        ' The literal spells "Tireóide" with an accented ó. An entry reading "Tireoide" differs by
        ' that one character and falls through every test.
        Dim Tireoide As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Tireoide = "Tireóide" Then
            Me.RadioButton43.Checked = False
        End If

        Dim Sede As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Sede = "Sede" Then
            Me.RadioButton44.Checked = False
        End If

        Dim Faringe As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Faringe = "Faringe e laringe" Then
            Me.RadioButton45.Checked = False
        End If

        ' The literal is "Nariz externo", spelled with a z. Only this text decides the match,
        ' whatever the local variable is called, and the internal-nose block that follows works
        ' the same way.
        Dim NarisExterno As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If NarisExterno = "Nariz externo" Then
            Me.RadioButton46.Checked = False
        End If

        Dim NarisInterno As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If NarisInterno = "Nariz interno" Then
            Me.RadioButton47.Checked = False
        End If

        Dim Fome As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Fome = "Fome" Then
            Me.RadioButton48.Checked = False
        End If

        ' Hipotensão here and Hipotensor further down share a stem but clear different buttons,
        ' RadioButton49 and RadioButton5. Because the whole string is compared, removing one never
        ' clears the other's marker.
        Dim Hipotensao As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Hipotensao = "Hipotensão" Then
            Me.RadioButton49.Checked = False
        End If

        ' "Olho 1" and "Olho 2" sit alongside a third entry, plain "Olho", which is tested further
        ' down against RadioButton76. Removing "Olho 1" clears only RadioButton50, because the
        ' text "Olho 1" is longer than "Olho" and fails that later test.
        Dim Olho1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Olho1 = "Olho 1" Then
            Me.RadioButton50.Checked = False
        End If

        Dim Olho2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Olho2 = "Olho 2" Then
            Me.RadioButton51.Checked = False
        End If

        Dim Analgesia1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' The trailing digit is part of the point name. "Analgesia dentária 1" and "Analgesia
        ' dentária 2" are separate entries, each tied to its own button.
        If Analgesia1 = "Analgesia dentária 1" Then
            Me.RadioButton63.Checked = False
        End If

        Dim Analgesia2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Analgesia2 = "Analgesia dentária 2" Then
            Me.RadioButton64.Checked = False
        End If

        Dim Palato As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' The literal carries an accent on the first a, "Pálato". The list entry must be spelled
        ' the same way for RadioButton75 to be cleared.
        If Palato = "Pálato" Then
            Me.RadioButton75.Checked = False
        End If

        ' This is plain "Olho" with no digit. The numbered Olho entries above never reach this
        ' button, and this text never reaches theirs.
        Dim Olho As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Olho = "Olho" Then
            Me.RadioButton76.Checked = False
        End If

        Dim Amigdala As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Amigdala = "Amígdala" Then
            Me.RadioButton77.Checked = False
        End If

        Dim Helix4 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Helix4 = "Hélix 4" Then
            Me.RadioButton65.Checked = False
        End If

        Dim Face As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Face = "Face" Then
            Me.RadioButton78.Checked = False
        End If

        Dim OuvidoInterno As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If OuvidoInterno = "Ouvido interno" Then
            Me.RadioButton74.Checked = False
        End If

        Dim Bochecha As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Bochecha = "Bochecha" Then
            Me.RadioButton62.Checked = False
        End If

        ' "Hipotálamo" ends in "tálamo" but does not equal "Tálamo" in the next block. Removing a
        ' Hipotálamo row clears RadioButton52 and leaves RadioButton53 as it was.
        Dim Hipotalamo As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Hipotalamo = "Hipotálamo" Then
            Me.RadioButton52.Checked = False
        End If

        Dim Talamo As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Talamo = "Tálamo" Then
            Me.RadioButton53.Checked = False
        End If

        Dim Cerebro As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Cerebro = "Cérebro" Then
            Me.RadioButton54.Checked = False
        End If

        Dim Tronco As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Tronco = "Tronco cerebral" Then
            Me.RadioButton73.Checked = False
        End If

        Dim Frontal As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Frontal = "Frontal" Then
            Me.RadioButton60.Checked = False
        End If

        Dim Temporal As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Temporal = "Temporal" Then
            Me.RadioButton61.Checked = False
        End If

        Dim Occipital As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Occipital = "Occipital" Then
            Me.RadioButton58.Checked = False
        End If

        Dim Escapula As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Escapula = "Escápula" Then
            Me.RadioButton57.Checked = False
        End If

        Dim Cervicais As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Cervicais = "Cervicais" Then
            Me.RadioButton56.Checked = False
        End If

        Dim Seio As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' The list text is the plural "Seios". Matching goes by this literal, not by the variable
        ' name.
        If Seio = "Seios" Then
            Me.RadioButton4.Checked = False
        End If

        Dim Clavicula As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Clavicula = "Clavícula" Then
            Me.RadioButton7.Checked = False
        End If

        Dim Ombro As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Ombro = "Ombro" Then
            Me.RadioButton32.Checked = False
        End If

        ' "Abdome" and "Abdome 1", tested a few blocks later, are separate points. Plain Abdome
        ' clears RadioButton33 and Abdome 1 clears RadioButton29, and neither text equals the
        ' other.
        Dim Abdome As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Abdome = "Abdome" Then
            Me.RadioButton33.Checked = False
        End If

        Dim Vertebra1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' The lumbar entries use the plural "Vértebras" plus a digit. The thoracic entry at the
        ' end is the singular "Vértebra torácica", so each literal has to keep its own form.
        If Vertebra1 = "Vértebras lombares 1" Then
            Me.RadioButton34.Checked = False
        End If

        Dim Vertebra2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Vertebra2 = "Vértebras lombares 2" Then
            Me.RadioButton35.Checked = False
        End If

        Dim Cotovelo As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Cotovelo = "Cotovelo" Then
            Me.RadioButton28.Checked = False
        End If

        Dim Abdome1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Abdome1 = "Abdome 1" Then
            Me.RadioButton29.Checked = False
        End If

        Dim AreaLombar As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' "Área lombar" starts with an accented capital Á. An entry beginning with a plain A fails
        ' this comparison and keeps RadioButton26 checked.
        If AreaLombar = "Área lombar" Then
            Me.RadioButton26.Checked = False
        End If

        Dim Nadegas As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Nadegas = "Nádegas" Then
            Me.RadioButton30.Checked = False
        End If

        Dim Isquiatico As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' The slash is part of a single entry's text. One list row covers both names and clears
        ' one button.
        If Isquiatico = "Isquiático/ciático" Then
            Me.RadioButton31.Checked = False
        End If

        Dim Simpatico As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Simpatico = "Simpático" Then
            Me.RadioButton27.Checked = False
        End If

        ' Joelho 1 clears RadioButton25, while Joelho 2, a few blocks later, clears RadioButton22.
        ' The digit in the name runs opposite to the button numbers.
        Dim Joelho1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Joelho1 = "Joelho 1" Then
            Me.RadioButton25.Checked = False
        End If

        Dim Punho As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Punho = "Punho" Then
            Me.RadioButton24.Checked = False
        End If

        ' "Dedos da mão" must include the tilde on "mão". The whole three-word text is compared as
        ' one string.
        Dim Dedos As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Dedos = "Dedos da mão" Then
            Me.RadioButton23.Checked = False
        End If

        Dim Joelho2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Joelho2 = "Joelho 2" Then
            Me.RadioButton22.Checked = False
        End If

        Dim Tornozelo As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Tornozelo = "Tornozelo" Then
            Me.RadioButton20.Checked = False
        End If

        ' This second Calcanhar block is tied to the same RadioButton21 as the first. The outcome
        ' for that button is the same whether one of these blocks runs or both do.
        Dim Calcanhar2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Calcanhar2 = "Calcanhar" Then
            Me.RadioButton21.Checked = False
        End If

        Dim Hipotensor As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' Hipotensor clears RadioButton5. The similar name Hipotensão, tested earlier, clears
        ' RadioButton49.
        If Hipotensor = "Hipotensor" Then
            Me.RadioButton5.Checked = False
        End If

        Dim IntestinoGrosso As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If IntestinoGrosso = "Intestino grosso" Then
            Me.RadioButton66.Checked = False
        End If

        Dim Ceco As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Ceco = "Ceco" Then
            Me.RadioButton11.Checked = False
        End If

        Dim IntestinoDelgado As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If IntestinoDelgado = "Intestino delgado" Then
            Me.RadioButton10.Checked = False
        End If

        Dim Prostata As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Prostata = "Próstata" Then
            Me.RadioButton40.Checked = False
        End If

        Dim Bexiga As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Bexiga = "Bexiga" Then
            Me.RadioButton41.Checked = False
        End If

        Dim Rim As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Rim = "Rim" Then
            Me.RadioButton1.Checked = False
        End If

        Dim Pancreas As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' The full text, including both parenthesised sides, must match. An entry naming only one
        ' of the two organs would leave this button checked.
        If Pancreas = "Pâncreas (E), vesícula biliar (D)" Then
            Me.RadioButton2.Checked = False
        End If

        ' "Fígado" starts with a capital F and stands alone. The Yang do fígado entries contain
        ' the word but are not equal to it, so removing "Yang do fígado 1" leaves RadioButton9
        ' checked.
        Dim Figado As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Figado = "Fígado" Then
            Me.RadioButton9.Checked = False
        End If

        Dim Baco As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Baco = "Baço" Then
            Me.RadioButton67.Checked = False
        End If

        Dim Vago As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Vago = "Vago" Then
            Me.RadioButton39.Checked = False
        End If

        ' Estômago and Esôfago, in the next block, both use the circumflex ô. An entry written
        ' with a different accent or none matches neither.
        Dim Estomago As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Estomago = "Estômago" Then
            Me.RadioButton38.Checked = False
        End If

        Dim Esofago As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Esofago = "Esôfago" Then
            Me.RadioButton69.Checked = False
        End If

        Dim Boca As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Boca = "Boca" Then
            Me.RadioButton68.Checked = False
        End If

        Dim Bronquios As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Bronquios = "Brônquios" Then
            Me.RadioButton70.Checked = False
        End If

        ' "Coração" needs both the ç and the ã to match RadioButton83.
        Dim Coracao As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Coracao = "Coração" Then
            Me.RadioButton83.Checked = False
        End If

        Dim TriploAquecedor As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If TriploAquecedor = "Triplo aquecedor" Then
            Me.RadioButton71.Checked = False
        End If

        Dim Endocrino As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Endocrino = "Endócrino" Then
            Me.RadioButton72.Checked = False
        End If

        Dim Pulmao1 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' Pulmão 1 clears RadioButton85 and Pulmão 2 clears RadioButton59. As elsewhere, the digit
        ' in the name does not track the button number.
        If Pulmao1 = "Pulmão 1" Then
            Me.RadioButton85.Checked = False
        End If

        Dim Pulmao2 As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        If Pulmao2 = "Pulmão 2" Then
            Me.RadioButton59.Checked = False
        End If

        Dim Vertebras As String = Me.GetSelectedColumnItemsInListView(pontoauricular, Item.ToString)
        ' This is the last test. Its literal is the singular "Vértebra torácica", so an entry
        ' written in the plural, as the lumbar ones are, would not clear RadioButton55.
        If Vertebras = "Vértebra torácica" Then
            Me.RadioButton55.Checked = False
        End If

        ' Removal has to come after every comparison above. If it ran first, the lookups would no
        ' longer see the removed entries and their chart marks would stay set.
        Me.RemoveSelectedListViewItems(pontoauricular)

        ' Removing rows shifts the later rows up, which breaks the alternating pattern. The White
        ' and Orange backgrounds are applied again so the remaining rows alternate once more.
        Me.ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
    End Sub
#End Region

End Class
