Imports System.Data.OleDb
Imports System.Management
Module Module1

    ''' <summary>
    ''' Single connection shared by every command here; AbrirBanco must open it before
    ''' ExecutarComando, ExecutarCo or CarregarDataSet run.
    ''' </summary>
    Public oDB As New OleDbConnection

    Public oie As String = "FENLALOR - Aulas"
    Public bdado As String = ""
    Public sicrano As String = ""
    Public dequem As Integer = 0
    Public soumdia As String = ""
    Public abertop As String = "N"
    Public fulanu As String = ""
    Public tirou As Double = 0
    Public rapidinho As String = "N"

    ''' <summary>
    ''' VB array bounds are upper indices, so pri holds 61 entries (0 to 60) and tira holds 101.
    ''' </summary>
    Public pri(60) As String
    Public tira(100) As String
    Public acres(100) As String
    Public acres1(100) As String
    Public acres2(100) As String
    Public orgaoyang(14) As String
    Public orgaoyin(14) As String
    Public orgaomais(14) As String
    Public orgaomenos(14) As String
    Public orgaotodos(26) As String
    Public orgaotodosnumero(26) As String
    Public pon(100) As String

    ''' <summary>
    ''' Read once when the module is first used; it is the folder of the executable.
    ''' </summary>
    Public dirr As String = Application.StartupPath.ToString
    Public dirs As String = dirr
    Public dir As String = dirs
    Public hds As String = (dirs)

    Public texxt As String
    Public voltei As String
    Public atualico As String
    Public puta As String
    Public quivu As String

    Public nomeagenda As String
    Public dataagenda As String
    Public oDataRow As System.Data.DataRow
    Public oDataTable As System.Data.DataTable

    Public cabeca1 As String
    Public cabeca2 As String
    Public cabeca3 As String
    Public rodinha As String
    Public desenhu As String
    Public aulia As String
    Public chato1 As String
    Public disminui As String
    Public constitu As String
    Public codigu1 As String
    Public maisaula As String
    Public serialico As String
    Public mostraponto As String
    Public parouno As String
    Public tudu1 As String
    Public contei2 As Double
    Public pontus As String
    Public codcod As String
    Public coisona As String
    Public t1 As String
    Public t2 As String
    Public t3 As String
    Public t8 As String
    Public t10 As String
    Public t7 As String
    Public m3 As String
    Public t9 As String
    Public m1 As String
    Public m2 As String
    Public t4 As String
    Public t5 As String
    Public t6 As String
    Public m4 As String
    Public c1 As String
    Public turmia As String
    Public numbro As String
    Public fafa As String
    Public achei As String
    Public nomeu As String
    Public nomeu1 As String
    Public nomeu2 As String
    Public nomeu3 As String
    Public nomeu4 As String
    Public editando As String
    Public editandotexto As String
    Public file_name1 As String
    Public quitovendo As String
    ' função Para fazer insert, update, delete etc.
    Public Sub ExecutarComando(ByVal sSQL As String)

        Dim oCommand As OleDbCommand = oDB.CreateCommand()

        Try

            With oCommand
                .CommandText = sSQL

                .CommandType = System.Data.CommandType.Text
                .ExecuteNonQuery()
            End With
        Catch oErr As Exception
            ' The error is shown and swallowed, so the caller cannot tell whether the command ran.
            MessageBox.Show(oErr.Message + vbCrLf + _
            "Se o problema continuar entre em contato com o departamento responsável.", _
            "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same as ExecutarComando except for the message box title.
    ''' </summary>
    Public Sub ExecutarCo(ByVal s1SQL As String)

        Dim oCommand As OleDbCommand = oDB.CreateCommand()

        Try

            With oCommand
                .CommandText = s1SQL
                .CommandType = System.Data.CommandType.Text
                .ExecuteNonQuery()
            End With
        Catch oErr As Exception
            MessageBox.Show(oErr.Message + vbCrLf + _
            "Se o problema continuar entre em contato com o departamento responsável.", _
            "Instituto Modelo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Função para efetuar as consultas
    'Passa-se como parametro o comando SQl
    Public Sub CarregarDataSet(ByVal sSQL As String)

        Dim oDataSet As New DataSet()
        Dim oDataAdapter As OleDbDataAdapter
        Dim oCommand As OleDbCommand
        oCommand = New OleDbCommand()

        'Criando objetos
        oDataAdapter = New OleDbDataAdapter()

        Try
            With oDataAdapter

                ' The result table is named Tabela1 instead of the default Table.
                .TableMappings.Add("Table", "Tabela1")
                oCommand = New OleDbCommand(sSQL, oDB)
                oCommand.CommandType = CommandType.Text

                .SelectCommand = oCommand
                'Carrego os dados do Data Adapter em meu Dataset.
                .Fill(oDataSet)

                'Libera recursos utilizados
                .Dispose()

            End With
            'Aceita todos os registros no Dataset.
            oDataSet.AcceptChanges()

            ' oDataTable receives the query result; after an error it is left as an empty table.
            oDataTable = oDataSet.Tables(0)
            oDataSet.Dispose()

        Catch oErr As Exception
            MessageBox.Show(oErr.Message + vbCrLf + _
            "Se o problema continuar entre em contato com o departamento responsável.", _
            "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Error)
            oDataTable = New System.Data.DataTable()

        End Try

    End Sub

    Public Sub AbrirBanco()
        'Criando objetos
        Dim oDataAdapter As New OleDbDataAdapter()
        Dim oCommand As OleDbCommand
        oCommand = New OleDbCommand()

        ' The database file abcd1.mdb must sit in the program folder; the Jet 4.0 provider is
        ' 32-bit only, so the process has to run as 32-bit.
        oDB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data source=" + dirr + "\abcd1.mdb"
        ' Open is not guarded, so calling AbrirBanco again while the connection is open throws,
        ' and that error reaches the caller.
        oDB.Open()
    End Sub

    ''' <summary>
    ''' The path of a point's text file in config, named after its code, found whatever the case of its
    ''' name (the lists write BP1, the file may be bp1.rtf); "" when the point has none.
    ''' </summary>
    Public Function arquivoDoPonto(ByVal codigo As String) As String
        For Each arquivo As String In IO.Directory.GetFiles(dir & "\config")
            If String.Compare(IO.Path.GetFileName(arquivo), codigo & ".rtf", True) = 0 Then Return arquivo
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Shows the point in mostraponto (a code such as "P6", taken from the first column of the
    ''' double-clicked row) in the Pontos window, with the text of config\<code>.rtf when there is one.
    ''' </summary>
    Public Sub mostra()
        If mostraponto = "" Then Exit Sub
        Pontos.qualmeridiano.Text = ""
        Pontos.qualponto.Text = "PONTO: " & mostraponto
        LiberarImagensPontos()
        Pontos.rtbdoc.Clear()
        Dim arquivo As String = arquivoDoPonto(mostraponto)
        If arquivo <> "" Then Pontos.rtbdoc.LoadFile(arquivo, RichTextBoxStreamType.RichText)
        Pontos.ShowDialog()
    End Sub

    ''' <summary>
    ''' How the editors read and write a file chosen in their dialogs: the second filter, "Text
    ''' Documents *.txt", as plain text; every other filter as rich text.
    ''' </summary>
    Public Function TipoPeloFiltro(ByVal indiceDoFiltro As Integer) As RichTextBoxStreamType
        If indiceDoFiltro = 2 Then Return RichTextBoxStreamType.PlainText
        Return RichTextBoxStreamType.RichText
    End Function

    ''' <summary>Empties a panel and disposes the controls taken off it (the forms embedded there).</summary>
    Public Sub EsvaziarPainel(ByVal painel As Control)
        Dim antigos(painel.Controls.Count - 1) As Control
        painel.Controls.CopyTo(antigos, 0)
        painel.Controls.Clear()
        For Each antigo As Control In antigos
            antigo.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Clears the Clipboard, as many form events do. When another process holds the clipboard open,
    ''' Clipboard.Clear throws ExternalException; the clipboard is then left as it is.
    ''' </summary>
    Public Sub LimparClipboard()
        Try
            Clipboard.Clear()
        Catch ex As System.Runtime.InteropServices.ExternalException
        End Try
    End Sub

    ''' <summary>
    ''' Takes the four pictures off the Pontos window and disposes them (each came from its own
    ''' Image.FromFile or My.Resources call), before a point link puts the next point's pictures there.
    ''' Pontos is hidden first when a non-modal link left it open, as ShowDialog throws on a visible form.
    ''' </summary>
    Public Sub LiberarImagensPontos()
        If Pontos.Visible Then Pontos.Hide()
        Dim antigas() As System.Drawing.Image = {Pontos.FIGURASUPERFICIAL.Image, Pontos.FIGURADERMATOMO.Image, Pontos.FIGURANERVO.Image, Pontos.agulha.Image}
        Pontos.FIGURASUPERFICIAL.Image = Nothing
        Pontos.FIGURADERMATOMO.Image = Nothing
        Pontos.FIGURANERVO.Image = Nothing
        Pontos.agulha.Image = Nothing
        For Each antiga As System.Drawing.Image In antigas
            If antiga IsNot Nothing Then antiga.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Builds the one-page anamnesis form. Header lines, footer and logo path come from the first
    ''' row of usuario. If the read fails, the empty Catch leaves desenhu, cabeca1..3 and rodinha
    ''' with whatever they held before.
    ''' </summary>
    Public Sub pdRelatorios_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim tt1, tt2, tt3, tt4, tt5, tt6, tt7, tt8, tt9, tt10 As String
        Dim mm1, mm2, mm3, mm4, cc1 As String
        Dim tamanhoString As SizeF
        Dim x As Integer

        Dim sf As StringFormat = New StringFormat()
        sf.Trimming = StringTrimming.Word
        ' "seta" variaveis de medida A serem usadas
        Dim ultimoY As Single = 0.0
        Dim ultimaaltura As Single = 0.0
        Dim Ltempo As Integer = 0
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim topMargin As Single = e.MarginBounds.Top + 100
        Dim rightMargin As Single = e.MarginBounds.Right
        Dim bottomMargin As Single = e.MarginBounds.Bottom
        Dim margem As String = e.MarginBounds.Location.X.ToString
        Dim margemx As Single = e.MarginBounds.X

        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center

        Dim myPen As Pen
        myPen = New Pen(Drawing.Color.Black, 1)


        'linhas de paginas
        Dim hCordenada As Single = 0.0
        Dim numeroLinha As Integer = 0

        'Set the printing fonts.
        Dim fontPrintingTitle As New Font("Arial", 9, FontStyle.Bold)
        Dim fontPrintingTitleSub As New Font("Arial", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim fontPrintingTitleSubx As New Font("Arial", 10, FontStyle.Strikeout Or FontStyle.Bold)
        Dim titulox As New Font("Arial", 15, FontStyle.Bold)
        Dim titulo2 As New Font("Arial", 15, FontStyle.Underline)
        Dim fontPrintingText As New Font("Arial", 12, FontStyle.Bold)
        Dim FontDescri As New Font("Arial", 8)
        Dim FontDescri1 As New Font("Arial", 9)

        'Variaveis de Totais
        Dim numeroCodigoAnt As Int32
        numeroCodigoAnt = 0

        tt2 = "Endereço : " & t2
        tt1 = "Cliente : " & t1
        tt3 = "Número  " & t3
        tt8 = "Cidade: " & t8
        tt7 = "Estado: " & t7
        tt10 = "Bairro: " & t10
        mm3 = "CEP: " & m3
        tt9 = "Complemento: " & t9
        mm1 = "Telefone: " & m1
        mm2 = "Data de nascimento: " & m2
        tt4 = "Estado civil: " & t4
        tt5 = "Profissão: " & t5
        tt6 = "Religião: " & t6
        mm4 = "CPF: " & m4
        cc1 = "Sexo: " & c1

        oDB.Close()
        AbrirBanco()

        Dim cmd As OleDbCommand
        Dim reader As OleDbDataReader


        Try
            cmd = New OleDbCommand("select * from USUARIO ", oDB)
            reader = cmd.ExecuteReader
            reader.Read()

            desenhu = reader("logo")
            cabeca1 = reader("CA1")
            cabeca2 = reader("CA2")
            cabeca3 = reader("CA3")
            rodinha = reader("RODAP")

        Catch ex As Exception

        End Try


        If System.IO.File.Exists(desenhu) = True And (desenhu <> "") Then

            ' The logo is drawn at its own pixel size from y = 20. The header text starts 110
            ' units to the right, so a logo wider than that overlaps it. The file dialog asks for
            ' at most 95 x 110 for this reason.
            e.Graphics.DrawImage(Drawing.Image.FromFile(desenhu.ToString), leftMargin, 20)

        End If

        ' The three header lines sit at y = 50, 70 and 90, just to the right of the logo area.
        ' Their y positions are absolute and do not follow topMargin.
        e.Graphics.DrawString(cabeca1, fontPrintingTitle, Brushes.Black, leftMargin + 110, 50, New StringFormat())
        e.Graphics.DrawString(cabeca2, fontPrintingTitle, Brushes.Black, leftMargin + 110, 70, New StringFormat())
        e.Graphics.DrawString(cabeca3, fontPrintingTitle, Brushes.Black, leftMargin + 110, 90, New StringFormat())
        ' This is a fixed box from y = 138 to 280 (138 + 142) around the client block. The label
        ' rows at y = 160 to 260 must stay inside it.
        e.Graphics.DrawRectangle(Pens.Black, 99, 138, 650, 142)

        tamanhoString = e.Graphics.MeasureString("Ficha do cliente", titulox, e.PageBounds.Width)
        ' This centers the title on the full page width, not the margins. For example, page width
        ' 850 and text width 150 give x = (850 - 150) / 2 = 350. Assigning to the Integer x rounds
        ' the result.
        x = (e.PageBounds.Width - tamanhoString.Width) / 2
        e.Graphics.DrawString("Ficha do cliente", titulox, Brushes.Black, x, 140, New StringFormat())

        e.Graphics.DrawString(tt1, fontPrintingTitle, Brushes.Black, leftMargin, 160, New StringFormat())
        e.Graphics.DrawString(tt2, fontPrintingTitle, Brushes.Black, leftMargin, 180, New StringFormat())
        e.Graphics.DrawString(tt3, fontPrintingTitle, Brushes.Black, leftMargin + 530, 180, New StringFormat())
        e.Graphics.DrawString(tt8, fontPrintingTitle, Brushes.Black, leftMargin, 200, New StringFormat())
        e.Graphics.DrawString(tt7, fontPrintingTitle, Brushes.Black, leftMargin + 450, 200, New StringFormat())
        e.Graphics.DrawString(tt10, fontPrintingTitle, Brushes.Black, leftMargin, 220, New StringFormat())
        e.Graphics.DrawString(mm3, fontPrintingTitle, Brushes.Black, leftMargin + 450, 220, New StringFormat())

        e.Graphics.DrawString(mm1, fontPrintingTitle, Brushes.Black, leftMargin, 240, New StringFormat())
        e.Graphics.DrawString(tt9, fontPrintingTitle, Brushes.Black, leftMargin + 160, 240, New StringFormat())
        e.Graphics.DrawString(mm4, fontPrintingTitle, Brushes.Black, leftMargin, 260, New StringFormat())
        e.Graphics.DrawString(cc1, fontPrintingTitle, Brushes.Black, leftMargin + 450, 260, New StringFormat())

        tamanhoString = e.Graphics.MeasureString("Anamnese", titulo2, e.PageBounds.Width)
        x = (e.PageBounds.Width - tamanhoString.Width) / 2
        e.Graphics.DrawString("Anamnese", titulo2, Brushes.Black, x, 285, New StringFormat())

        ' The rule is drawn 10 units above the bottom margin. The footer text starts at the margin
        ' itself, so it prints below the margin area.
        e.Graphics.DrawLine(myPen, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)
        Dim dataImp As Date
        ' The date goes through a short-date string and back into a Date, so only the day is kept.
        ' The footer then shows the date without a time.
        dataImp = FormatDateTime(Date.Now, DateFormat.ShortDate)
        e.Graphics.DrawString(rodinha & " -- " & "Data da impressão " & dataImp, FontDescri, Brushes.Black, leftMargin, bottomMargin, New StringFormat())
        ' HasMorePages is never set, so the document always ends after this page. That is why the
        ' page number can be a fixed string.
        e.Graphics.DrawString("Página : 1", FontDescri, Brushes.Black, rightMargin - 50, bottomMargin, New StringFormat())


    End Sub

End Module
