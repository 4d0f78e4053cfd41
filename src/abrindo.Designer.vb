<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class abrindo
    Inherits System.Windows.Forms.Form

    'O Form substitui o método Dispose para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(abrindo))
        Me.MTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AULASESTUDOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CincoElementosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YinYangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.CriarAulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerAulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SOBREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MTCToolStripMenuItem
        '
        Me.MTCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.ToolStripMenuItem4, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem6, Me.ToolStripSeparator2, Me.SairToolStripMenuItem})
        Me.MTCToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTCToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MTCToolStripMenuItem.Name = "MTCToolStripMenuItem"
        Me.MTCToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.MTCToolStripMenuItem.Text = "MTC"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(418, 22)
        Me.ToolStripMenuItem3.Text = "&Meridianos e Pontos, Localização, Funções e Anatomia"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(418, 22)
        Me.ToolStripMenuItem1.Text = "&Pontos Principais: Shu, Mu, Alarme, Tonificar/Sedar..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(415, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(418, 22)
        Me.ToolStripMenuItem4.Text = "&Animação"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(418, 22)
        Me.ToolStripMenuItem7.Text = "P&ulsologia Chinesa"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(418, 22)
        Me.ToolStripMenuItem8.Text = "&Interrogatório"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(418, 22)
        Me.ToolStripMenuItem9.Text = "&Lingua"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(418, 22)
        Me.ToolStripMenuItem6.Text = "&Cinco Elementos"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(415, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(418, 22)
        Me.SairToolStripMenuItem.Text = "&Sair"
        '
        'AULASESTUDOToolStripMenuItem
        '
        Me.AULASESTUDOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.CriarAulaToolStripMenuItem, Me.VerAulaToolStripMenuItem})
        Me.AULASESTUDOToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AULASESTUDOToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AULASESTUDOToolStripMenuItem.Name = "AULASESTUDOToolStripMenuItem"
        Me.AULASESTUDOToolStripMenuItem.Size = New System.Drawing.Size(123, 20)
        Me.AULASESTUDOToolStripMenuItem.Text = "AULAS / ESTUDO"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SistemasToolStripMenuItem, Me.CincoElementosToolStripMenuItem, Me.YinYangToolStripMenuItem, Me.ToolStripMenuItem5})
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem2.Text = "Matérias"
        '
        'SistemasToolStripMenuItem
        '
        Me.SistemasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemasToolStripMenuItem.Name = "SistemasToolStripMenuItem"
        Me.SistemasToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.SistemasToolStripMenuItem.Text = "Sistemas"
        '
        'CincoElementosToolStripMenuItem
        '
        Me.CincoElementosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DermátomosDaRegiãoAnteriorToolStripMenuItem, Me.DermátomosDaRegiãoPosteriorToolStripMenuItem})
        Me.CincoElementosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CincoElementosToolStripMenuItem.Name = "CincoElementosToolStripMenuItem"
        Me.CincoElementosToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.CincoElementosToolStripMenuItem.Text = "&Dermátomos"
        '
        'DermátomosDaRegiãoAnteriorToolStripMenuItem
        '
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.Name = "DermátomosDaRegiãoAnteriorToolStripMenuItem"
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.Text = "Dermátomos da &Região Anterior"
        '
        'DermátomosDaRegiãoPosteriorToolStripMenuItem
        '
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.Name = "DermátomosDaRegiãoPosteriorToolStripMenuItem"
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.Size = New System.Drawing.Size(289, 22)
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.Text = "Dermátomos da R&egião Posterior"
        '
        'YinYangToolStripMenuItem
        '
        Me.YinYangToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.YinYangToolStripMenuItem.Name = "YinYangToolStripMenuItem"
        Me.YinYangToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.YinYangToolStripMenuItem.Text = "???"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripMenuItem5.Text = "..."
        '
        'CriarAulaToolStripMenuItem
        '
        Me.CriarAulaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CriarAulaToolStripMenuItem.Name = "CriarAulaToolStripMenuItem"
        Me.CriarAulaToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.CriarAulaToolStripMenuItem.Text = "Criar Aula"
        '
        'VerAulaToolStripMenuItem
        '
        Me.VerAulaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VerAulaToolStripMenuItem.Name = "VerAulaToolStripMenuItem"
        Me.VerAulaToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.VerAulaToolStripMenuItem.Text = "Ver Aula"
        '
        'SOBREToolStripMenuItem
        '
        Me.SOBREToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOBREToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SOBREToolStripMenuItem.Name = "SOBREToolStripMenuItem"
        Me.SOBREToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.SOBREToolStripMenuItem.Text = "SOBRE"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.FENLALOR.My.Resources.Resources.loading6
        Me.PictureBox1.Location = New System.Drawing.Point(5, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(105, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'abrindo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(114, 23)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "abrindo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MTCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AULASESTUDOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CriarAulaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerAulaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CincoElementosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YinYangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SOBREToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DermátomosDaRegiãoAnteriorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DermátomosDaRegiãoPosteriorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
