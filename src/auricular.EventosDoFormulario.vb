' Checks the radio buttons that match the point names already listed in pontoauricular, and calls
' LimparClipboard from handlers on many of the form's own mouse, keyboard, focus, layout, paint
' and closing events. On Load, the list view is first passed to Eliminar and
' ColorStripeListViewRowsBackColor. Each item's first-column text is then trimmed and compared
' with fixed names, and every match sets Checked on one or more radio buttons. The list view and
' the radio buttons are the only state these handlers touch besides that one call, and every
' handler except Load ignores its arguments.
Partial Public Class auricular
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A double click on the form also raises MouseDown, MouseUp, MouseClick and MouseDoubleClick,
    ''' all handled below, so one double click reaches LimparClipboard several times.
    ''' </summary>
    Private Sub auricular_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' DragLeave is raised only when the form has AllowDrop on and a drag operation leaves its
    ''' bounds.
    ''' </summary>
    Private Sub auricular_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DragLeave
        LimparClipboard()
    End Sub

    Private Sub auricular_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Enter
        LimparClipboard()
    End Sub

    Private Sub auricular_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' FormClosing runs first and can be cancelled by any handler setting e.Cancel; only an
    ''' uncancelled close goes on to FormClosed, so a normal close calls LimparClipboard twice.
    ''' </summary>
    Private Sub auricular_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' A form receives GotFocus only when none of its child controls takes the focus, so this
    ''' handler may rarely run while controls are present.
    ''' </summary>
    Private Sub auricular_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Invalidated fires each time any part of the form is marked for repaint, which can happen
    ''' many times a second, and LimparClipboard runs at that rate too.
    ''' </summary>
    Private Sub auricular_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' The form sees key events only while it holds the focus itself or has KeyPreview on;
    ''' PreviewKeyDown, KeyDown, KeyPress and KeyUp together make one character key call
    ''' LimparClipboard up to four times.
    ''' </summary>
    Private Sub auricular_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        LimparClipboard()
    End Sub

    Private Sub auricular_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        LimparClipboard()
    End Sub

    Private Sub auricular_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Layout fires on resize, on adding or removing controls and on PerformLayout, including while
    ''' the form is first built before Load.
    ''' </summary>
    Private Sub auricular_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Matched names only ever turn buttons on, never off, and names that match no test leave every
    ''' button as it was.
    ''' </summary>
    Private Sub auricular_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Eliminar and the striping call run on the list before the scan, so the loop reads the
        ' items as those calls leave them.
        Eliminar(pontoauricular)
        Dim ponto As String
        Dim i As Integer
        ' White and Orange are passed as the two row colors.
        Call ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        i = 0
        ' The upper bound Count - 1 is computed once on entry, so the number of passes is fixed by
        ' the item count at that moment; with an empty list the body never runs.
        For i = 0 To pontoauricular.Items.Count - 1
            ponto = ""
            ' SubItems(0) holds the item's own text. Trim strips leading and trailing spaces, so
            ' an item reading "  Fígado " becomes "Fígado" and checks RadioButton9 below.
            ponto = Trim(pontoauricular.Items(i).SubItems(0).Text)
            ' Every test is a separate If with no ElseIf, so all of them are evaluated for each
            ' item, and a name that appears in two tests triggers both. Where radio buttons share
            ' a container and have AutoCheck on, checking one clears its siblings, so within such
            ' a group only the button for the last matching item stays checked.
            If ponto = "Alergia" Then
                RadioButton12.Checked = True
            End If
            If ponto = "Útero" Then
                RadioButton19.Checked = True
            End If
            If ponto = "Pelve" Then
                RadioButton3.Checked = True
            End If
            If ponto = "Shen men" Then
                RadioButton8.Checked = True
            End If
            If ponto = "Shen men " Then
                MsgBox("2")
                RadioButton8.Checked = True
            End If
            If ponto = "Calcanhar" Then
                RadioButton21.Checked = True
            End If
            If ponto = "Yang do fígado 1" Then
                RadioButton13.Checked = True
            End If
            If ponto = "Yang do fígado 2" Then
                RadioButton15.Checked = True
            End If
            If ponto = "Tubérculo de Darwin" Then
                RadioButton14.Checked = True
            End If
            If ponto = "Hélix 1" Then
                RadioButton16.Checked = True
            End If
            If ponto = "Hélix 2" Then
                RadioButton17.Checked = True
            End If
            If ponto = "Hélix 3" Then
                RadioButton18.Checked = True
            End If
            ' This one name sets four buttons; they all stay checked together only if none of them
            ' shares an auto-checking group with another.
            If ponto = "Linha do câncer" Then
                RadioButton79.Checked = True
                RadioButton80.Checked = True
                RadioButton81.Checked = True
                RadioButton82.Checked = True
            End If
            If ponto = "Genitais externos" Then
                RadioButton6.Checked = True
            End If
            If ponto = "Anus" Then
                RadioButton36.Checked = True
            End If
            If ponto = "Diafragma" Then
                RadioButton37.Checked = True
            End If
            If ponto = "Orelha externa" Then
                RadioButton42.Checked = True
            End If
            If ponto = "Tireóide" Then
                RadioButton43.Checked = True
            End If
            If ponto = "Sede" Then
                RadioButton44.Checked = True
            End If
            If ponto = "Faringe e laringe" Then
                RadioButton45.Checked = True
            End If
            If ponto = "Nariz externo" Then
                RadioButton46.Checked = True
            End If
            If ponto = "Nariz interno" Then
                RadioButton47.Checked = True
            End If
            If ponto = "Fome" Then
                RadioButton48.Checked = True
            End If
            If ponto = "Hipotensão" Then
                RadioButton49.Checked = True
            End If
            If ponto = "Olho 1" Then
                RadioButton50.Checked = True
            End If
            If ponto = "Olho 2" Then
                RadioButton51.Checked = True
            End If
            If ponto = "Analgesia dentária 1" Then
                RadioButton63.Checked = True
            End If
            If ponto = "Analgesia dentária 2" Then
                RadioButton64.Checked = True
            End If
            If ponto = "Pálato" Then
                RadioButton75.Checked = True
            End If
            If ponto = "Olho" Then
                RadioButton76.Checked = True
            End If
            If ponto = "Amígdala" Then
                RadioButton77.Checked = True
            End If
            If ponto = "Hélix 4" Then
                RadioButton65.Checked = True
            End If
            If ponto = "Ureter" Then
                RadioButton86.Checked = True
            End If
            If ponto = "Face" Then
                RadioButton78.Checked = True
            End If
            If ponto = "Ouvido interno" Then
                RadioButton74.Checked = True
            End If
            If ponto = "Bochecha" Then
                RadioButton62.Checked = True
            End If
            If ponto = "Hipotálamo" Then
                RadioButton52.Checked = True
            End If
            If ponto = "Tálamo" Then
                RadioButton53.Checked = True
            End If
            If ponto = "Cérebro" Then
                RadioButton54.Checked = True
            End If
            If ponto = "Tronco cerebral" Then
                RadioButton73.Checked = True
            End If
            If ponto = "Frontal" Then
                RadioButton60.Checked = True
            End If
            If ponto = "Temporal" Then
                RadioButton61.Checked = True
            End If
            If ponto = "Occipital" Then
                RadioButton58.Checked = True
            End If
            If ponto = "Escápula" Then
                RadioButton57.Checked = True
            End If
            If ponto = "Cervicais" Then
                RadioButton56.Checked = True
            End If
            If ponto = "Seios" Then
                RadioButton4.Checked = True
            End If
            If ponto = "Clavícula" Then
                RadioButton7.Checked = True
            End If
            If ponto = "Ombro" Then
                RadioButton32.Checked = True
            End If
            If ponto = "Abdome" Then
                RadioButton33.Checked = True
            End If
            If ponto = "Vértebras lombares 1" Then
                RadioButton34.Checked = True
            End If
            If ponto = "Vértebras lombares 2" Then
                RadioButton35.Checked = True
            End If
            If ponto = "Cotovelo" Then
                RadioButton28.Checked = True
            End If
            If ponto = "Abdome 1" Then
                RadioButton29.Checked = True
            End If
            If ponto = "Área lombar" Then
                RadioButton26.Checked = True
            End If
            If ponto = "Nádegas" Then
                RadioButton30.Checked = True
            End If
            If ponto = "Isquiático/ciático" Then
                RadioButton31.Checked = True
            End If
            If ponto = "Simpático" Then
                RadioButton27.Checked = True
            End If
            If ponto = "Simpático " Then
                RadioButton27.Checked = True
            End If
            If ponto = "Joelho 1" Then
                RadioButton25.Checked = True
            End If
            If ponto = "Punho" Then
                RadioButton24.Checked = True
            End If
            If ponto = "Dedos da mão" Then
                RadioButton23.Checked = True
            End If
            If ponto = "Joelho 2" Then
                RadioButton22.Checked = True
            End If
            If ponto = "Tornozelo" Then
                RadioButton20.Checked = True
            End If
            If ponto = "Calcanhar" Then
                RadioButton21.Checked = True
            End If
            If ponto = "Hipotensor" Then
                RadioButton5.Checked = True
            End If
            If ponto = "Intestino grosso" Then
                RadioButton66.Checked = True
            End If
            If ponto = "Ceco" Then
                RadioButton11.Checked = True
            End If
            If ponto = "Intestino delgado" Then
                RadioButton10.Checked = True
            End If
            If ponto = "Próstata" Then
                RadioButton40.Checked = True
            End If
            If ponto = "Bexiga" Then
                RadioButton41.Checked = True
            End If
            If ponto = "Rim" Then
                RadioButton1.Checked = True
            End If
            If ponto = "Pâncreas (E), vesícula biliar (D)" Then
                RadioButton2.Checked = True
            End If
            If ponto = "Fígado" Then
                RadioButton9.Checked = True
            End If
            If ponto = "Baço" Then
                RadioButton67.Checked = True
            End If
            If ponto = "Vago" Then
                RadioButton39.Checked = True
            End If
            If ponto = "Estômago" Then
                RadioButton38.Checked = True
            End If
            If ponto = "Esôfago" Then
                RadioButton69.Checked = True
            End If
            If ponto = "Boca" Then
                RadioButton68.Checked = True
            End If
            If ponto = "Brônquios" Then
                RadioButton70.Checked = True
            End If
            If ponto = "Coração" Then
                RadioButton83.Checked = True
            End If
            If ponto = "Triplo aquecedor" Then
                RadioButton71.Checked = True
            End If
            If ponto = "Endócrino" Then
                RadioButton72.Checked = True
            End If
            If ponto = "Pulmão 1" Then
                RadioButton85.Checked = True
            End If
            If ponto = "Pulmão 2" Then
                RadioButton59.Checked = True
            End If
            If ponto = "Vértebra torácica" Then
                RadioButton55.Checked = True
            End If
            ' These two calls repeat at the end of every pass, so for n items each runs n + 1
            ' times counting the call before the loop; with 3 items that is 4 calls each.
            Eliminar(pontoauricular)
            Call ColorStripeListViewRowsBackColor(pontoauricular, Color.White, Color.Orange)
        Next
    End Sub

    ''' <summary>
    ''' MouseClick fires after MouseDown and MouseUp for the same press, so a single click calls
    ''' LimparClipboard three times through the handlers here.
    ''' </summary>
    Private Sub auricular_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        LimparClipboard()
    End Sub

    Private Sub auricular_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDoubleClick
        LimparClipboard()
    End Sub

    Private Sub auricular_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseEnter fires once when the pointer crosses onto the form, and MouseHover at most once
    ''' per entry after the pointer rests.
    ''' </summary>
    Private Sub auricular_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        LimparClipboard()
    End Sub

    Private Sub auricular_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' MouseMove fires for every pointer movement over the form, which makes this handler one of
    ''' the most frequent callers.
    ''' </summary>
    Private Sub auricular_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LimparClipboard()
    End Sub

    Private Sub auricular_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' PreviewKeyDown is raised before KeyDown for the same key, so both handlers run for one
    ''' press.
    ''' </summary>
    Private Sub auricular_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Scroll is raised only when the form itself scrolls, as with AutoScroll on and content larger
    ''' than the client area.
    ''' </summary>
    Private Sub auricular_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Validated follows a successful validation of the form when focus leaves it.
    ''' </summary>
    Private Sub auricular_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' VisibleChanged fires on both Show and Hide, including the first display after Load.
    ''' </summary>
    Private Sub auricular_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        LimparClipboard()
    End Sub

End Class
