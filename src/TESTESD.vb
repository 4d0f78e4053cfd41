Imports System.Drawing.Drawing2D
Public Class TESTESD


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DrawLines()
    End Sub

    Sub DrawLines()
        ' Anything drawn through CreateGraphics is not kept. A repaint from Refresh, a resize or
        ' an overlapping window erases it, which is how Button3 clears the form.
        Dim g As System.Drawing.Graphics = Me.CreateGraphics
        Dim x1 As Single = 166 ' Starting point of the line
        Dim x2 As Single = 424 ' Ending point of the line
        Dim linePen As System.Drawing.Pen
        linePen = New System.Drawing.Pen(System.Drawing.Color.Blue, 5)
        ' The same pen is reused for all five lines. Each line keeps this arrow cap at its x1 end,
        ' and only DashStyle changes between them.
        linePen.StartCap = LineCap.ArrowAnchor
        ' Use a solid style
        linePen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        ' The lines run from x 166 to 424, which is 258 px long, at y 170, 190, 210, 230 and 250,
        ' 20 px apart.
        g.DrawLine(linePen, x1, 170, x2, 170)
        ' Use a dashed line
        linePen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        g.DrawLine(linePen, x1, 190, x2, 190)
        ' Use a dashed-dotted line
        linePen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDot
        g.DrawLine(linePen, x1, 210, x2, 210)
        ' Use a dashed line with two dots between dashes
        linePen.DashStyle = System.Drawing.Drawing2D.DashStyle.DashDotDot
        g.DrawLine(linePen, x1, 230, x2, 230)
        ' Use a line of dots only
        linePen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        g.DrawLine(linePen, x1, 250, x2, 250)
        linePen.Dispose()
        g.Dispose()
    End Sub

    Dim p As Point
    Dim p2 As Point
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        ' A p.x of 0 or less means no start point is held. A first click on column 0 therefore
        ' leaves the next click still treated as a start.
        If p.x <= 0 Then
            '   No starting point yet:
            p.x = e.x
            p.y = e.y
            '   Store current mouse coordinates
            '   in the Point p variable.
        Else
            '   A starting point is already stored:
            '     store the ending coordinates in
            '     the p2 variable.
            p2.x = e.x
            p2.y = e.y

            Dim myPen As Pen
            Dim formGraphics As Graphics
            formGraphics = Me.CreateGraphics
            myPen = New Pen(System.Drawing.Color.Blue, 5)   'Create a line
            formGraphics.DrawLine(myPen, p.x, p.y, p2.x, p2.y)
            myPen.Dispose()
            formGraphics.Dispose()

            ' Set the mouse coordinates
            ' in p to (0,0).
            p.x = 0
            p.y = 0

            '   The next MouseUp event starts
            '     a new line.
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Draws shapes
        DrawShapes()
    End Sub

    Sub DrawShapes()

        Dim g As Graphics = Me.CreateGraphics
        ' Draw an arc
        Dim pen As New Pen(Color.Blue, 5)
        ' The arc lies on the ellipse in box (200,20) sized 100x200. It starts at 45 degrees and
        ' sweeps 270 clockwise, leaving a 90-degree gap.
        g.DrawArc(pen, 200, 20, 100, 200, 45, 270)
        'Draw a bezier curve 
        g.DrawBezier(pen, 100, 100, 200, 10, 350, 50, 500, 100)

        ' Draw a rectangle
        g.DrawRectangle(pen, 175, 200, 195, 200)

        ' Draw a polygon
        Dim pnts(2) As Point
        pnts(0) = New Point(300, 123)
        pnts(1) = New Point(472, 41)
        pnts(2) = New Point(472, 156)
        g.DrawPolygon(pen, pnts)
        Dim drawFont As New Font("Times New Roman", 80, FontStyle.Regular, GraphicsUnit.Pixel, 1)
        Dim drawBrush As Brush = System.Drawing.Brushes.YellowGreen()
        ' The text is drawn last, so it lies over the rectangle outline.
        g.DrawString(".NET", drawFont, drawBrush, 160, 200)
        drawFont.Dispose()
        pen.Dispose()
        g.Dispose()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Clear the form
        Me.Refresh()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These values replace the designer's positions, sizes and texts when the form loads.
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Draw Lines"

        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(0, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Click two places on the form to draw a line."

        Me.Button2.Location = New System.Drawing.Point(0, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Draw Shapes"

        Me.Button3.Location = New System.Drawing.Point(120, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 32)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Clear the Form"

        Me.Button4.Location = New System.Drawing.Point(0, 64)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 32)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Draw Filled Shapes"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ' This replaces the designer client size of 826x702.
        Me.ClientSize = New System.Drawing.Size(544, 406)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button4, Me.Button3, Me.Button2, Me.Label1, Me.Button1})
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        DrawFilledShapes()
    End Sub

    Private Sub DrawFilledShapes()
        ' Draws filled shapes
        Dim pen As New Pen(Color.Blue, 5)
        Dim g As Graphics = Me.CreateGraphics
        ' Draw a filled ellipse
        ' Fill the ellipse body red.
        Dim redBrush As New SolidBrush(Color.Red)
        ' The rectangle below fills the same box that DrawShapes outlines.
        g.FillEllipse(redBrush, 70, 170, 100, 60)
        ' Draw a filled rectangle
        g.FillRectangle(redBrush, 175, 200, 195, 200)
        redBrush.Dispose()
        pen.Dispose()
        g.Dispose()
    End Sub

End Class
