' Event handlers for the main MENU form's menus and start buttons, each opening a study text, a
' tool form or a data screen. Most menu items follow one pattern: they create a new textoRtf
' viewer, load a rich-text file from the materias folder under the shared dir path into its textor
' box, label its faixa banner, show it modally and dispose it afterwards. Other items open
' different forms the same way, some of them preloaded with a Flash movie or with two rich-text
' files. The agenda and personal-record handlers read from the shared oDB connection. Each of them
' closes oDB, calls AbrirBanco, reads the data and closes oDB again before showing its form.
Imports System.IO
Imports System.Data.OleDb
Partial Public Class MENU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Template for most handlers below. The file path is dir, then the materias subfolder, then an
    ''' exact file name, so the name must match the file on disk character for character, accents
    ''' and spaces included. No handler here catches a failure, so a missing file or bad RTF raises
    ''' an exception before the dialog appears.
    ''' </summary>
    Private Sub ToolStripMenuItem118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem118.Click
        Dim rt As New textoRtf
        ' RichTextBoxStreamType.RichText makes LoadFile parse the file as RTF rather than plain
        ' text, so formatting inside the file is kept.
        rt.textor.LoadFile(dir & "\materias\" & "AUTONOMO 2 ORGANIZAÇÃO MORFOLÓGICA E DIFERENÇAS ANATÔMICAS.rtf", RichTextBoxStreamType.RichText)
        ' Every viewer opened by this pattern gets the same Tomato banner colour; only the banner
        ' text changes per topic.
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "ORGANIZAÇÃO MORFOLÓGICA E DIFERENÇAS ANATÔMICAS DO SISTEMA NERVOSO AUTÔNOMO"
        ' ShowDialog blocks this handler until the viewer closes, so the Dispose on the next line
        ' runs only after the user is done.
        rt.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so this explicit Dispose is
        ' what releases each new viewer.
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem119.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "AUTONOMO 3 ASPECTOS FUNCIONAIS DO SISTEMA NERVOSO AUTÔNOMO.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "ASPECTOS FUNCIONAIS DO SISTEMA NERVOSO AUTÔNOMO"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem120.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Vermes e Bactérias - Doenças Infecciosas.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Vermes e Bactérias - Doenças Infecciosas"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem121.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "VÍRUS Características Gerais e Classificação.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "VÍRUS Características Gerais e Classificação"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem122.Click
        Dim rt As New textoRtf
        ' The file name is lowercase while the banner is capitalised; the banner text is free text
        ' and never derived from the file name.
        rt.textor.LoadFile(dir & "\materias\" & "vitaminas.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Vitaminas"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem124.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "noções gerais de acupuntura.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Noções Gerais de Acupuntura"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem125.Click
        Dim rt As New textoRtf
        ' The abrindo form is shown non-modally while this larger file loads, and the Finally
        ' block closes it whether LoadFile succeeds or throws.
        abrindo.Show()
        Try
            ' If LoadFile throws here, abrindo is still closed by Finally, but the exception then
            ' leaves the handler before ShowDialog is reached.
            rt.textor.LoadFile(dir & "\materias\" & "Constitucional.rtf", RichTextBoxStreamType.RichText)
            rt.faixa.BackColor = Color.Tomato
            rt.faixa.Text = "Acupuntura Constitucional"
        Finally
            abrindo.Close()
        End Try
        ' The viewer is shown only after abrindo is closed, so the two windows are never visible
        ' together.
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem127.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "auriculoterapia 1 definicao e historia.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Auriculoterapia - Definição e História"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem128.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "auriculoterapia 2 anatomia.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Anatomia da Orelha"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem129.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "auriculoterapia 3 Teoria Neuro humoral e diagnostico.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Auriculoterapia - Teoria Neuro humoral e Diagnostico"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem130.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "auriculoterapia 4 PAVILHÃO AURICULAR CHINES.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Auriculoterapia Chinesa"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem131.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "auriculoterapia 5 Escola Francesa.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Auriculoterapia Francesa"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem132.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "auriculoterapia 6 RELAÇAO DAS DOENÇAS NA MEDICINA OCIDENTAL COM AURICULOTERAPIA.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Relação das Doenças na Medicina Ocidental com Auriculoterapia"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem133.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "auriculoterapia 7 sistemas e tratamentos.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Auriculoterapia - Sistema e Tratamentos"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem134.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Avaliação Psico - Orgânica na MTC.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Avaliação Psico - Orgânica na MTC"
        rt.ShowDialog()
        rt.Dispose()


    End Sub

    Private Sub ToolStripMenuItem135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem135.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Diagnóstico da dor segundo a Medicina Tradicional Chinesa.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Diagnóstico da dor segundo a Medicina Tradicional Chinesa"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem136.Click
        Dim rt As New textoRtf
        ' The short file name Diagrama.rtf carries a much longer banner title; the two are kept in
        ' step only by hand.
        rt.textor.LoadFile(dir & "\materias\" & "Diagrama.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Diagrama do Estimulo da Acupuntura, Auriculoacupuntura e Moxa"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem137.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "fitoterapia.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Fitoterapia"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem138.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Fisiognomonia.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Fisiognomonia"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem139.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "HISTÓRIA DA ACUPUNTURA.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "HISTÓRIA DA ACUPUNTURA"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem140.Click
        Dim rt As New textoRtf
        ' The file name spells the topic with a space inside it while the banner text does not.
        ' The banner never changes which file is loaded.
        rt.textor.LoadFile(dir & "\materias\" & "inter relações entre zang e f u.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Inter Relações entre Zang e Fu"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem141.Click
        Dim rt As New textoRtf
        ' The file and the banner differ in wording, which again shows that the banner text is
        ' independent of the file name.
        rt.textor.LoadFile(dir & "\materias\" & "Apostila Iridologica.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Iridologia"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem142.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Lian gong.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Lian Gong"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem143.Click
        ' Lian opens with no file loaded and no banner set by this handler, unlike the textoRtf
        ' items around it.
        Dim rt As New Lian
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem144.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Manual de Biossegurança em Acupuntura.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Manual de Biossegurança em Acupuntura"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem145.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Pontos Extrameridianos.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Pontos Extrameridianos"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem146.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Pulsologia.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Pulsologia"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem147.Click
        ' Uses the project's default textoRtf instance rather than a new one, and sets no banner
        ' colour. The banner therefore keeps whatever colour that instance already has, and the
        ' instance is not disposed here.
        textoRtf.textor.LoadFile(dir & "\materias\" & "Qi, Xue e Jinye.rtf", RichTextBoxStreamType.RichText)
        textoRtf.faixa.Text = "Qi, Xue e Jinye"
        textoRtf.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem148.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Quiropraxia.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Quiropraxia"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem149.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Relações entre Zang e Fu.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Relações entre Zang e Fu"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem150.Click
        Dim rt As New textoRtf
        ' The file name contains two consecutive spaces, and they must stay for the path to match
        ' the file on disk.
        rt.textor.LoadFile(dir & "\materias\" & "SINTOMAS DE EXCESSO  E DEFICIÊNCIA ZANG FU.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Sintomas de Excesso e Deficiência dos Zang Fu"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem151.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "sobre os meridianos.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Sobre os Meridianos"
        rt.ShowDialog()
        rt.Dispose()


    End Sub

    Private Sub ToolStripMenuItem152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem152.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Tai Chi Chuan.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Tai Chi Chuan"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem153.Click
        ' The taichi form plays a Flash movie instead of showing RTF text. Its path is built the
        ' same way, from dir and the materias folder.
        Dim rt As New taichi
        ' Assigning Movie gives the Shockwave control a full file path, pointing to the SWF file
        ' in the same materias folder used by the text topics.
        rt.AxShockwaveFlash1.Movie = dir & "\materias\" & "TaiChiyang24.SWF"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem154.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "teoria ventosaterapia.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Ventosaterapia"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem155.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "teoria moxabustão.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Moxabustão"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem156.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "teoria relógio cósmico.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Relógio Cósmico"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem157.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "teoria cinco elementos.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Cinco Elementos"
        rt.ShowDialog()
        rt.Dispose()


    End Sub

    Private Sub ToolStripMenuItem158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem158.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "teoria yin e yang.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Teoria Yin Yang"
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub ToolStripMenuItem159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem159.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Florais de Bach.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Terapia Floral de Bach"
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub ToolStripMenuItem160_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem160.Click
        Dim rt As New textoRtf
        rt.textor.LoadFile(dir & "\materias\" & "Zang-fu.rtf", RichTextBoxStreamType.RichText)
        rt.faixa.BackColor = Color.Tomato
        rt.faixa.Text = "Zang Fu"
        rt.ShowDialog()
        rt.Dispose()
    End Sub


    Private Sub PacienteEAnamneseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PacienteEAnamneseToolStripMenuItem.Click
        ' Works on the default Paciente instance. Closing it first means ShowDialog is never
        ' called on a form that is already visible, which Windows Forms rejects with an exception.
        Paciente.Close()
        Paciente.ShowDialog()
    End Sub

    Protected Sub Shutdown()
        ' Application.Exit ends the message loops of all open forms, not just MENU.
        Application.Exit()

    End Sub

    Private Sub AxCalendar1_AfterUpdate(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub AgendaDeCompromissosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgendaDeCompromissosToolStripMenuItem.Click
        ' A fresh Agenda form is filled with today's appointments before it is shown.
        Dim rt As New Agenda

        ' oDB is closed before AbrirBanco is called, so a later Open on the shared connection does
        ' not meet an already open state.
        oDB.Close()

        Call AbrirBanco()

        Dim li As ListViewItem
        Dim data As Date
        ' Today carries no time part, so when it is turned into text for the query only the date
        ' appears, and nothing like a midnight time is added.
        data = Today

        Dim dtt As Date
        ' FormatDateTime returns text holding only the short date, and assigning it back to a Date
        ' leaves today's date at midnight. The header below then shows just the date.
        dtt = FormatDateTime(Now, DateFormat.ShortDate)

        ' The header is built by converting dtt to text in the current culture, the same
        ' conversion used for the query filter.
        rt.GroupBox1.Text = "Compromissos do dia " & dtt
        Dim sSql As String
        sSql = ""

        sSql = ""
        ' The filter is a text prefix match: the current date is turned into text in the
        ' current culture's format, and only rows whose data column begins with that text are
        ' returned.
        sSql = " SELECT * FROM compromisso  WHERE data LIKE '" & data & "%' ORDER BY data "

        ' The loop below reads oDataTable, which it expects CarregarDataSet to have filled from
        ' this query.
        Call CarregarDataSet(sSql)
        ' Clearing first keeps rows from any earlier fill out of the list.
        rt.agendaC.Items.Clear()

        For Each oDataRow In oDataTable.Rows

            If oDataRow IsNot DBNull.Value Then

                ' Each row becomes one ListView item. The trimmed hora is the first column,
                ' followed by descricao and codigo as sub-items, in that order.
                li = rt.agendaC.Items.Add(Trim(oDataRow.Item("hora")))
                li.SubItems.Add(oDataRow.Item("descricao"))
                li.SubItems.Add(oDataRow.Item("codigo"))

            End If
        Next
        ' The connection is closed again before the modal dialog opens, so it is not held open
        ' while the agenda is on screen.
        oDB.Close()
        rt.ShowDialog()
        ' As with the text viewers, Dispose releases the agenda form once its modal dialog has
        ' closed.
        rt.Dispose()
    End Sub

    Private Sub CadastroPessoalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroPessoalToolStripMenuItem.Click
        Dim rt As New Ca
        ' Same reset as the agenda handler: the shared connection is closed and then reopened
        ' through AbrirBanco before the query runs.
        oDB.Close()
        Call AbrirBanco()

        ' If any step fails, a message says so, the remaining fields stay unfilled and the form
        ' still opens. This covers an empty table, a DBNull column that cannot become text, or an
        ' unreadable date.
        Dim oRd As OleDbDataReader = Nothing
        Try
            Dim cmd = New OleDbCommand("select * from USUARIO ", oDB)
            ' ExecuteReader runs on the shared oDB, so AbrirBanco must have left that connection
            ' open or this call fails and the Catch is taken.
            oRd = cmd.ExecuteReader
            ' Only one Read is made, so only the first USUARIO row is used, whatever the number of
            ' rows in the table.
            oRd.Read()
            ' All fields are written to the default Ca instance, which is also the one shown at
            ' the end of this handler.
            Ca.TextBox1.Text = oRd("NOME")
            ' The NASCIMENTO value is converted to text and handed to the picker, which parses it
            ' as a date.
            Ca.DateTimePicker1.Text = oRd("NASCIMENTO")
            Ca.TextBox2.Text = oRd("ESTADOCIVIL")
            Ca.ComboBox1.Text = oRd("SEXO")
            Ca.Textbox4.Text = oRd("CPF")
            Ca.TextBox5.Text = oRd("EMAIL")
            Ca.TextBox6.Text = oRd("ENDERECO")
            Ca.TextBox7.Text = oRd("NUMERO")
            Ca.TextBox8.Text = oRd("BAIRRO")
            Ca.TextBox9.Text = oRd("COMPLEMENTO")
            Ca.TextBox10.Text = oRd("CIDADE")
            Ca.TextBox11.Text = oRd("ESTADO")
            Ca.TextBox12.Text = oRd("CEP")
            Ca.TextBox13.Text = oRd("PROFISSAO")
            Ca.TextBox14.Text = oRd("TELEFONE")
            Ca.TextBox3.Text = oRd("CA1")
            Ca.TextBox15.Text = oRd("CA2")
            Ca.TextBox16.Text = oRd("CA3")
            Ca.TextBox17.Text = oRd("RODAP")
            Dim diretor As String
            ' The logo column holds a file path. If that file does not exist, the picture box
            ' keeps its current image.
            diretor = oRd("logo")
            If File.Exists(diretor) Then
                ' Image.FromFile keeps the file locked while the image lives. Copying it into a
                ' new Bitmap and then disposing the original releases the file while Ca still
                ' displays the copy.
                Using img As Image = Image.FromFile(diretor)
                    Ca.cara.Image = New Bitmap(img)
                End Using

            End If
        Catch ex As Exception
            MessageBox.Show("Não foi possível carregar o cadastro completo: " & ex.Message)
        End Try
        ' The reader is closed after the Try block on both paths. The Nothing check covers a
        ' failure before ExecuteReader returned.
        If oRd IsNot Nothing Then oRd.Close()
        ' The connection is closed whether the record loaded fully, partly or not at all.
        oDB.Close()

        ' The form opens even after an error message, showing whatever fields were filled before
        ' the failure.
        Ca.ShowDialog()
    End Sub

    Private Sub Qminimize_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles Qminimize.ItemActivated
        ' Minimising the window also hides pinel and sets rapidinho to N, so both stay in step
        ' with the minimised state.
        Me.WindowState = FormWindowState.Minimized
        pinel.Visible = False
        rapidinho = "N"

    End Sub

    Private Sub QSair_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles QSair.ItemActivated
        ' Closes MENU itself. Unlike Shutdown, this does not call Application.Exit directly.
        Me.Close()

    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton2.Click
        Dim rt As New Meridiano
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton1.Click
        ' The start-menu buttons each open one tool form modally and dispose it afterwards,
        ' following the same pattern as the text viewers.
        Dim rt As New selecao
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton3.Click
        Dim rt As New sindromeS
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton4.Click
        Dim rt As New lingua
        ' The lingua form takes two RTF files, loaded into two separate boxes from the lingua
        ' folder under dir rather than the materias folder.
        rt.introducao.LoadFile(dir & "\lingua\" & "Língua Introdução.rtf", RichTextBoxStreamType.RichText)
        ' Both files must load before the dialog opens; if either is missing, the exception stops
        ' the handler before ShowDialog.
        rt.hipoglossoR.LoadFile(dir & "\lingua\" & "A Região do Hipoglosso.rtf", RichTextBoxStreamType.RichText)
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub CloudStartMenuButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton8.Click
        Dim rt As New CadastroAula
        rt.ShowDialog()
        rt.Dispose()

    End Sub

    Private Sub CloudStartMenuButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton7.Click
        Dim rt As New procuraAula
        rt.ShowDialog()
        rt.Dispose()
    End Sub

    Private Sub CloudStartMenuButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloudStartMenuButton6.Click
        ' Same default-instance close-then-show sequence as the Paciente menu item, so both entry
        ' points open the same Paciente form in the same way.
        Paciente.Close()
        Paciente.ShowDialog()
    End Sub


End Class
