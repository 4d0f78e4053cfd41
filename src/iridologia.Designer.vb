<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class iridologia
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(iridologia))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LIN = New System.Windows.Forms.TabControl()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.esquerda = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LIN.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        CType(Me.esquerda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(840, 514)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LIN
        '
        Me.LIN.Controls.Add(Me.TabPage18)
        Me.LIN.Controls.Add(Me.TabPage19)
        Me.LIN.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.LIN.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LIN.HotTrack = True
        Me.LIN.ItemSize = New System.Drawing.Size(86, 30)
        Me.LIN.Location = New System.Drawing.Point(19, 3)
        Me.LIN.Name = "LIN"
        Me.LIN.SelectedIndex = 0
        Me.LIN.ShowToolTips = True
        Me.LIN.Size = New System.Drawing.Size(975, 688)
        Me.LIN.TabIndex = 200
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage18.Controls.Add(Me.Button2)
        Me.TabPage18.Controls.Add(Me.esquerda)
        Me.TabPage18.Controls.Add(Me.Button1)
        Me.TabPage18.Location = New System.Drawing.Point(4, 34)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(967, 650)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Iris esquerda"
        Me.TabPage18.ToolTipText = "Informações sobre a cor da língua"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage19.Controls.Add(Me.PictureBox1)
        Me.TabPage19.Location = New System.Drawing.Point(4, 34)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(967, 650)
        Me.TabPage19.TabIndex = 2
        Me.TabPage19.Text = "Iris direita"
        Me.TabPage19.ToolTipText = "Informações sobre a saburra da língua"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'esquerda
        '
        Me.esquerda.BackgroundImage = CType(resources.GetObject("esquerda.BackgroundImage"), System.Drawing.Image)
        Me.esquerda.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.esquerda.Image = CType(resources.GetObject("esquerda.Image"), System.Drawing.Image)
        Me.esquerda.Location = New System.Drawing.Point(152, 6)
        Me.esquerda.Name = "esquerda"
        Me.esquerda.Size = New System.Drawing.Size(658, 634)
        Me.esquerda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.esquerda.TabIndex = 0
        Me.esquerda.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(152, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(658, 634)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(31, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 55)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Buscar iris"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'iridologia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 694)
        Me.ControlBox = False
        Me.Controls.Add(Me.LIN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "iridologia"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Iridologia"
        Me.LIN.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        CType(Me.esquerda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LIN As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents esquerda As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
