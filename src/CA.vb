' Lets the user edit the customer and print-header fields stored in the usuario table, and
' previews a one-page client form built from them. The save handlers build one UPDATE from the
' form's text boxes, passing each text through SqlTexto, and run it with ExecutarComando against
' every usuario row whose nome is not '----'. The logo handlers store or blank the logo path in
' the same rows and refresh the cara picture box. The preview handlers save first and then attach
' pdRelatorios_PrintPage, which reads the header lines, footer and logo path back from the table,
' so the preview shows what was just saved. Every database step closes the shared oDB connection
' and calls AbrirBanco before it runs.
Imports System
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.IO
Imports System.Management
Imports CloudToolkitN6
Imports RichTextBoxPrintCtrl


Public Class Ca
    ''' <summary>
    ''' tt1 to tt10, mm1 to mm4 and cc1 hold the field labels of the printed form;
    ''' pdRelatorios_PrintPage assigns them again at the start of every page before drawing them.
    ''' </summary>
    Dim tt2 As String
    Dim tt3 As String
    Dim tt1 As String
    Dim tt8 As String
    Dim tt7 As String
    Dim tt10 As String
    Dim tt9 As String
    Dim tt4 As String
    Dim tt5 As String
    Dim tt6 As String
    Dim mm3 As String
    Dim mm2 As String
    Dim mm1 As String
    Dim mm4 As String
    Dim cc1 As String
    Dim ende As String
    Dim numeu As String
    Dim centr As Double = 0
    Dim linha As Integer = 0
    ''' <summary>
    ''' tamanhoString and x hold the measured size and the computed left edge of a centred title;
    ''' pdRelatorios_PrintPage reuses them for both titles, so each value is only good until the
    ''' next measurement.
    ''' </summary>
    Private tamanhoString As SizeF
    Dim x As Integer
    ''' <summary>
    ''' Path of the most recently chosen logo file, set by the logo pickers just before they write
    ''' it to the database.
    ''' </summary>
    Dim logotipo As String = ""

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal: O'Neil becomes
    ''' O''Neil, which the database reads back as O'Neil.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Form-level Enter handling: Enter is turned into a Tab, moving focus to the next control, and
    ''' TextBox11 is upper-cased if it has focus; marking the key handled keeps Enter itself out of
    ''' the control.
    ''' </summary>
    Private Sub Registro_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If TextBox11.Focused Then TextBox11.Text = TextBox11.Text.ToUpper
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Registro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Textbox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Textbox4.KeyPress


       
    End Sub

    Private Sub Textbox4_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Textbox4.MaskInputRejected
       
    End Sub

    ''' <summary>
    ''' On Enter, upper-cases the state box before focus moves on, so a typed "sp" is saved as "SP"
    ''' in the estado column.
    ''' </summary>
    Private Sub TextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Dim st_upper As String = TextBox11.Text
            TextBox11.Text = st_upper.ToUpper
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged

    End Sub

    ''' <summary>
    ''' Same Enter-to-Tab handling for the name box; the save handlers also apply ToUpper to this
    ''' text, so the stored name is upper case either way.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Dim st_upper As String = TextBox1.Text
            TextBox1.Text = st_upper.ToUpper
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Writes four numeric settings from TextBox31 to TextBox34 into the usuario rows selected by
    ''' the ge comparison.
    ''' </summary>
    Private Sub gravei()

        Try

            oDB.Close()
            AbrirBanco()

            Dim texto0 As String = "2222222222222222222222231"

            Dim up As String = ""
            up = up & " UPDATE usuario "
            ' These values are concatenated without quotes, so each box must hold a valid numeric
            ' literal; text or an empty box makes the statement invalid.
            up = up & "  SET um = " & TextBox31.Text & ", "
            up = up & "     dois = " & TextBox32.Text & ", "
            up = up & "     tres = " & TextBox33.Text & ", "
            up = up & "     quatro = " & TextBox34.Text & " "
            up = up & "   WHERE ge <> " & texto0

            ' Any failure here, including a malformed statement, is caught by the empty Catch, so
            ' the caller gets no sign that nothing was written.
            ExecutarComando(up)
        Catch ex As Exception

        End Try


    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Builds the one-page anamnesis form. Header lines, footer and logo path come from the first
    ''' row of usuario. If the read fails, a message is shown and desenhu, cabeca1..3 and rodinha
    ''' keep whatever they held before.
    ''' </summary>
    Private Sub pdRelatorios_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim sf As StringFormat = New StringFormat()
        sf.Trimming = StringTrimming.Word
        ' "seta" variaveis de medida A serem usadas
        Dim ultimoY As Single = 0.0
        Dim ultimaaltura As Single = 0.0
        Dim Ltempo As Integer = 0
        ' MarginBounds and PageBounds are in hundredths of an inch; most positions below are fixed
        ' y values, not offsets from topMargin.
        Dim leftMargin As Single = e.MarginBounds.Left
        Dim topMargin As Single = e.MarginBounds.Top + 100
        Dim rightMargin As Single = e.MarginBounds.Right
        Dim bottomMargin As Single = e.MarginBounds.Bottom
        Dim margem As String = e.MarginBounds.Location.X.ToString
        Dim margemx As Single = e.MarginBounds.X

        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center
        Dim formatoLinha As New StringFormat()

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

        ' Labels are reset on every page, so anything that changed these fields earlier has no
        ' effect on what is drawn.
        tt2 = "Endereço : "
        tt1 = "Cliente : "
        tt3 = "Número  "
        tt8 = "Cidade: "
        tt7 = "Estado: "
        tt10 = "Bairro: "
        mm3 = "CEP: "
        tt9 = "Complemento: "
        mm1 = "Telefone: "
        mm2 = "Data de nascimento: "
        tt4 = "Estado civil: "
        tt5 = "Profissão: "
        tt6 = "Religião: "
        mm4 = "CPF: "
        cc1 = "Sexo: "

        ' The connection is closed and reopened here because this handler runs from the preview,
        ' after the save handler has already closed oDB.
        oDB.Close()
        AbrirBanco()

        Dim cmd As OleDbCommand
        Dim reader As OleDbDataReader = Nothing


        Try
            cmd = New OleDbCommand("select * from USUARIO ", oDB)
            reader = cmd.ExecuteReader
            ' The result of Read is not checked; when the table has no row, the first column
            ' access throws and ends in the Catch below.
            reader.Read()

            ' Assignments run in order, so if a later column fails, for example a DBNull in CA2
            ' that cannot become a String, desenhu and cabeca1 already hold the new values while
            ' the rest keep the old ones.
            desenhu = reader("logo")
            cabeca1 = reader("CA1")
            cabeca2 = reader("CA2")
            cabeca3 = reader("CA3")
            rodinha = reader("RODAP")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Closing the reader in Finally frees the connection for later commands even when
            ' reading fails.
            If reader IsNot Nothing Then reader.Close()
        End Try


        ' The logo is drawn only when the stored path names an existing file; otherwise the header
        ' prints without an image.
        If System.IO.File.Exists(desenhu) = True And (desenhu <> "") Then

            ' Image.FromFile keeps the file open until the image is disposed, so Using releases it
            ' as soon as it has been drawn at its own size.
            Using logo As Image = Drawing.Image.FromFile(desenhu.ToString)
                e.Graphics.DrawImage(logo, leftMargin, 20)
            End Using

        End If

        ' Three header lines, 20 units apart, start 110 units to the right of the left margin.
        e.Graphics.DrawString(cabeca1, fontPrintingTitle, Brushes.Black, leftMargin + 110, 50, formatoLinha)
        e.Graphics.DrawString(cabeca2, fontPrintingTitle, Brushes.Black, leftMargin + 110, 70, formatoLinha)
        e.Graphics.DrawString(cabeca3, fontPrintingTitle, Brushes.Black, leftMargin + 110, 90, formatoLinha)
        ' The frame runs from y 138 to 280 (138 + 142), enclosing the title at 140 and the label
        ' rows at 160 to 260.
        e.Graphics.DrawRectangle(Pens.Black, 99, 138, 650, 142)

        tamanhoString = e.Graphics.MeasureString("Ficha do cliente", titulox, e.PageBounds.Width)
        ' Centres the title on the page: with a page 850 wide and a title 151 wide, (850 − 151) /
        ' 2 = 349.5, which the Integer x rounds to 350.
        x = (e.PageBounds.Width - tamanhoString.Width) / 2
        e.Graphics.DrawString("Ficha do cliente", titulox, Brushes.Black, x, 140, formatoLinha)

        e.Graphics.DrawString(tt1, fontPrintingTitle, Brushes.Black, leftMargin, 160, formatoLinha)
        e.Graphics.DrawString(tt2, fontPrintingTitle, Brushes.Black, leftMargin, 180, formatoLinha)
        ' Labels that share a y value sit on the same row, with the second one shifted right by a
        ' fixed offset such as 450 or 530.
        e.Graphics.DrawString(tt3, fontPrintingTitle, Brushes.Black, leftMargin + 530, 180, formatoLinha)
        e.Graphics.DrawString(tt8, fontPrintingTitle, Brushes.Black, leftMargin, 200, formatoLinha)
        e.Graphics.DrawString(tt7, fontPrintingTitle, Brushes.Black, leftMargin + 450, 200, formatoLinha)
        e.Graphics.DrawString(tt10, fontPrintingTitle, Brushes.Black, leftMargin, 220, formatoLinha)
        e.Graphics.DrawString(mm3, fontPrintingTitle, Brushes.Black, leftMargin + 450, 220, formatoLinha)

        e.Graphics.DrawString(mm1, fontPrintingTitle, Brushes.Black, leftMargin, 240, formatoLinha)
        e.Graphics.DrawString(tt9, fontPrintingTitle, Brushes.Black, leftMargin + 160, 240, formatoLinha)
        e.Graphics.DrawString(mm4, fontPrintingTitle, Brushes.Black, leftMargin, 260, formatoLinha)
        e.Graphics.DrawString(cc1, fontPrintingTitle, Brushes.Black, leftMargin + 450, 260, formatoLinha)

        tamanhoString = e.Graphics.MeasureString("Anamnese", titulo2, e.PageBounds.Width)
        x = (e.PageBounds.Width - tamanhoString.Width) / 2
        ' At y 285 the subtitle sits just below the bottom edge of the frame at 280.
        e.Graphics.DrawString("Anamnese", titulo2, Brushes.Black, x, 285, formatoLinha)

        ' The footer rule is drawn 10 units above the bottom margin, and the footer text starts on
        ' the margin itself.
        e.Graphics.DrawLine(myPen, leftMargin, bottomMargin - 10, rightMargin, bottomMargin - 10)
        Dim dataImp As Date
        ' FormatDateTime yields a date-only string that is turned back into a Date at midnight;
        ' VB's conversion of a midnight Date to text shows only the date, so no time is printed.
        dataImp = FormatDateTime(Date.Now, DateFormat.ShortDate)
        e.Graphics.DrawString(rodinha & " -- " & "Data da impressão " & dataImp, FontDescri, Brushes.Black, leftMargin, bottomMargin, formatoLinha)
        ' HasMorePages is never set, so the document always ends after this single page.
        e.Graphics.DrawString("Página : 1", FontDescri, Brushes.Black, rightMargin - 50, bottomMargin, formatoLinha)

        ' Every font, pen and format created above is disposed here, because each page creates a
        ' new set.
        formatoLinha.Dispose()
        sf.Dispose()
        stringFormat.Dispose()
        myPen.Dispose()
        fontPrintingTitle.Dispose()
        fontPrintingTitleSub.Dispose()
        fontPrintingTitleSubx.Dispose()
        titulox.Dispose()
        titulo2.Dispose()
        fontPrintingText.Dispose()
        FontDescri.Dispose()
        FontDescri1.Dispose()


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' With Resume Next, a failing statement is skipped and execution goes on: if CDate rejects
        ' the picker text, that assignment is skipped, the statement still reads "nome = '…',
        ' estadocivil = …", and the update runs without changing nascimento.
        On Error Resume Next


        oDB.Close()
        AbrirBanco()

        'salvando os dados do usuario

        Dim up As String = ""
        up = up & " UPDATE usuario "
        up = up & " SET nome = '" & SqlTexto(TextBox1.Text.ToUpper) & "', "
        ' The Date is turned back into text using the current culture, so the stored string
        ' follows the machine's short date format.
        up = up & "     nascimento =   '" & CDate(DateTimePicker1.Text) & "',   "
        up = up & "     estadocivil =   '" & SqlTexto(TextBox2.Text) & "',   "
        up = up & "     sexo =   '" & SqlTexto(ComboBox1.Text) & "',   "
        up = up & "     cpf =   '" & SqlTexto(Textbox4.Text) & "',   "
        up = up & "     email =   '" & SqlTexto(TextBox5.Text) & "',   "
        up = up & "     endereco =   '" & SqlTexto(TextBox6.Text) & "',   "
        up = up & "     numero =   '" & SqlTexto(TextBox7.Text) & "',   "
        up = up & "     bairro =   '" & SqlTexto(TextBox8.Text) & "',   "
        up = up & "     complemento =   '" & SqlTexto(TextBox9.Text) & "',   "
        up = up & "     cidade =   '" & SqlTexto(TextBox10.Text) & "',   "
        up = up & "     estado =   '" & SqlTexto(TextBox11.Text) & "',   "
        up = up & "     cep =   '" & SqlTexto(TextBox12.Text) & "',   "
        up = up & "     profissao =   '" & SqlTexto(TextBox13.Text) & "',   "
        up = up & "     ca1 =   '" & SqlTexto(TextBox3.Text) & "',   "
        up = up & "     ca2 =   '" & SqlTexto(TextBox15.Text) & "',   "
        up = up & "     ca3 =   '" & SqlTexto(TextBox16.Text) & "',   "
        up = up & "     rodap =   '" & SqlTexto(TextBox17.Text) & "',   "
        up = up & "     telefone =   '" & SqlTexto(TextBox14.Text) & "'   "
        ' Every row whose nome is not exactly '----' gets the same values; under SQL rules a row
        ' with a NULL nome does not match and is left unchanged.
        up = up & " WHERE nome <> '----' "

        ExecutarComando(up)

        oDB.Close()
        ' The form closes even if some steps above failed, because Resume Next skipped them.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Lets the user pick a logo image, shows it in cara and stores its path in every matched
    ''' usuario row.
    ''' </summary>
    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim desenho As OpenFileDialog
        desenho = New OpenFileDialog()
        desenho.Title = "Abrir imagem - Escolha uma imagem com dimensões de até 95 x 110"
        desenho.Filter = "JPEG (*.jpg)|*.jpg|Bitmap (*.bmp)|*.bmp|GIF (*.gif)|*.gif|PNG (*.png)|*.png"
        If desenho.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim strFilePath As String = desenho.FileName
            Me.Text = strFilePath
            logotipo = strFilePath
            ' Image.FromFile throws on a file that is not an image; that happens outside the Try,
            ' after Me.Text and logotipo have already changed.
            cara.Image = Image.FromFile(strFilePath)

            oDB.Close()
            AbrirBanco()

            Try
                Dim up As String = ""
                up = up & " UPDATE usuario "
                up = up & " SET logo = '" & SqlTexto(logotipo) & "' "
                up = up & " WHERE nome <> '----' "

                ExecutarComando(up)
            Catch ex As Exception

            End Try

        End If

    End Sub


    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only a Yes answer clears the stored logo path.
        Dim bperg1 As MsgBoxResult = MsgBox("Limpar a  a logo:", MsgBoxStyle.YesNo, "FENLALOR")
        If bperg1 = MsgBoxResult.Yes Then


            Try
                Dim up As String = ""


                oDB.Close()
                AbrirBanco()

                up = up & " UPDATE usuario "
                up = up & " SET logo = '' "
                up = up & " WHERE nome <> '----' "

                ExecutarComando(up)
            Catch ex As Exception

            End Try

            ' cara is reset to the branco resource even when the update above failed, so the
            ' screen can differ from what is stored.
            oDB.Close()
            cara.Image = My.Resources.branco
        End If
    End Sub

    ''' <summary>
    ''' Saves the form and then opens a preview of the printed header and footer; no error handling
    ''' surrounds the save, so a CDate or database failure leaves the handler before the preview is
    ''' reached.
    ''' </summary>
    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oDB.Close()
        AbrirBanco()

        'salvando os dados do usuario

        Dim up As String = ""
        up = up & " UPDATE usuario "
        up = up & " SET nome = '" & SqlTexto(TextBox1.Text.ToUpper) & "', "
        up = up & "     nascimento =   '" & CDate(DateTimePicker1.Text) & "',   "
        up = up & "     estadocivil =   '" & SqlTexto(TextBox2.Text) & "',   "
        up = up & "     sexo =   '" & SqlTexto(ComboBox1.Text) & "',   "
        up = up & "     cpf =   '" & SqlTexto(Textbox4.Text) & "',   "
        up = up & "     email =   '" & SqlTexto(TextBox5.Text) & "',   "
        up = up & "     endereco =   '" & SqlTexto(TextBox6.Text) & "',   "
        up = up & "     numero =   '" & SqlTexto(TextBox7.Text) & "',   "
        up = up & "     bairro =   '" & SqlTexto(TextBox8.Text) & "',   "
        up = up & "     complemento =   '" & SqlTexto(TextBox9.Text) & "',   "
        up = up & "     cidade =   '" & SqlTexto(TextBox10.Text) & "',   "
        up = up & "     estado =   '" & SqlTexto(TextBox11.Text) & "',   "
        up = up & "     cep =   '" & SqlTexto(TextBox12.Text) & "',   "
        up = up & "     profissao =   '" & SqlTexto(TextBox13.Text) & "',   "
        up = up & "     ca1 =   '" & SqlTexto(TextBox3.Text) & "',   "
        up = up & "     ca2 =   '" & SqlTexto(TextBox15.Text) & "',   "
        up = up & "     ca3 =   '" & SqlTexto(TextBox16.Text) & "',   "
        up = up & "     rodap =   '" & SqlTexto(TextBox17.Text) & "',   "
        up = up & "     telefone =   '" & SqlTexto(TextBox14.Text) & "'   "
        up = up & " WHERE nome <> '----' "

        ExecutarComando(up)
        oDB.Close()

        Dim impDocumento As New PrintDocument()
        Dim impDialogo As New PrintDialog()

        'laco de impresssão
        Dim pdRelatorios As PrintDocument
        Dim pdDialog2 As PrintDialog


        pdDialog2 = New Windows.Forms.PrintDialog()
        pdRelatorios = New PrintDocument()
        ' pdRelatorios_PrintPage reads its header values from the database, not from the text
        ' boxes, which is why the UPDATE has to finish first.
        AddHandler pdRelatorios.PrintPage, AddressOf Me.pdRelatorios_PrintPage


        ' The preview calls PrintPage to render the page, and printing from the preview calls it
        ' again, so the table is read once for each render.
        Dim pprev As PrintPreviewDialog = New PrintPreviewDialog
        Try

            With pprev
                .Document = pdRelatorios
                .WindowState = FormWindowState.Maximized
                ' A zoom of 1 shows the page at 100 percent.
                .PrintPreviewControl.Zoom = 1
                .Text = "Cabeçalho e rodapé da Ficha de anamnese"
                .ShowDialog()
            End With


        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Sub
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        ' With On Error GoTo, a failing statement, for example CDate or ExecutarComando, jumps to
        ' the message below. The form then stays open, so the edits are not lost.
        On Error GoTo FalhaGravacao


        oDB.Close()
        AbrirBanco()

        'salvando os dados do usuario

        Dim up As String = ""
        up = up & " UPDATE usuario "
        up = up & " SET nome = '" & SqlTexto(TextBox1.Text.ToUpper) & "', "
        up = up & "     nascimento =   '" & CDate(DateTimePicker1.Text) & "',   "
        up = up & "     estadocivil =   '" & SqlTexto(TextBox2.Text) & "',   "
        up = up & "     sexo =   '" & SqlTexto(ComboBox1.Text) & "',   "
        up = up & "     cpf =   '" & SqlTexto(Textbox4.Text) & "',   "
        up = up & "     email =   '" & SqlTexto(TextBox5.Text) & "',   "
        up = up & "     endereco =   '" & SqlTexto(TextBox6.Text) & "',   "
        up = up & "     numero =   '" & SqlTexto(TextBox7.Text) & "',   "
        up = up & "     bairro =   '" & SqlTexto(TextBox8.Text) & "',   "
        up = up & "     complemento =   '" & SqlTexto(TextBox9.Text) & "',   "
        up = up & "     cidade =   '" & SqlTexto(TextBox10.Text) & "',   "
        up = up & "     estado =   '" & SqlTexto(TextBox11.Text) & "',   "
        up = up & "     cep =   '" & SqlTexto(TextBox12.Text) & "',   "
        up = up & "     profissao =   '" & SqlTexto(TextBox13.Text) & "',   "
        up = up & "     ca1 =   '" & SqlTexto(TextBox3.Text) & "',   "
        up = up & "     ca2 =   '" & SqlTexto(TextBox15.Text) & "',   "
        up = up & "     ca3 =   '" & SqlTexto(TextBox16.Text) & "',   "
        up = up & "     rodap =   '" & SqlTexto(TextBox17.Text) & "',   "
        up = up & "     telefone =   '" & SqlTexto(TextBox14.Text) & "'   "
        up = up & " WHERE nome <> '----' "

        ExecutarComando(up)

        oDB.Close()
        ' The form closes only after the UPDATE has run without error.
        Me.Close()
        ' Exit Sub keeps a successful save from falling through into the error label and showing a
        ' message.
        Exit Sub
FalhaGravacao:
        MessageBox.Show(Err.Description)
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Dim desenho As OpenFileDialog
        desenho = New OpenFileDialog()
        desenho.Title = "Abrir imagem - Escolha uma imagem com dimensões de até 95 x 110"
        desenho.Filter = "JPEG (*.jpg)|*.jpg|Bitmap (*.bmp)|*.bmp|GIF (*.gif)|*.gif|PNG (*.png)|*.png"
        If desenho.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim strFilePath As String = desenho.FileName
            Me.Text = strFilePath
            logotipo = strFilePath
            ' The image is loaded before the update so that it can be shown only if the path was
            ' stored; a file that is not an image throws here, outside the Try.
            Dim novaImagem As Image = Image.FromFile(strFilePath)

            oDB.Close()
            AbrirBanco()

            Try
                Dim up As String = ""
                up = up & " UPDATE usuario "
                up = up & " SET logo = '" & SqlTexto(logotipo) & "' "
                up = up & " WHERE nome <> '----' "

                ExecutarComando(up)
                ' The previous image is disposed only after cara holds the new one, so the control
                ' never points at a disposed image.
                Dim imagemAnterior As Image = cara.Image
                cara.Image = novaImagem
                If imagemAnterior IsNot Nothing Then imagemAnterior.Dispose()
            Catch ex As Exception
                ' On failure the new image is released and cara keeps its old picture, though
                ' logotipo and the window title already show the new path.
                novaImagem.Dispose()
            End Try

        End If
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Dim bperg1 As MsgBoxResult = MsgBox("Limpar a  a logo:", MsgBoxStyle.YesNo, "FENLALOR")
        ' Any other answer leaves the logo unchanged.
        If bperg1 = MsgBoxResult.Yes Then


            Try
                Dim up As String = ""


                oDB.Close()
                AbrirBanco()

                up = up & " UPDATE usuario "
                up = up & " SET logo = '' "
                up = up & " WHERE nome <> '----' "

                ExecutarComando(up)
                ' Unlike the other clear handler, the picture is reset only when the update
                ' succeeded, so the screen matches what is stored.
                cara.Image = My.Resources.branco
            Catch ex As Exception

            End Try

            oDB.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same save-then-preview sequence as above; the preview reads back the rows written by this
    ''' UPDATE.
    ''' </summary>
    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        oDB.Close()
        AbrirBanco()

        'salvando os dados do usuario

        Dim up As String = ""
        up = up & " UPDATE usuario "
        up = up & " SET nome = '" & SqlTexto(TextBox1.Text.ToUpper) & "', "
        up = up & "     nascimento =   '" & CDate(DateTimePicker1.Text) & "',   "
        up = up & "     estadocivil =   '" & SqlTexto(TextBox2.Text) & "',   "
        up = up & "     sexo =   '" & SqlTexto(ComboBox1.Text) & "',   "
        up = up & "     cpf =   '" & SqlTexto(Textbox4.Text) & "',   "
        up = up & "     email =   '" & SqlTexto(TextBox5.Text) & "',   "
        up = up & "     endereco =   '" & SqlTexto(TextBox6.Text) & "',   "
        up = up & "     numero =   '" & SqlTexto(TextBox7.Text) & "',   "
        up = up & "     bairro =   '" & SqlTexto(TextBox8.Text) & "',   "
        up = up & "     complemento =   '" & SqlTexto(TextBox9.Text) & "',   "
        up = up & "     cidade =   '" & SqlTexto(TextBox10.Text) & "',   "
        up = up & "     estado =   '" & SqlTexto(TextBox11.Text) & "',   "
        up = up & "     cep =   '" & SqlTexto(TextBox12.Text) & "',   "
        up = up & "     profissao =   '" & SqlTexto(TextBox13.Text) & "',   "
        up = up & "     ca1 =   '" & SqlTexto(TextBox3.Text) & "',   "
        up = up & "     ca2 =   '" & SqlTexto(TextBox15.Text) & "',   "
        up = up & "     ca3 =   '" & SqlTexto(TextBox16.Text) & "',   "
        up = up & "     rodap =   '" & SqlTexto(TextBox17.Text) & "',   "
        up = up & "     telefone =   '" & SqlTexto(TextBox14.Text) & "'   "
        up = up & " WHERE nome <> '----' "

        ' An exception from CDate or ExecutarComando leaves the handler here, so neither the Close
        ' nor the preview runs.
        ExecutarComando(up)
        oDB.Close()

        Dim impDocumento As New PrintDocument()
        Dim impDialogo As New PrintDialog()

        'laco de impresssão
        Dim pdRelatorios As PrintDocument
        Dim pdDialog2 As PrintDialog


        pdDialog2 = New Windows.Forms.PrintDialog()
        pdRelatorios = New PrintDocument()
        AddHandler pdRelatorios.PrintPage, AddressOf Me.pdRelatorios_PrintPage


        Dim pprev As PrintPreviewDialog = New PrintPreviewDialog
        Try

            With pprev
                .Document = pdRelatorios
                .WindowState = FormWindowState.Maximized
                .PrintPreviewControl.Zoom = 1
                .Text = "Cabeçalho e rodapé da Ficha de anamnese"
                .ShowDialog()
            End With


        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Sub

End Class
