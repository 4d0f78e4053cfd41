' Prints the anamnesis form through a chain of modal print-preview dialogs, draws its own tab
' headers for four tab controls, and calls LimparClipboard on many form events. Button6_Click
' resets the report titles, runs muitacoisa, gravei and calculei, clears the pri and acabou
' buffers, and then opens the first preview, whose document raises BeginPrint, PrintPage and
' EndPrint. Seven more previews follow, one after another. Each of them opens only if the public
' field pula is not "nao" when its turn comes. End_Print closes oDB, which Anamnese_Load closes
' and reopens through AbrirBanco before it starts Timer1 and calls NUMBRO.
Imports System.Drawing.Printing

Partial Public Class Anamnese
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabe1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tabe2 As System.Windows.Forms.TabControl
    Friend WithEvents LIN As System.Windows.Forms.TabControl
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Public flag that Button6_Click reads after each modal preview closes. The value "nao" skips
    ''' every remaining preview. Any other value lets the next one open.
    ''' </summary>
    Public pula As String

    ''' <summary>
    ''' Order matters here: the titles and buffers are reset and the three preparation routines run
    ''' before any document is built. Each preview is modal, so the next If test sees whatever pula
    ''' holds once the previous dialog has closed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        RelatorioTitulo = ""
        RelatorioTitulo2 = ""
        muitacoisa()
        gravei()
        calculei()
        pula = ""

        ' Indices 0 to 59 are cleared, so pri and acabou need at least 60 elements, or this loop
        ' throws IndexOutOfRangeException.
        For ia = 0 To 59
            pri(ia) = ""
            acabou(ia) = ""
        Next

        Dim printDoc As New PrintDocument
        Dim dlgPrint As New PrintDialog
        Dim dlgPrintPreview As PrintPreviewDialog
        Dim PrintDoc3 As PrintDocument
        Dim dlgPrint2 As PrintDialog
        dlgPrint = New PrintDialog()
        PrintDoc3 = New PrintDocument
        ' Only this first document gets BeginPrint and EndPrint handlers. Building the preview
        ' pages is itself a print run, so Begin_Print and End_Print fire for the preview. They
        ' fire again for any real print started from the dialog.
        AddHandler PrintDoc3.PrintPage, New PrintPageEventHandler(AddressOf pdRelatorios_PrintPage)
        AddHandler PrintDoc3.BeginPrint, New PrintEventHandler(AddressOf Begin_Print)
        AddHandler PrintDoc3.EndPrint, New PrintEventHandler(AddressOf End_Print)
        dlgPrintPreview = New PrintPreviewDialog
        Try
            With dlgPrintPreview
                .Document = PrintDoc3
                .WindowState = FormWindowState.Maximized
                ' A zoom of 1 shows the page at 100 percent instead of fitting it to the window.
                .PrintPreviewControl.Zoom = 1
                .Text = "Impressão - Ficha de anamnese"
                ' ShowDialog blocks until the user closes the preview. Everything below runs only
                ' after that.
                .ShowDialog()
            End With
        Catch ex As Exception
            ' An exception that comes out of ShowDialog is shown to the user as full text instead
            ' of propagating, and the Dispose calls below still run.
            MessageBox.Show(ex.ToString)
        End Try
        dlgPrintPreview.Dispose()
        PrintDoc3.Dispose()
        printDoc.Dispose()
        dlgPrint.Dispose()
        Dim printDoc3d As PrintDocument
        Dim dlgPrintPreview3d As PrintPreviewDialog
        ' The empty Then branch means the second preview, driven by pdd2_PrintPage, opens only
        ' when pula is anything other than "nao".
        If pula = "nao" Then
        Else
            printDoc3d = New PrintDocument
            ' Only PrintPage is attached here. End_Print, and so oDB.Close, does not run for this
            ' preview or for the later ones.
            AddHandler printDoc3d.PrintPage, AddressOf pdd2_PrintPage
            dlgPrintPreview3d = New PrintPreviewDialog
            Try
                With dlgPrintPreview3d
                    .Document = printDoc3d
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            dlgPrintPreview3d.Dispose()
            printDoc3d.Dispose()
        End If
        Dim printDoc3d3 As PrintDocument
        Dim dlgPrintPreview3d3 As PrintPreviewDialog
        ' The same test repeats before each later preview. For example, if pula becomes "nao"
        ' while the pdd3 preview is open, the pdd4 through pdd8 previews never appear.
        If pula = "nao" Then
        Else
            printDoc3d3 = New PrintDocument
            AddHandler printDoc3d3.PrintPage, AddressOf pdd3_PrintPage
            dlgPrintPreview3d3 = New PrintPreviewDialog
            Try
                With dlgPrintPreview3d3
                    .Document = printDoc3d3
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            dlgPrintPreview3d3.Dispose()
            printDoc3d3.Dispose()
        End If
        Dim printDoc3d4 As PrintDocument
        Dim dlgPrintPreview3d4 As PrintPreviewDialog
        If pula = "nao" Then
        Else
            printDoc3d4 = New PrintDocument
            AddHandler printDoc3d4.PrintPage, AddressOf pdd4_PrintPage
            dlgPrintPreview3d4 = New PrintPreviewDialog
            Try
                With dlgPrintPreview3d4
                    .Document = printDoc3d4
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            dlgPrintPreview3d4.Dispose()
            printDoc3d4.Dispose()
        End If
        Dim printDoc3d5 As PrintDocument
        Dim dlgPrintPreview3d5 As PrintPreviewDialog
        If pula = "nao" Then
        Else
            printDoc3d5 = New PrintDocument
            AddHandler printDoc3d5.PrintPage, AddressOf pdd5_PrintPage
            dlgPrintPreview3d5 = New PrintPreviewDialog
            Try
                With dlgPrintPreview3d5
                    .Document = printDoc3d5
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            dlgPrintPreview3d5.Dispose()
            printDoc3d5.Dispose()
        End If
        Dim printDoc3d6 As PrintDocument
        Dim dlgPrintPreview3d6 As PrintPreviewDialog
        If pula = "nao" Then
        Else
            printDoc3d6 = New PrintDocument
            AddHandler printDoc3d6.PrintPage, AddressOf pdd6_PrintPage
            dlgPrintPreview3d6 = New PrintPreviewDialog
            Try
                With dlgPrintPreview3d6
                    .Document = printDoc3d6
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            dlgPrintPreview3d6.Dispose()
            printDoc3d6.Dispose()
        End If
        Dim printDoc3d7 As PrintDocument
        Dim dlgPrintPreview3d7 As PrintPreviewDialog
        If pula = "nao" Then
        Else
            printDoc3d7 = New PrintDocument
            AddHandler printDoc3d7.PrintPage, AddressOf pdd7_PrintPage
            dlgPrintPreview3d7 = New PrintPreviewDialog
            Try
                With dlgPrintPreview3d7
                    .Document = printDoc3d7
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            dlgPrintPreview3d7.Dispose()
            printDoc3d7.Dispose()
        End If
        Dim printDoc3d8 As PrintDocument
        Dim dlgPrintPreview3d8 As PrintPreviewDialog
        If pula = "nao" Then
        Else
            printDoc3d8 = New PrintDocument
            AddHandler printDoc3d8.PrintPage, AddressOf pdd8_PrintPage
            dlgPrintPreview3d8 = New PrintPreviewDialog
            Try
                With dlgPrintPreview3d8
                    .Document = printDoc3d8
                    .WindowState = FormWindowState.Maximized
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Impressão - Ficha de anamnese"
                    .ShowDialog()
                End With
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
            dlgPrintPreview3d8.Dispose()
            printDoc3d8.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Runs after every print run of the first document, including the one that builds its preview.
    ''' oDB is therefore closed by the time the second preview opens.
    ''' </summary>
    Private Sub End_Print(ByVal sender As Object, ByVale As PrintEventArgs)

        oDB.Close()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Walks only the form's direct Controls collection. TextBoxes nested inside tab pages or other
    ''' containers are not cleared. Focus moves to TextBox1 on every pass of the loop, not just
    ''' once.
    ''' </summary>
    Private Sub Limpar()
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.Text = ""
            End If
            TextBox1.Focus()
        Next
    End Sub
    ''' <summary>
    ''' Clears TextBox1 only and leaves every other field unchanged.
    ''' </summary>
    Private Sub limpei()


        TextBox1.Text = ""


    End Sub

    ''' <summary>
    ''' Owner-draw handler for tabe1's headers, so it runs only when tabe1's DrawMode is
    ''' OwnerDrawFixed. Every tab is filled orange. The selected tab is then painted light sky blue
    ''' over that fill.
    ''' </summary>
    Private Sub tabe1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles tabe1.DrawItem


        Dim g As Graphics = e.Graphics
        ' A bold copy of the tab font is made on every draw call. It is disposed at the end
        ' together with the brush, so no GDI objects pile up over repeated repaints.
        Dim f As New Font(e.Font, FontStyle.Bold)

        Dim b As New SolidBrush(Color.Orange)
        g.FillRectangle(b, e.Bounds)

        ' The selected tab's bold black text is drawn at Y + 17, and unselected tabs use the
        ' regular font at Y + 19. Both are 4 pixels in from the left edge of the tab.
        If e.Index = tabe1.SelectedIndex Then
            Dim b2 As New SolidBrush(Color.LightSkyBlue)
            g.FillRectangle(b2, e.Bounds)
            b2.Dispose()
            ' The orange brush is reused for the text by changing its colour, so only one brush
            ' besides b2 is created per call.
            b.Color = Color.Black
            g.DrawString(tabe1.TabPages(e.Index).Text, f, b, e.Bounds.X + 4, e.Bounds.Y + 17)
        Else
            b.Color = Color.Black
            g.DrawString(tabe1.TabPages(e.Index).Text, e.Font, b, e.Bounds.X + 4, e.Bounds.Y + 19)
        End If

        b.Dispose()
        f.Dispose()
    End Sub


    ''' <summary>
    ''' Same fill scheme as tabe1, but the selected tab's bold text is blue. Text on every tab
    ''' starts 2 pixels in from both the left and top edges.
    ''' </summary>
    Private Sub tabe2_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles tabe2.DrawItem


        Dim g As Graphics = e.Graphics
        Dim f As New Font(e.Font, FontStyle.Bold)

        Dim b As New SolidBrush(Color.Orange)
        g.FillRectangle(b, e.Bounds)

        If e.Index = tabe2.SelectedIndex Then
            Dim b2 As New SolidBrush(Color.LightSkyBlue)
            g.FillRectangle(b2, e.Bounds)
            b2.Dispose()
            b.Color = Color.Blue
            g.DrawString(tabe2.TabPages(e.Index).Text, f, b, e.Bounds.X + 2, e.Bounds.Y + 2)
        Else
            b.Color = Color.Black
            g.DrawString(tabe2.TabPages(e.Index).Text, e.Font, b, e.Bounds.X + 2, e.Bounds.Y + 2)
        End If

        b.Dispose()
        f.Dispose()

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Draws LIN's tab headers exactly like tabe2: orange fill, light sky blue for the selected
    ''' tab, bold blue text there, and black regular text elsewhere.
    ''' </summary>
    Private Sub LIN_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles LIN.DrawItem


        Dim g As Graphics = e.Graphics
        Dim f As New Font(e.Font, FontStyle.Bold)

        Dim b As New SolidBrush(Color.Orange)
        g.FillRectangle(b, e.Bounds)

        If e.Index = LIN.SelectedIndex Then
            Dim b2 As New SolidBrush(Color.LightSkyBlue)
            g.FillRectangle(b2, e.Bounds)
            b2.Dispose()
            b.Color = Color.Blue
            g.DrawString(LIN.TabPages(e.Index).Text, f, b, e.Bounds.X + 2, e.Bounds.Y + 2)
        Else
            b.Color = Color.Black
            g.DrawString(LIN.TabPages(e.Index).Text, e.Font, b, e.Bounds.X + 2, e.Bounds.Y + 2)
        End If

        b.Dispose()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' Unchecks the five radio buttons one by one. Setting Checked to False on each leaves none of
    ''' them selected, whatever group they belong to.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        RadioButton1.Checked = False
        RadioButton2.Checked = False

        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False


    End Sub

    ''' <summary>
    ''' Draws TabControl1's headers with the same colours and 2-pixel offsets as tabe2 and LIN.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem


        Dim g As Graphics = e.Graphics
        Dim f As New Font(e.Font, FontStyle.Bold)

        Dim b As New SolidBrush(Color.Orange)
        g.FillRectangle(b, e.Bounds)

        If e.Index = TabControl1.SelectedIndex Then
            Dim b2 As New SolidBrush(Color.LightSkyBlue)
            g.FillRectangle(b2, e.Bounds)
            b2.Dispose()
            b.Color = Color.Blue
            g.DrawString(TabControl1.TabPages(e.Index).Text, f, b, e.Bounds.X + 2, e.Bounds.Y + 2)
        Else
            b.Color = Color.Black
            g.DrawString(TabControl1.TabPages(e.Index).Text, e.Font, b, e.Bounds.X + 2, e.Bounds.Y + 2)
        End If

        b.Dispose()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' This handler and the ones below all do nothing but call LimparClipboard. The call therefore
    ''' runs on activation, click, double-click, deactivation, drag entry, key events, layout
    ''' passes, closing and disposal.
    ''' </summary>
    Private Sub Anamnese_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        LimparClipboard()

    End Sub

    Private Sub Anamnese_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        LimparClipboard()
    End Sub

    Private Sub Anamnese_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        LimparClipboard()

    End Sub

    ''' <summary>
    ''' Disposed fires after the form's handle and controls are released, so this is the last of the
    ''' LimparClipboard calls.
    ''' </summary>
    Private Sub Anamnese_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        LimparClipboard()
    End Sub

    Private Sub Anamnese_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        LimparClipboard()
    End Sub

    Private Sub Anamnese_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        LimparClipboard()
    End Sub

    Private Sub Anamnese_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Form-level key events arrive only when the form itself has focus or KeyPreview is on. Keys
    ''' typed into a child control do not reach these three handlers otherwise.
    ''' </summary>
    Private Sub Anamnese_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        LimparClipboard()
    End Sub

    Private Sub Anamnese_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        LimparClipboard()
    End Sub

    Private Sub Anamnese_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        LimparClipboard()
    End Sub

    ''' <summary>
    ''' Layout fires on every resize and control change, so LimparClipboard can run many times while
    ''' the form is shown.
    ''' </summary>
    Private Sub Anamnese_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        LimparClipboard()
    End Sub

    Private Sub Anamnese_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clipboard calls need the UI thread to be STA. The clipboard is left as it is when
        ' another process holds it.
        LimparClipboard()
        ' oDB is closed before AbrirBanco runs, so the database is reopened on each load whatever
        ' state an earlier use left it in.
        oDB.Close()
        AbrirBanco()
        ' Timer1 starts only after AbrirBanco has run.
        Timer1.Start()
        ToolTip1.BackColor = Color.MediumBlue
        ToolTip1.ForeColor = Color.White
        ' NUMBRO is called last, after the database, timer and tooltip are set up.
        NUMBRO()

    End Sub

End Class
