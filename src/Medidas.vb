''' <summary>
''' A Windows Forms window that shows several picture boxes and lets the user open any of their
''' images in a separate zoom dialog, with one KryptonButton for each picture. Almost every
''' form-level event, from mouse movement and key presses to showing, moving, validating and
''' closing, is passed to LimparClipboard, so that routine runs repeatedly while the form is open.
''' The saida button closes the form, which fires the closing handlers. The form keeps no state of
''' its own. Each zoom request builds a new dialog and passes it the current image of the chosen
''' picture box.
''' </summary>
Public Class Medidas
    Private Sub pontos_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub pontos_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate

    End Sub

    Private Sub pontos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' FormClosed follows FormClosing, so LimparClipboard runs twice on each close, once in
        ' each handler.
        LimparClipboard()

    End Sub

    Private Sub pontos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs first when the form closes, including when saida_Click calls Close. This
        ' handler leaves e.Cancel unset, so it does not stop the close.
        LimparClipboard()

    End Sub

    Private Sub pontos_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles Me.Invalidated
        LimparClipboard()

    End Sub

    Private Sub pontos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' The form's own KeyPress reaches here only when the form itself has focus or KeyPreview
        ' is set. Keys typed into a focused child control do not reach it otherwise.
        LimparClipboard()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Styles the Balao tooltip and attaches the text "Retornar" to the saida button, so
        ' hovering over that button shows this label.
        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White
        Balao.SetToolTip(saida, "Retornar")
    End Sub

    Private Sub saida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saida.Click
        ' Close raises FormClosing and then FormClosed, and both of them call LimparClipboard.
        Me.Close()
    End Sub

    Private Sub pontos_MinimumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MinimumSizeChanged
        LimparClipboard()

    End Sub

    Private Sub pontos_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        LimparClipboard()

    End Sub

    Private Sub pontos_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        LimparClipboard()

    End Sub

    Private Sub pontos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' MouseMove fires continuously while the pointer moves over the form's own surface, so
        ' LimparClipboard is called many times per second from here. Any change to that routine
        ' should keep it cheap.
        LimparClipboard()

    End Sub

    Private Sub pontos_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        LimparClipboard()

    End Sub

    Private Sub pontos_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        LimparClipboard()

    End Sub

    Private Sub pontos_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ParentChanged
        LimparClipboard()

    End Sub

    Private Sub pontos_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        LimparClipboard()

    End Sub

    Private Sub pontos_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll
        LimparClipboard()

    End Sub

    Private Sub pontos_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Shown is raised once, the first time the form is displayed.
        LimparClipboard()

    End Sub

    Private Sub pontos_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        LimparClipboard()

    End Sub

    Private Sub pontos_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        LimparClipboard()

    End Sub

    Private Sub pontos_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Validating
        ' The CancelEventArgs is not changed, so this handler does not block validation.
        LimparClipboard()

    End Sub

    Private Sub pontos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        LimparClipboard()

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        ' Each of these handlers creates a new zoom dialog, hands it the image of one picture box
        ' and shows it modally. The call blocks until the dialog closes.
        Dim t As New zoom
        ' The source picture box must hold an image. If its Image is Nothing, the ToString call
        ' throws before the dialog is shown.
        i = FIGURADERMATOMO.Image.ToString
        t.figurazoom.Image = FIGURADERMATOMO.Image
        t.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = FIGURADERMATOMO.Image.ToString
        ' The string here comes from FIGURADERMATOMO but the dialog shows PictureBox1's image, so
        ' both boxes need an image for this handler to reach ShowDialog.
        t.figurazoom.Image = PictureBox1.Image
        t.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = FIGURADERMATOMO.Image.ToString
        t.figurazoom.Image = FIGURANERVO.Image
        t.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = FIGURADERMATOMO.Image.ToString
        t.figurazoom.Image = FIGURASUPERFICIAL.Image
        t.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = FIGURADERMATOMO.Image.ToString
        t.figurazoom.Image = PictureBox2.Image
        t.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = FIGURADERMATOMO.Image.ToString
        t.figurazoom.Image = FIGURADERMATOMO.Image
        t.ShowDialog()

    End Sub

    Private Sub CloudStartMenuButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = PictureBox1.Image.ToString
        t.figurazoom.Image = PictureBox1.Image
        t.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = FIGURANERVO.Image.ToString
        t.figurazoom.Image = FIGURANERVO.Image
        t.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = FIGURASUPERFICIAL.Image.ToString
        t.figurazoom.Image = FIGURASUPERFICIAL.Image
        t.ShowDialog()
    End Sub

    Private Sub CloudStartMenuButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As String
        Dim t As New zoom
        i = PictureBox2.Image.ToString
        t.figurazoom.Image = PictureBox2.Image
        t.ShowDialog()
    End Sub

    ''' <summary>
    ''' KryptonButton1 to KryptonButton5 map, in order, to FIGURADERMATOMO, PictureBox1,
    ''' FIGURANERVO, FIGURASUPERFICIAL and PictureBox2.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Dim i As String
        Dim t As New zoom
        i = FIGURADERMATOMO.Image.ToString
        t.figurazoom.Image = FIGURADERMATOMO.Image
        ' ShowDialog returns when the user closes the zoom window. A form shown this way is hidden
        ' rather than disposed when it closes, so the Dispose call that follows releases its
        ' window handle and controls.
        t.ShowDialog()
        t.Dispose()
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Dim i As String
        Dim t As New zoom
        i = PictureBox1.Image.ToString
        t.figurazoom.Image = PictureBox1.Image
        t.ShowDialog()
        t.Dispose()
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Dim i As String
        Dim t As New zoom
        i = FIGURANERVO.Image.ToString
        t.figurazoom.Image = FIGURANERVO.Image
        t.ShowDialog()
        t.Dispose()
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        Dim i As String
        Dim t As New zoom
        i = FIGURASUPERFICIAL.Image.ToString
        t.figurazoom.Image = FIGURASUPERFICIAL.Image
        t.ShowDialog()
        t.Dispose()
    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        Dim i As String
        Dim t As New zoom
        i = PictureBox2.Image.ToString
        t.figurazoom.Image = PictureBox2.Image
        t.ShowDialog()
        ' Because each dialog is disposed right after the modal call, every click needs a new zoom
        ' instance and a dialog object is never reused.
        t.Dispose()
    End Sub
End Class
