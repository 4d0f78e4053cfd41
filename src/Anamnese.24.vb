Imports System.Data.OleDb

Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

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

    ''' <summary>
    ''' Builds the one-page anamnesis form. Header lines, footer and logo path come from the first
    ''' row of usuario. If the read fails, the empty Catch leaves desenhu, cabeca1..3 and rodinha
    ''' with whatever they held before.
    ''' </summary>
    Private Sub pdRelatorios_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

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

End Class
