''' <summary>
''' Acts as a lookup screen: clicking an entry in the janela list shows a matching form inside the
''' ver container instead of opening a separate window. The click handler reads the chosen entry's
''' text into iDSelect, calls EsvaziarPainel on ver, then looks up that text in a fixed table of
''' captions, each bound to one form type. Load sets up the tooltips and starts ver with no
''' controls. Separate buttons close this form or open Medidas as a modal dialog.
''' </summary>
Public Class selecao

    ''' <summary>
    ''' Text of the most recently clicked list entry. It keeps its value between clicks, so a click
    ''' that leaves nothing selected reuses the previous caption and builds that form again.
    ''' </summary>
    Dim iDSelect As String = ""

    Private Sub janela_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles janela.Click
        Dim itm As ListViewItem
        ' If several items are selected, each pass overwrites iDSelect, so only the last selected
        ' item's text is used.
        For Each itm In janela.SelectedItems
            iDSelect = itm.Text

        Next

        ' Runs before the new form is added, so ver is handled first on every click, even when the
        ' caption matches no case.
        EsvaziarPainel(ver)

        ' Captions must match exactly, accents and parentheses included. Any other text adds
        ' nothing to ver.
        Select Case iDSelect

            Case "CINCO ELEMENTOS"
                Dim fname As CINCO = New CINCO
                ' A Form must have TopLevel set to False before it can be added to another
                ' control's Controls collection. Otherwise WinForms raises an ArgumentException.
                fname.TopLevel = False
                ' Fill makes the embedded form take up all of ver and resize with it.
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                ' An embedded form starts hidden, so Show is needed for it to appear inside ver.
                fname.Show()


            Case "TRATAMENTO PELOS 5 ELEMENTOS"
                Dim fname As HIPOHIPER = New HIPOHIPER
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()


            Case "FONTES (YUAN)"
                Dim fname As YUAN = New YUAN
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

            Case "ALARME"
                Dim fname As ALARME = New ALARME
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

            Case "ASSENTIMENTO VENTRAL (MO)"
                Dim fname As MO = New MO
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()


            Case "ASSENTIMENTO DORSAL (SHU)"

                Dim fname As shu = New shu
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

            Case "TONIFICAÇÃO E SEDAÇÃO"
                Dim fname As TONSED = New TONSED
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

            Case "LO"
                Dim fname As LO = New LO
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

            Case "OITO PONTOS DE CONFLUÊNCIA"
                Dim fname As confluencia = New confluencia
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

            Case "OITO PONTOS DE INFLUÊNCIA"
                Dim fname As influencia = New influencia
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

            Case "HO (UNIÃO INFERIOR)"
                Dim fname As HO = New HO
                fname.TopLevel = False
                fname.Dock = DockStyle.Fill

                ver.Controls.Add(fname)

                fname.Show()

        End Select

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White

        Balao.SetToolTip(saida, "Retornar")

        Balao.SetToolTip(janela, "Clique para consultar os pontos")


        ' Starts the container with no controls until the first list click.
        ver.Controls.Clear()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        ' Closes only this form. The forms embedded in ver are closed with it because they are its
        ' child controls.
        Me.Close()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub janela_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles janela.SelectedIndexChanged

    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fin As Medidas = New Medidas
        fin.ShowDialog()


    End Sub


    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        Dim fin As Medidas = New Medidas
        ' ShowDialog blocks until Medidas is closed. A form shown modally is not disposed when it
        ' closes, so it is disposed explicitly on the next line.
        fin.ShowDialog()
        fin.Dispose()
    End Sub
End Class
