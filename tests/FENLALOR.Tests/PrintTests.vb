Imports System.Diagnostics
Imports System.Text

''' <summary>Jobs that print straight to the default printer (tests/printer.sh: CUPS printer PDF).</summary>
Public Class PrintTests
    ''' <summary>
    ''' cups-pdf writes each job sent to the default printer here as a PDF.
    ''' </summary>
    Private Const Saida As String = "/var/spool/cups-pdf/out"

    ''' <summary>The text of the PDFs that cups-pdf writes after the given moment, once one holds the expected text (or after a minute).</summary>
    Friend Shared Function Printed(since As Date, expected As String) As String
        ' The polling runs up to 120 rounds 500 ms apart, about a minute. Each round re-reads
        ' every PDF written since the given time. If the expected text never appears, the last
        ' text read is returned, so the caller's Contains assertion fails showing what was
        ' printed.
        Dim text As String = ""
        For i As Integer = 1 To 120
            text = ""
            ' Only PDFs whose last write is at or after since are read. The callers pass a time
            ' one second before the job starts.
            For Each pdf In New DirectoryInfo(Saida).GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= since)
                ' pdftotext writes to standard output when given "-" as its output file. The path
                ' is quoted so spaces in it survive.
                Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                ' Standard output is read to the end before WaitForExit, so a full pipe cannot
                ' block the child while the test waits for it.
                text &= p.StandardOutput.ReadToEnd()
                p.WaitForExit()
            Next
            ' Mono's printing sets "fi" as one glyph; pdftotext gives it back as the ligature.
            text = text.Normalize(NormalizationForm.FormKC)
            If text.Contains(expected) Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Return text
    End Function

    <Fact>
    Public Sub BlankFormIsPrintedOnTheDefaultPrinter()
        Dim ficha As New RichTextBox()
        ' LoadFile with no stream type reads rich text. The form's plain text is then what the
        ' printout must contain.
        ficha.LoadFile(Path.Combine(Module1.dir, "FICHA.rtf"))
        ' Since is set one second back, so a PDF stamped in the same second as the click still
        ' counts.
        Dim since As Date = Date.Now.AddSeconds(-1)
        Dim form As New Paciente()
        Using d As New Dialogs()
            Ui.Raise(form.Button2, "Click")
            Assert.Equal({"Imprimir ficha em branco?"}, d.Messages())
        End Using
        Assert.Contains(ficha.Text.Trim(), Printed(since, ficha.Text.Trim()))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub IntakeRecordIsPrintedOnTheDefaultPrinter()
        Dim since As Date = Date.Now.AddSeconds(-1)
        ' the intake that "Fazer avaliação" opens for a saved patient, printed from there
        Dim p = EvaluationTests.ComPaciente("TESTE IMPRESSAO FICHA")
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim form = DirectCast(f, anamneseNew.form1)
                            ' This answer must come out on the page after its question, as checked
                            ' below.
                            form.TextBox6.Text = "Deita as 23h, impresso"
                            Using inner As New Dialogs()
                                Ui.Raise(form.CloudStartMenuButton5, "Click")
                                ' The nested Dialogs catches the print question raised from inside
                                ' the intake.
                                Assert.Equal({"Imprimir ficha?"}, inner.Messages())
                            End Using
                        End Sub
            ' Button6 opens the intake for the patient.
            Ui.Raise(p.Button6, "Click")
            Assert.IsType(Of anamneseNew.form1)(d.Forms.Single())
        End Using
        p.Close()
        ' The wait ends once this unique text is printed.
        Dim text As String = Printed(since, "Deita as 23h, impresso")
        Assert.Contains("Ficha do cliente", text)
        Assert.Contains("Cliente : TESTE IMPRESSAO FICHA", text)
        Assert.Contains("Endereço : Rua do Ouvidor", text)
        Assert.Contains("A que horas costuma se deitar? Deita as 23h, impresso", text)
    End Sub

    <Fact>
    Public Sub IntakeWithManyEarPointsIsPrinted()
        Dim since As Date = Date.Now.AddSeconds(-1)
        Dim p = EvaluationTests.ComPaciente("TESTE IMPRESSAO ORELHA")
        Using d As New Dialogs()
            d.OnShown = Sub(f)
                            Dim form = DirectCast(f, anamneseNew.form1)
                            ' 32 ear points saved for this evaluation, as the auricular window saves them
                            For i = 1 To 32
                                ' The 32 rows are inserted while the intake is shown, before
                                ' printing. Their codes come from ToString("00"), so they run from
                                ' A01 to A32.
                                Db.Run("INSERT INTO auricula(nome, codpac, busca, ponto) VALUES (?, ?, ?, ?)", form.TextBox1.Text, CLng(p.codigu.Text), form.tud.Text, "A" & i.ToString("00"))
                            Next
                            Using inner As New Dialogs()
                                Ui.Raise(form.CloudStartMenuButton5, "Click")
                            End Using
                        End Sub
            Ui.Raise(p.Button6, "Click")
        End Using
        p.Close()
        ' The printed list begins with A01, A02, A03 in order, joined by a comma and a space.
        Assert.Contains("Pontos auriculares: A01, A02, A03", Printed(since, "Pontos auriculares: A01, A02, A03"))
    End Sub
End Class
