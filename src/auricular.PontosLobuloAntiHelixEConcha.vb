' Records the auricular points chosen on this form. Each radio button's CheckedChanged handler
' adds a row to the pontoauricular ListView with a point label as its text and, in the second
' column, the same number that ends the button's name. After each add, the handler passes the list
' first to Eliminar and then to ColorStripeListViewRowsBackColor with White and Orange, so both
' calls see the new row. The field Iit is shared by every handler and is overwritten by each one.
' RadioButton85 and RadioButton59 also set each other's Checked property, so one choice there can
' add two rows, and the form's Activated, Click and Disposed events each call LimparClipboard.
Partial Public Class auricular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged is raised both when a button gains its check and when it loses it. The If
    ''' lets only the newly checked button add a row; a button that loses its check at the same
    ''' moment runs its own handler but adds nothing.
    ''' </summary>
    Private Sub RadioButton76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton76.CheckedChanged
        ' Checking a button that is already checked raises no CheckedChanged, so clicking the same
        ' point twice in a row adds one row, not two.
        If RadioButton76.Checked = True Then
            ' Items.Add returns the new ListViewItem. Keeping it in Iit lets the next line attach
            ' the point number to this row rather than to one added earlier.
            Iit = pontoauricular.Items.Add("Olho")
            ' A subitem shows in the list's second column, because SubItems(0) is the row's own
            ' text. Here the value is 76, matching the button's name, and every handler in this
            ' file follows that pattern.
            Iit.SubItems.Add("76")
            ' Eliminar is called only after the row is already in the list, so it receives the
            ' list including the row just added.
            Eliminar(pontoauricular)
            ' The colouring call comes after Eliminar, so it acts on the list in the state
            ' Eliminar leaves it.
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' This handler repeats the sequence above for label Face and number 78. A new point needs a
    ''' copy of this block with its own label and number, plus a Handles clause naming its button.
    ''' </summary>
    Private Sub RadioButton78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton78.CheckedChanged
        If RadioButton78.Checked = True Then
            Iit = pontoauricular.Items.Add("Face")
            Iit.SubItems.Add("78")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' The label is stored exactly as written, spaces and case included, as the row's text in the
    ''' first column.
    ''' </summary>
    Private Sub RadioButton74_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton74.CheckedChanged

        If RadioButton74.Checked = True Then
            Iit = pontoauricular.Items.Add("Ouvido interno")
            Iit.SubItems.Add("74")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Each handler reads its own button's Checked rather than sender. When this block is copied,
    ''' the Handles clause and the If must name the same button, or the row is added for the wrong
    ''' event.
    ''' </summary>
    Private Sub RadioButton62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton62.CheckedChanged
        If RadioButton62.Checked = True Then
            Iit = pontoauricular.Items.Add("Bochecha")
            Iit.SubItems.Add("62")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton75_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton75.CheckedChanged

        If RadioButton75.Checked = True Then
            ' Accented labels such as Pálato are added unchanged. Any code that later finds a row
            ' by its text must use the same accented spelling.
            Iit = pontoauricular.Items.Add("Pálato")
            Iit.SubItems.Add("75")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Olho 1 here and Olho 2 in the next handler sit beside plain Olho for button 76. Items.Add
    ''' accepts repeated text, so the suffix keeps these rows apart in the first column, while the
    ''' second column carries 50, 51 or 76.
    ''' </summary>
    Private Sub RadioButton50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton50.CheckedChanged

        If RadioButton50.Checked = True Then
            Iit = pontoauricular.Items.Add("Olho 1")
            Iit.SubItems.Add("50")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Olho 2 pairs with number 51, the number right after Olho 1's 50.
    ''' </summary>
    Private Sub RadioButton51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton51.CheckedChanged

        If RadioButton51.Checked = True Then
            Iit = pontoauricular.Items.Add("Olho 2")
            Iit.SubItems.Add("51")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Iit is shared with every other handler. After the next line it refers to the Temporal row,
    ''' and whatever row it held before is no longer referenced through it.
    ''' </summary>
    Private Sub RadioButton61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton61.CheckedChanged
        If RadioButton61.Checked = True Then
            Iit = pontoauricular.Items.Add("Temporal")
            Iit.SubItems.Add("61")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton60.CheckedChanged

        If RadioButton60.Checked = True Then
            Iit = pontoauricular.Items.Add("Frontal")
            Iit.SubItems.Add("60")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Rows appear in the order the buttons are checked, not in the order of these handlers or of
    ''' their numbers. For example, checking 58 and then 4 gives Occipital first and Seios second.
    ''' </summary>
    Private Sub RadioButton58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton58.CheckedChanged
        If RadioButton58.Checked = True Then
            Iit = pontoauricular.Items.Add("Occipital")
            Iit.SubItems.Add("58")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Like every handler here, this one adds a row unconditionally once its button is checked.
    ''' Checking Hipotálamo, then another point, then Hipotálamo again leaves two Hipotálamo rows
    ''' before Eliminar runs.
    ''' </summary>
    Private Sub RadioButton52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton52.CheckedChanged
        If RadioButton52.Checked = True Then
            Iit = pontoauricular.Items.Add("Hipotálamo")
            Iit.SubItems.Add("52")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton53.CheckedChanged

        If RadioButton53.Checked = True Then
            Iit = pontoauricular.Items.Add("Tálamo")
            Iit.SubItems.Add("53")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' The number is added as the text "54", not as an integer, so the second column holds strings.
    ''' </summary>
    Private Sub RadioButton54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton54.CheckedChanged

        If RadioButton54.Checked = True Then
            Iit = pontoauricular.Items.Add("Cérebro")
            Iit.SubItems.Add("54")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton73_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton73.CheckedChanged

        If RadioButton73.Checked = True Then
            Iit = pontoauricular.Items.Add("Tronco cerebral")
            Iit.SubItems.Add("73")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub


    ''' <summary>
    ''' Cervicais carries 56 and Vértebra torácica below carries 55. The numbers follow the button
    ''' names, not any order of labels in this file.
    ''' </summary>
    Private Sub RadioButton56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton56.CheckedChanged
        If RadioButton56.Checked = True Then
            Iit = pontoauricular.Items.Add("Cervicais")
            Iit.SubItems.Add("56")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton57.CheckedChanged
        If RadioButton57.Checked = True Then
            Iit = pontoauricular.Items.Add("Escápula")
            Iit.SubItems.Add("57")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Single-digit numbers such as 4 are stored as the text "4" with no padding, so values in the
    ''' second column are one or two characters long.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            Iit = pontoauricular.Items.Add("Seios")
            Iit.SubItems.Add("4")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Clavícula uses number 7. Across this file the numbers run from 1 to 86 with gaps, so a
    ''' number's absence here means this file adds no row for it.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            Iit = pontoauricular.Items.Add("Clavícula")
            Iit.SubItems.Add("7")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' The label is singular, Vértebra torácica, while buttons 34 and 35 use the plural Vértebras
    ''' lombares. A lookup by text has to match each exact form.
    ''' </summary>
    Private Sub RadioButton55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton55.CheckedChanged
        If RadioButton55.Checked = True Then
            Iit = pontoauricular.Items.Add("Vértebra torácica")
            Iit.SubItems.Add("55")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Plain Abdome carries 33, and Abdome 1 further down carries 29. The rows share a stem and are
    ''' told apart by the suffix and the number.
    ''' </summary>
    Private Sub RadioButton33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged
        If RadioButton33.Checked = True Then
            Iit = pontoauricular.Items.Add("Abdome")
            Iit.SubItems.Add("33")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged
        If RadioButton32.Checked = True Then
            Iit = pontoauricular.Items.Add("Ombro")
            Iit.SubItems.Add("32")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub


    ''' <summary>
    ''' Vértebras lombares 1 and 2 carry 34 and 35, so here the suffix order and the number order
    ''' agree.
    ''' </summary>
    Private Sub RadioButton34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton34.CheckedChanged
        If RadioButton34.Checked = True Then
            Iit = pontoauricular.Items.Add("Vértebras lombares 1")
            Iit.SubItems.Add("34")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged
        If RadioButton35.Checked = True Then
            Iit = pontoauricular.Items.Add("Vértebras lombares 2")
            Iit.SubItems.Add("35")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Abdome 1 is number 29, which is lower than plain Abdome's 33. The suffix does not imply a
    ''' larger number.
    ''' </summary>
    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        If RadioButton29.Checked = True Then
            Iit = pontoauricular.Items.Add("Abdome 1")
            Iit.SubItems.Add("29")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged
        If RadioButton28.Checked = True Then
            Iit = pontoauricular.Items.Add("Cotovelo")
            Iit.SubItems.Add("28")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged
        If RadioButton26.Checked = True Then
            Iit = pontoauricular.Items.Add("Área lombar")
            Iit.SubItems.Add("26")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        If RadioButton30.Checked = True Then
            Iit = pontoauricular.Items.Add("Nádegas")
            Iit.SubItems.Add("30")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' The slash in Isquiático/ciático is part of one text value and forms a single row, not two.
    ''' </summary>
    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        If RadioButton31.Checked = True Then
            Iit = pontoauricular.Items.Add("Isquiático/ciático")
            Iit.SubItems.Add("31")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged
        If RadioButton27.Checked = True Then
            Iit = pontoauricular.Items.Add("Simpático")
            Iit.SubItems.Add("27")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    ''' <summary>
    ''' Joelho 1 carries 25 while Joelho 2 below carries 22, so the suffixes rise as the numbers
    ''' fall. Match a label to its number through its handler, not by sequence.
    ''' </summary>
    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged
        If RadioButton25.Checked = True Then
            Iit = pontoauricular.Items.Add("Joelho 1")
            Iit.SubItems.Add("25")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        If RadioButton24.Checked = True Then
            Iit = pontoauricular.Items.Add("Punho")
            Iit.SubItems.Add("24")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        If RadioButton22.Checked = True Then
            Iit = pontoauricular.Items.Add("Joelho 2")
            Iit.SubItems.Add("22")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        If RadioButton23.Checked = True Then
            Iit = pontoauricular.Items.Add("Dedos da mão")
            Iit.SubItems.Add("23")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If

    End Sub

    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        If RadioButton20.Checked = True Then
            Iit = pontoauricular.Items.Add("Tornozelo")
            Iit.SubItems.Add("20")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Hipotensor (5) and Hipotensão (49) below differ only in their endings. They are separate
    ''' points, and the second column keeps their rows distinct.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            Iit = pontoauricular.Items.Add("Hipotensor")
            Iit.SubItems.Add("5")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton49.CheckedChanged
        If RadioButton49.Checked = True Then
            Iit = pontoauricular.Items.Add("Hipotensão")
            Iit.SubItems.Add("49")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton48.CheckedChanged
        If RadioButton48.Checked = True Then
            Iit = pontoauricular.Items.Add("Fome")
            Iit.SubItems.Add("48")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton47.CheckedChanged
        If RadioButton47.Checked = True Then
            Iit = pontoauricular.Items.Add("Nariz interno")
            Iit.SubItems.Add("47")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton46.CheckedChanged
        If RadioButton46.Checked = True Then
            Iit = pontoauricular.Items.Add("Nariz externo")
            Iit.SubItems.Add("46")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Faringe e laringe is one label with one number, 45, so it forms a single row.
    ''' </summary>
    Private Sub RadioButton45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton45.CheckedChanged
        If RadioButton45.Checked = True Then
            Iit = pontoauricular.Items.Add("Faringe e laringe")
            Iit.SubItems.Add("45")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton44.CheckedChanged
        If RadioButton44.Checked = True Then
            Iit = pontoauricular.Items.Add("Sede")
            Iit.SubItems.Add("44")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton43.CheckedChanged
        If RadioButton43.Checked = True Then
            Iit = pontoauricular.Items.Add("Tireóide")
            Iit.SubItems.Add("43")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub


    ''' <summary>
    ''' Orelha externa takes 42, next to Tireóide's 43 above. Neighbouring numbers here belong to
    ''' unrelated labels.
    ''' </summary>
    Private Sub RadioButton42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton42.CheckedChanged
        If RadioButton42.Checked = True Then
            Iit = pontoauricular.Items.Add("Orelha externa")
            Iit.SubItems.Add("42")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton72_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton72.CheckedChanged
        If RadioButton72.Checked = True Then
            Iit = pontoauricular.Items.Add("Endócrino")
            Iit.SubItems.Add("72")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton71_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton71.CheckedChanged
        If RadioButton71.Checked = True Then
            Iit = pontoauricular.Items.Add("Triplo aquecedor")
            Iit.SubItems.Add("71")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton70_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton70.CheckedChanged
        If RadioButton70.Checked = True Then
            Iit = pontoauricular.Items.Add("Brônquios")
            Iit.SubItems.Add("70")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Coração carries 83. It sits between Brônquios (70) and Boca (68) in this file, so handler
    ''' order says nothing about numbers.
    ''' </summary>
    Private Sub RadioButton83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton83.CheckedChanged
        If RadioButton83.Checked = True Then
            Iit = pontoauricular.Items.Add("Coração")
            Iit.SubItems.Add("83")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton68_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton68.CheckedChanged
        If RadioButton68.Checked = True Then
            Iit = pontoauricular.Items.Add("Boca")
            Iit.SubItems.Add("68")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton69_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton69.CheckedChanged
        If RadioButton69.Checked = True Then
            Iit = pontoauricular.Items.Add("Esôfago")
            Iit.SubItems.Add("69")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' RadioButton85 and RadioButton59 are linked: each handler also sets the other button's
    ''' Checked property, so one click can add both lung rows.
    ''' </summary>
    Private Sub RadioButton85_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton85.CheckedChanged
        If RadioButton85.Checked = True Then
            Iit = pontoauricular.Items.Add("Pulmão 1")
            Iit.SubItems.Add("85")
            ' When RadioButton59 was unchecked, this assignment raises its CheckedChanged at once.
            ' Its handler adds Pulmão 2 with 59 and runs its own Eliminar and colouring before
            ' this handler reaches the calls below, and Iit is left pointing at the Pulmão 2 row.
            RadioButton59.Checked = True
            ' By this point, in the example above, the list ends with Pulmão 1 (85) followed by
            ' Pulmão 2 (59), so Eliminar here sees both rows.
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' This mirrors RadioButton85. When RadioButton85 was unchecked, checking this button adds
    ''' Pulmão 2 first and then, through the nested handler, Pulmão 1.
    ''' </summary>
    Private Sub RadioButton59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton59.CheckedChanged
        If RadioButton59.Checked = True Then
            Iit = pontoauricular.Items.Add("Pulmão 2")
            Iit.SubItems.Add("59")
            ' Changing RadioButton85.Checked raises that button's handler before the next line
            ' runs, so the nested Eliminar and colouring run before the ones in this handler.
            RadioButton85.Checked = True
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton39.CheckedChanged
        If RadioButton39.Checked = True Then
            Iit = pontoauricular.Items.Add("Vago")
            Iit.SubItems.Add("39")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton67_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton67.CheckedChanged
        If RadioButton67.Checked = True Then
            Iit = pontoauricular.Items.Add("Baço")
            Iit.SubItems.Add("67")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton38.CheckedChanged
        If RadioButton38.Checked = True Then
            Iit = pontoauricular.Items.Add("Estômago")
            Iit.SubItems.Add("38")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Fígado carries 9, a single digit stored as the text "9", like 1, 2, 4, 5 and 7 elsewhere in
    ''' this file.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            Iit = pontoauricular.Items.Add("Fígado")
            Iit.SubItems.Add("9")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' This label names two structures, with side markers in parentheses, but the handler adds one
    ''' row with one number, 2.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Iit = pontoauricular.Items.Add("Pâncreas (E), vesícula biliar (D)")
            Iit.SubItems.Add("2")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If RadioButton10.Checked = True Then
            Iit = pontoauricular.Items.Add("Intestino delgado")
            Iit.SubItems.Add("10")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        If RadioButton11.Checked = True Then
            Iit = pontoauricular.Items.Add("Ceco")
            Iit.SubItems.Add("11")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton66_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton66.CheckedChanged
        If RadioButton66.Checked = True Then
            Iit = pontoauricular.Items.Add("Intestino grosso")
            Iit.SubItems.Add("66")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Rim has the lowest number in this file, 1. Ureter below has the highest, 86.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Iit = pontoauricular.Items.Add("Rim")
            Iit.SubItems.Add("1")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton86_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton86.CheckedChanged
        If RadioButton86.Checked = True Then
            Iit = pontoauricular.Items.Add("Ureter")
            Iit.SubItems.Add("86")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Bexiga (41) and Próstata (40) below follow the same add, Eliminar, colour sequence as every
    ''' other single-row handler.
    ''' </summary>
    Private Sub RadioButton41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton41.CheckedChanged
        If RadioButton41.Checked = True Then
            Iit = pontoauricular.Items.Add("Bexiga")
            Iit.SubItems.Add("41")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    Private Sub RadioButton40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton40.CheckedChanged
        If RadioButton40.Checked = True Then
            Iit = pontoauricular.Items.Add("Próstata")
            Iit.SubItems.Add("40")
            Eliminar(pontoauricular)
            ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        End If
    End Sub

    ''' <summary>
    ''' Activated is raised each time the form gains focus, including when it is first shown, so
    ''' this call repeats on every switch back to the window.
    ''' </summary>
    Private Sub auricular_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Clipboard.Clear must run on an STA thread. LimparClipboard leaves the clipboard as it is
        ' when another process has it open at that moment.
        LimparClipboard()
    End Sub


    ''' <summary>
    ''' Form.Click is raised for clicks on the form's own surface, not on its child controls, so
    ''' clicking a radio button or the list does not reach this call.
    ''' </summary>
    Private Sub auricular_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        LimparClipboard()
    End Sub


    ''' <summary>
    ''' Disposed is raised after the form has been disposed, so this call runs with the form's
    ''' controls already disposed.
    ''' </summary>
    Private Sub auricular_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        LimparClipboard()
    End Sub

End Class
