Partial Public Class MENU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler in this form follows the same four steps: build a new textoRtf, load one
    ''' chapter file into its textor box, style and caption its faixa band, then show it. Each click
    ''' builds a fresh window, so nothing from an earlier chapter carries over into the next one.
    ''' </summary>
    Private Sub FisiologiaCirculatóriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaCirculatóriaToolStripMenuItem.Click
        ' The handler keeps its textoRtf only in the local trela, so each click starts from a
        ' newly constructed form with whatever its constructor sets, and nothing else in this file
        ' can reach the window once the handler returns.
        Dim trela As textoRtf = New textoRtf

        ' The path is plain string concatenation. The literal starts with a backslash, so dir is
        ' expected to hold the base folder without a trailing separator. With
        ' RichTextBoxStreamType.RichText, LoadFile throws if the file is missing or is not valid
        ' RTF. Nothing here catches that, so the exception leaves the click handler and the window
        ' is never shown.
        trela.textor.LoadFile(dir & "\materias\Fisiologia Circulatória.rtf", RichTextBoxStreamType.RichText)
        ' Loading comes before any styling and before ShowDialog, so the text is in place when the
        ' window appears. A failed load also stops the handler before the band is touched. Each
        ' handler sets the Tomato colour itself, so a change here does not reach the other
        ' chapters.
        trela.faixa.BackColor = Color.Tomato
        ' The caption is free text and independent of the path; editing it never changes which
        ' file is opened.
        trela.faixa.Text = "Fisiologia Circulatória"
        ' ShowDialog is modal and blocks until the reader closes the window. Only one chapter
        ' window from this menu can be open at a time, and the menu cannot be used meanwhile.
        trela.ShowDialog()
        ' A form opened with ShowDialog is hidden when the reader closes it, but it is not
        ' disposed. This explicit Dispose releases the window and the rich text loaded into it. It
        ' runs only after ShowDialog has returned.
        trela.Dispose()
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, binds this method to the item's Click event. The
    ''' method can be renamed freely, but the name after Handles must keep matching a menu item
    ''' declared WithEvents, or this line no longer compiles.
    ''' </summary>
    Private Sub FisiologiaCardíacaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaCardíacaToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The item is named for cardiac physiology but the path points to the cardiovascular file.
        ' Only the path string decides what opens.
        trela.textor.LoadFile(dir & "\materias\FISIOLOGIA CARDIOVASCULAR.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' The caption follows the file name rather than the handler name, so the band and the
        ' loaded text agree with each other even though the handler names a different topic.
        trela.faixa.Text = "Fisiologia Cardiovascular"
        ' The value ShowDialog returns is discarded. Whether the reader closes the window with a
        ' button or with the title bar makes no difference to what runs next.
        trela.ShowDialog()
        ' After Dispose this instance is finished with. trela must not be read or shown again,
        ' which is why every handler creates its own rather than reusing one.
        trela.Dispose()
    End Sub

    Private Sub FisiologiaRespiratóriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaRespiratóriaToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' For example, if dir holds C:\App, the concatenation yields C:\App\materias\Fisiologia
        ' Respiratória.rtf. The spaces and accented letters go into the path as written and need
        ' no quoting, because the path is passed as one string argument.
        trela.textor.LoadFile(dir & "\materias\Fisiologia Respiratória.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' The caption here is the file name without its .rtf extension. That lets a reader match
        ' the band to its file on disk, but nothing in the code enforces it.
        trela.faixa.Text = "Fisiologia Respiratória"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub FisiologiaDoTratoGastrintestinalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDoTratoGastrintestinalToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' Every path in this form sits under the same materias subfolder of dir, and no path is
        ' built from a shared constant. Moving or renaming that folder means editing each of these
        ' literals.
        trela.textor.LoadFile(dir & "\materias\Fisiologia do Trato Gastrintestinal.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Fisiologia do Trato Gastrintestinal"
        ' Code after ShowDialog waits here until the window closes. That is why Dispose can follow
        ' directly, with no check on whether the reader is still using the window.
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub OsRinsEOsLíquidosCorporaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsRinsEOsLíquidosCorporaisToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The file name carries a "Fisiologia" prefix that the caption leaves out. The caption
        ' does not need to match the file name.
        trela.textor.LoadFile(dir & "\materias\Fisiologia Os Rins e os Líquidos Corporais.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' The band shows the text exactly as typed, with its accents and capitalisation. Nothing
        ' converts it to match the file name or the menu item.
        trela.faixa.Text = "Os Rins e os Líquidos Corporais"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' Here too the file name carries the "Fisiologia" prefix that the caption drops. Looking
        ' for the file by its caption text finds it only by the end of its name.
        trela.textor.LoadFile(dir & "\materias\Fisiologia Metabolismo e Regulação da Temperatura.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Metabolismo e Regulação da Temperatura"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub CélulasDoSangueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CélulasDoSangueToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' LoadFile replaces whatever textor held with the whole file. Nothing has to be cleared
        ' first, even if the textoRtf constructor put text into the box.
        trela.textor.LoadFile(dir & "\materias\Fisiologia Células do Sangue.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Células do Sangue"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub EndocrinologiaEReproduçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndocrinologiaEReproduçãoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' To add a chapter, copy one of these handlers and change only its path and caption. Then
        ' point its Handles clause at the new menu item. Nothing else in this form needs to
        ' change.
        trela.textor.LoadFile(dir & "\materias\Fisiologia Endocrinologia e Reprodução.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Endocrinologia e Reprodução"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub GeneralidadesFormaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralidadesFormaToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The spinal-cord chapters share a numbered "MEDULA ESPINHAL" prefix in their file names.
        ' The number is part of the name on disk and must stay in the path even though the
        ' captions omit it.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 1 generalidades forma estrutura geral.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' Captions switch from mixed case here to upper case in the later spinal-cord handlers.
        ' Both styles are shown as written, since the band does not normalise its text.
        trela.faixa.Text = "Generalidades, forma estrutura geral"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ConecçãoComOsNervosEspinhaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConecçãoComOsNervosEspinhaisToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The file name continues past the caption with "topografia envoltorios", so the path is
        ' longer than the band text. Each string must be kept exactly as it is stored or meant to
        ' be shown.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 2 CONEXÕES COM OS NERVOS ESPINHAIS topografia envoltorios.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "CONEXÕES COM OS NERVOS ESPINHAIS"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub AnestesiasNosEspaçosMeníngeosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The spinal-cord file names put a number, 1 to 5 and then 6.x, between the shared prefix
        ' and the title. The handler never reads or parses that number; it exists only as part of
        ' the name on disk.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 3 ANESTESIAS NOS ESPAÇOS MENÍNGEOS.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "ANESTESIAS NOS ESPAÇOS MENÍNGEO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub EstruturaDoSistemaNervosoCentralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstruturaDoSistemaNervosoCentralToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 4 ESTRUTURA DO SISTEMA NERVOSO CENTRAL.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "ESTRUTURA DO SISTEMA NERVOSO CENTRAL"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The path leaves out the "E" that the caption has before "VIAS". Path and caption cannot
        ' be derived from each other by changing case alone.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 5 IDENTIFICAÇÃO DE TRACTOS E FASCÍCULOS VIAS.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "IDENTIFICAÇÃO DE TRACTOS E FASCÍCULOS E VIAS"
        trela.ShowDialog()
        trela.Dispose()

    End Sub

    Private Sub TroncoEncefálicoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TroncoEncefálicoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The dot in 6.1 is an ordinary character of the file name. With
        ' RichTextBoxStreamType.RichText, LoadFile judges the file by its content, not by its
        ' extension.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.1 TRONCO ENCEFÁLICO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "TRONCO ENCEFÁLICO"
        trela.ShowDialog()
        trela.Dispose()


    End Sub

    Private Sub SubstânciaCinzentaDoBulboToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubstânciaCinzentaDoBulboToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The Â in SUBSTÂNCIA must stay accented in the path. On Windows an unaccented spelling
        ' names a different file, so the lookup would fail.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.2 SUBSTÂNCIA CINZENTA DO BULBO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "SUBSTÂNCIA CINZENTA DO BULBO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub SubastânciaBrancaDoBulboToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubastânciaBrancaDoBulboToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' This handler and the previous one differ only in CINZENTA versus BRANCA, in both the
        ' path and the caption. When copying one to make the other, that word has to be changed in
        ' both places.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.3 SUBSTÂNCIA BRANCA DO BULBO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "SUBSTÂNCIA BRANCA DO BULBO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub FormaçãoReticularDoBulboEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormaçãoReticularDoBulboEToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The lower-case "e" in the path sits between upper-case words. It does not affect the
        ' file lookup, and the caption shows its own upper-case "E" independently.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.4 FORMAÇÃO RETICULAR DO BULBO e CORRELAÇÕES ANATOMOCLÍNICAS.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "FORMAÇÃO RETICULAR DO BULBO E CORRELAÇÕES ANATOMOCLÍNICAS"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub TálamoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TálamoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' Here the caption is the file name with the numbered prefix removed, and the accent on
        ' TÁLAMO is kept in both strings.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.5 TÁLAMO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "TÁLAMO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub RelaçõesTálamoCorticaisEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelaçõesTálamoCorticaisEToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' Both the path and the caption are long single literals, and each must be edited as one
        ' piece. The caption repeats the title words but uses an upper-case E where the path has a
        ' lower-case e.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.6 RELAÇÕES TÁLAMO CORTICAIS e CONSIDERAÇÕES FUNCIONAIS SOBRE O TÁLAMO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "RELAÇÕES TÁLAMO CORTICAIS E CONSIDERAÇÕES FUNCIONAIS SOBRE O TÁLAMO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub CórtexCerebralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CórtexCerebralToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.7 CÓRTEX CEREBRAL.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "CÓRTEX CEREBRAL"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ÁreasSensitivasDoCórtexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÁreasSensitivasDoCórtexToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.9 ÁREAS SENSITIVAS DO CÓRTEX.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "ÁREAS SENSITIVAS DO CÓRTEX"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub FormaçãoReticularToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormaçãoReticularToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.10 FORMAÇÃO RETICULAR.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "FORMAÇÃO RETICULAR"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ConexõesDaFormaçãoReticularEControlesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.11 CONEXÕES DA FORMAÇÃO RETICULAR e CONTROLES.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "CONEXÕES DA FORMAÇÃO RETICULAR E CONTROLES"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub NeurôniosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeurôniosToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The path spells the name without the accent the caption uses. On Windows, letter case in
        ' a path does not matter but accents do, so the path must keep the file's own spelling.
        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.13 NEURONIOS.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' The caption keeps the circumflex Ô that the path leaves out. Captions are display text
        ' only and can carry any spelling.
        trela.faixa.Text = "NEURÔNIOS"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub HipotálamoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HipotálamoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.14 HIPOTÁLAMO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "HIPOTÁLAMO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub IntroduçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroduçãoToolStripMenuItem.Click
        ' The parentheses after textoRtf make no difference; this calls the same parameterless
        ' constructor as the other handlers.
        Dim trela As textoRtf = New textoRtf()

        ' The ANATOMIA DESCRITIVA files put a number and a lower-case topic after a shared title.
        ' Here the topic "introducao" has no accent in the path, while the caption "Introdução"
        ' has accents.
        trela.textor.LoadFile(dir & "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 1 introducao.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Introdução"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub SistemaLocomotorCranioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaLocomotorCranioToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' "crânio" keeps its accent in the path, unlike "introducao" in the previous handler. Each
        ' path must therefore be copied from its own file name rather than built from a pattern.
        trela.textor.LoadFile(dir & "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 2 sistema locomotor crânio.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' The hyphen in the caption has no counterpart in the file name, which is another place
        ' where the caption is written separately from the path.
        trela.faixa.Text = "Sistema Locomotor - Crânio"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub SistemaLocomotorColunaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaLocomotorColunaToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 3 sistema locomotor coluna.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Sistema Locomotor - Coluna"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    ''' <summary>
    ''' This handler and the other generically numbered ToolStripMenuItem handlers give no hint of
    ''' their chapter by name. The path and caption below are the only places in this file that tell
    ''' which chapter each one opens.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Dim trela As textoRtf = New textoRtf

        ' The auriculoterapia file names are numbered 1 to 7. The handlers that open them carry
        ' the numbers 14, 15, 16 and 29 to 32, so a handler's number cannot be used to find its
        ' chapter.
        trela.textor.LoadFile(dir & "\materias\auriculoterapia 1 definicao e historia.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Auriculoterapia - Definição e História"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\auriculoterapia 2 anatomia.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' This caption leaves out the "Auriculoterapia" prefix that several neighbouring captions
        ' use. The band for this chapter does not name the series it belongs to.
        trela.faixa.Text = "Anatomia da Orelha"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Dim trela As textoRtf = New textoRtf

        ' After the number, the file name and the caption share the same words apart from case and
        ' the prefix, and "diagnostico" has no accent in the path.
        trela.textor.LoadFile(dir & "\materias\auriculoterapia 3 Teoria Neuro humoral e diagnostico.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Auriculoterapia - Teoria Neuro humoral e Diagnostico"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Dim trela As textoRtf = New textoRtf

        ' The caption "Auriculoterapia Chinesa" is a reworded form of the file title. Changing
        ' either string leaves the other as it is.
        trela.textor.LoadFile(dir & "\materias\auriculoterapia 4 PAVILHÃO AURICULAR CHINES.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Auriculoterapia Chinesa"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Dim trela As textoRtf = New textoRtf

        ' The file title "Escola Francesa" becomes "Auriculoterapia Francesa" in the band. The
        ' reader sees only the caption and never the file name.
        trela.textor.LoadFile(dir & "\materias\auriculoterapia 5 Escola Francesa.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Auriculoterapia Francesa"
        trela.ShowDialog()
        trela.Dispose()
    End Sub


    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Dim trela As textoRtf = New textoRtf

        ' The path must match the stored name letter for letter, including which words carry
        ' accents. It is copied as it stands even where the caption spells words differently.
        trela.textor.LoadFile(dir & "\materias\auriculoterapia 6 RELAÇAO DAS DOENÇAS NA MEDICINA OCIDENTAL COM AURICULOTERAPIA.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Relação das Doenças na Medicina Ocidental com Auriculoterapia"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Dim trela As textoRtf = New textoRtf

        ' The path has the plural "sistemas" while the caption says "Sistema". Only the path has
        ' to match a file on disk.
        trela.textor.LoadFile(dir & "\materias\auriculoterapia 7 sistemas e tratamentos.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Auriculoterapia - Sistema e Tratamentos"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The AUTONOMO prefix has no accent, while AUTÔNOMO later in the same name does. Both
        ' spellings must stay exactly as they are on disk for the lookup to succeed.
        trela.textor.LoadFile(dir & "\materias\AUTONOMO 1 ORGANIZAÇÃO MORFOFUNCIONAL DO SISTEMA NERVOSO AUTÔNOMO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "ORGANIZAÇÃO MORFOFUNCIONAL DO SISTEMA NERVOSO AUTÔNOMO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\AUTONOMO 2 ORGANIZAÇÃO MORFOLÓGICA E DIFERENÇAS ANATÔMICAS.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        ' The caption adds "DO SISTEMA NERVOSO AUTÔNOMO", which the file name lacks, so this band
        ' is longer than its file title.
        trela.faixa.Text = "ORGANIZAÇÃO MORFOLÓGICA E DIFERENÇAS ANATÔMICAS DO SISTEMA NERVOSO AUTÔNOMO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The three AUTONOMO handlers follow the same numbered-prefix pattern as the spinal-cord
        ' and auriculoterapia series, with the number right after the prefix.
        trela.textor.LoadFile(dir & "\materias\AUTONOMO 3 ASPECTOS FUNCIONAIS DO SISTEMA NERVOSO AUTÔNOMO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "ASPECTOS FUNCIONAIS DO SISTEMA NERVOSO AUTÔNOMO"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        Dim trela As textoRtf = New textoRtf

        ' From here on most file names have no series prefix or number. The caption is usually the
        ' file name without .rtf.
        trela.textor.LoadFile(dir & "\materias\HISTÓRIA DA ACUPUNTURA.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "HISTÓRIA DA ACUPUNTURA"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        Dim trela As textoRtf = New textoRtf

        ' Caption and file name are identical here. Keeping them identical is a convention only,
        ' because the lookup depends on the path alone.
        trela.textor.LoadFile(dir & "\materias\Diagnóstico da dor segundo a Medicina Tradicional Chinesa.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Diagnóstico da dor segundo a Medicina Tradicional Chinesa"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub FisiologiaDoSistemaNervosoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDoSistemaNervosoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The file name uses an underscore and a shorter title than the caption. The two are kept
        ' separately and must each be edited on their own.
        trela.textor.LoadFile(dir & "\materias\Sistema_Nervoso.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Fisiologia do Sistema Nervoso"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Dim trela As textoRtf = New textoRtf

        ' The file title includes "Orgânica", which the shorter caption leaves out.
        trela.textor.LoadFile(dir & "\materias\Emoções Orgânica na MTC.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Emoções na MTC"
        trela.ShowDialog()
        trela.Dispose()
    End Sub


    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\Divisão Anatômica do Sistema Nervoso.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Divisão Anatômica do Sistema Nervoso"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\Manual de Biossegurança em Acupuntura.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Manual de Biossegurança em Acupuntura"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\Pontos Extrameridianos.rtf", RichTextBoxStreamType.RichText)
        ' Captions vary between title case and upper case from one handler to the next. The Tomato
        ' colour is the one setting every band in this form shares.
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Pontos Extrameridianos"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\Quiropraxia.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Quiropraxia"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\fitoterapia.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Fitoterapia"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The caption and the file name word the topic differently. Renaming the caption leaves
        ' the loaded file unchanged.
        trela.textor.LoadFile(dir & "\materias\FISIOLOGIA DO EXERCÍCIO E TREINAMENTO RESISTIDO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Fisiologia do Exercício e Treinamento Resistivo"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\sistema muscular.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Sistema Muscular"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\BIOFÍSICA E FISIOLOGIA DO EDEMA.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Biofísica e Fisiologia do Edema"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        Dim trela As textoRtf = New textoRtf

        ' This file is separate from the one opened by the "Os Rins e os Líquidos Corporais" item,
        ' so the two menu entries show different chapters.
        trela.textor.LoadFile(dir & "\materias\FISIOLOGIA RENAL.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Fisiologia Renal"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        Dim trela As textoRtf = New textoRtf

        trela.textor.LoadFile(dir & "\materias\Histologia.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Histologia"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        Dim trela As textoRtf = New textoRtf

        ' The path has to match the stored file name character for character, apart from case,
        ' while the caption below is written independently of it.
        trela.textor.LoadFile(dir & "\materias\DOENÇAS DO SITEMA NERVOSO.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Doenças do Sistema Nervoso"
        trela.ShowDialog()
        trela.Dispose()
    End Sub


    Private Sub VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Click
        Dim trela As textoRtf = New textoRtf

        ' The caption is the file name minus its extension, so a reader can find this chapter on
        ' disk from the band text alone.
        trela.textor.LoadFile(dir & "\materias\VÍRUS Características Gerais e Classificação.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "VÍRUS Características Gerais e Classificação"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        Dim trela As textoRtf = New textoRtf

        ' The hyphen here appears in both the path and the caption, unlike the Sistema Locomotor
        ' handlers, where it exists only in the band.
        trela.textor.LoadFile(dir & "\materias\Vermes e Bactérias - Doenças Infecciosas.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Vermes e Bactérias - Doenças Infecciosas"
        trela.ShowDialog()
        trela.Dispose()
    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        Dim trela As textoRtf = New textoRtf

        ' The file name is upper case while the caption is not. This is harmless because case in
        ' the path is ignored on Windows.
        trela.textor.LoadFile(dir & "\materias\FUNGOS.rtf", RichTextBoxStreamType.RichText)
        trela.faixa.BackColor = Color.Tomato
        trela.faixa.Text = "Fungos"
        trela.ShowDialog()
        trela.Dispose()
    End Sub


End Class
