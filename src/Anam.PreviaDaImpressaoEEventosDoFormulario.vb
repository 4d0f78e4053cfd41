' Prints the anamnesis form as a chain of up to eight modal print previews and wires form-level
' housekeeping. Button6_Click prepares report state through the form's helper routines and clears
' the shared pri and acabou buffers. It then opens one preview per page handler in a fixed order,
' pdRelatorios_PrintPage first and pdd2 through pdd8 after. The shared pula field is reset before
' the chain and checked before each later preview, so a value of "nao" stops the remaining pages.
' The first document's EndPrint closes oDB, Anam_Load reopens it through AbrirBanco, and every
' Anam_ form event handler calls LimparClipboard.
#Region " Option Statements "

Option Strict On
Option Explicit On
Option Infer Off

#End Region

#Region " Imports Statements "

Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Qios.DevSuite.Components

#End Region
Partial Public Class Anam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to an empty string at the start of Button6_Click and compared with "nao" before each of
    ''' previews two to eight; any other value, including Nothing, lets the chain continue.
    ''' </summary>
    Public pula As String

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

#Region " Nested Members "

    '----------------------------------------------------------------------------------------------------
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Both titles are blanked before the helper calls, so the helpers and page handlers start
        ' from empty titles on every print.
        RelatorioTitulo = ""
        RelatorioTitulo2 = ""
        muitacoisa()
        gravei()
        calculei()
        pula = ""
        Dim i As Integer

        ' Indices 0 to 59 are cleared, so pri and acabou must each hold at least 60 elements; a
        ' shorter array throws IndexOutOfRangeException here, outside any Try.
        For i = 0 To 59
            pri(i) = ""
            acabou(i) = ""
        Next

        Dim printDoc As New System.Drawing.Printing.PrintDocument
        Dim SetupThePrinting As System.Windows.Forms.PrintDialog = New System.Windows.Forms.PrintDialog()
        Dim theprint As System.Windows.Forms.PrintDialog = New System.Windows.Forms.PrintDialog()
        Dim PrintDocument1 As New System.Drawing.Printing.PrintDocument()
        ' Only this first document gets BeginPrint and EndPrint handlers, so End_Print and its
        ' oDB.Close run for this preview alone and not for pages two to eight.
        AddHandler PrintDocument1.PrintPage, AddressOf pdRelatorios_PrintPage
        AddHandler PrintDocument1.BeginPrint, AddressOf Me.Begin_Print
        AddHandler PrintDocument1.EndPrint, AddressOf Me.End_Print
        Dim MostrarPrevia As New System.Windows.Forms.PrintPreviewDialog
        ' ShowDialog is modal, so the method waits here until the user closes the preview. An
        ' exception thrown inside the Try is shown as its full ToString text, including the stack
        ' trace, and the method still goes on to the next page.
        Try
            With MostrarPrevia
                .Document = PrintDocument1
                .WindowState = FormWindowState.Maximized
                ' A zoom of 1 shows the page at 100 percent instead of fitting it to the window.
                .PrintPreviewControl.Zoom = 1
                .Text = "Impressão - Ficha de anamnese"
                .ShowDialog()
            End With
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.ToString)
        End Try
        ' Disposal runs after the dialog closes and also after a caught exception, because the
        ' Catch does not leave the method.
        MostrarPrevia.Dispose()
        PrintDocument1.Dispose()
        printDoc.Dispose()
        SetupThePrinting.Dispose()
        theprint.Dispose()


        ' The same preview block repeats for pdd2 to pdd8. Each is skipped once pula holds "nao",
        ' and since this method only ever sets it to an empty string, that value must come from
        ' code that runs while an earlier preview is open.
        If pula <> "nao" Then


            Dim PrintDocument2 As New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument2.PrintPage, AddressOf Me.pdd2_PrintPage
            Dim MostrarPrevia2 As New System.Windows.Forms.PrintPreviewDialog
            Try
                With MostrarPrevia2
                    .Document = PrintDocument2
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.ToString)
            End Try
            MostrarPrevia2.Dispose()
            PrintDocument2.Dispose()
        End If


        ' The flag is checked again here, so "nao" set while page two is shown also skips pages
        ' three to eight.
        If pula <> "nao" Then


            Dim PrintDocument3 As New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument3.PrintPage, AddressOf Me.pdd3_PrintPage
            Dim MostrarPrevia3 As New System.Windows.Forms.PrintPreviewDialog
            Try
                With MostrarPrevia3
                    .Document = PrintDocument3
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.ToString)
            End Try
            MostrarPrevia3.Dispose()
            PrintDocument3.Dispose()
        End If


        If pula <> "nao" Then

            Dim PrintDocument4 As New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument4.PrintPage, AddressOf Me.pdd4_PrintPage
            Dim MostrarPrevia4 As New System.Windows.Forms.PrintPreviewDialog
            Try
                With MostrarPrevia4
                    .Document = PrintDocument4
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.ToString)
            End Try
            MostrarPrevia4.Dispose()
            PrintDocument4.Dispose()
        End If

        If pula <> "nao" Then


            Dim PrintDocument5 As New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument5.PrintPage, AddressOf Me.pdd5_PrintPage
            Dim MostrarPrevia5 As New System.Windows.Forms.PrintPreviewDialog
            Try
                With MostrarPrevia5
                    .Document = PrintDocument5
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.ToString)
            End Try
            MostrarPrevia5.Dispose()
            PrintDocument5.Dispose()
        End If

        If pula <> "nao" Then

            Dim PrintDocument6 As New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument6.PrintPage, AddressOf Me.pdd6_PrintPage
            Dim MostrarPrevia6 As New System.Windows.Forms.PrintPreviewDialog
            Try
                With MostrarPrevia6
                    .Document = PrintDocument6
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.ToString)
            End Try
            MostrarPrevia6.Dispose()
            PrintDocument6.Dispose()
        End If

        If pula <> "nao" Then


            Dim PrintDocument7 As New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument7.PrintPage, AddressOf Me.pdd7_PrintPage
            Dim MostrarPrevia7 As New System.Windows.Forms.PrintPreviewDialog
            Try
                With MostrarPrevia7
                    .Document = PrintDocument7
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.ToString)
            End Try
            MostrarPrevia7.Dispose()
            PrintDocument7.Dispose()
        End If

        If pula <> "nao" Then


            Dim PrintDocument8 As New System.Drawing.Printing.PrintDocument()
            AddHandler PrintDocument8.PrintPage, AddressOf Me.pdd8_PrintPage
            Dim MostrarPrevia8 As New System.Windows.Forms.PrintPreviewDialog
            Try
                With MostrarPrevia8
                    .Document = PrintDocument8
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                Windows.Forms.MessageBox.Show(ex.ToString)
            End Try
            MostrarPrevia8.Dispose()
            PrintDocument8.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Runs only for the first document, after its print or preview pass. From then on oDB is
    ''' closed for the page handlers of documents two to eight unless something reopens it.
    ''' </summary>
    Private Sub End_Print(ByVal sender As Object, ByVal byvale As PrintEventArgs)
        oDB.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only TextBoxes placed directly on the form are cleared; those inside panels or other
    ''' containers belong to that container's Controls and keep their text. Focus is moved to
    ''' TextBox1 on every pass of the loop, not just once at the end.
    ''' </summary>
    Private Sub Limpar()
        Dim obj As Control
        For Each obj In Me.Controls
            If TypeOf obj Is TextBox Then
                obj.Text = ""
            End If
            TextBox1.Focus()
        Next
    End Sub

    Private Sub limpei()
        TextBox1.Text = ""
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LIN_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)

    End Sub


    ''' <summary>
    ''' RadioButton3 is not in this list, so it keeps whatever state it had.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False
    End Sub


    ''' <summary>
    ''' Each Anam_ handler below calls LimparClipboard and nothing else. It therefore runs on
    ''' activation, clicks, key events, layout passes, drag entry, closing and disposal, and Layout
    ''' and the key events can fire many times in a row.
    ''' </summary>
    Private Sub Anam_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_Disposed(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        LimparClipboard()
    End Sub

    Private Sub Anam_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs)
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Calls LimparClipboard like the other form events, then prepares the database before the
    ''' timer and NUMBRO run.
    ''' </summary>
    Private Sub Anam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LimparClipboard()

        ' Closing first means AbrirBanco always starts from a closed oDB, even when earlier use of
        ' the form left it open.
        oDB.Close()
        AbrirBanco()

        ' Timer1 starts only after the database has been reopened, so its ticks begin with oDB
        ' already prepared.
        Timer1.Start()
        ToolTip1.BackColor = Color.MediumBlue
        ToolTip1.ForeColor = Color.White
        NUMBRO()
    End Sub

#End Region

End Class
