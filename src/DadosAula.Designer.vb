<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DadosAula
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DadosAula))
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tsbNovo = New System.Windows.Forms.ToolStripButton()
        Me.tsbSalvar = New System.Windows.Forms.ToolStripButton()
        Me.tsbAlterar = New System.Windows.Forms.ToolStripButton()
        Me.tsbEscluir = New System.Windows.Forms.ToolStripButton()
        Me.tsbSair = New System.Windows.Forms.ToolStripButton()
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.criadaA = New System.Windows.Forms.DateTimePicker()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.QMainMenu2 = New Qios.DevSuite.Components.QMainMenu()
        Me.salvar1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem130 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.sair1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(156, 73)
        Me.TextBox4.MaxLength = 40
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(44, 20)
        Me.TextBox4.TabIndex = 113
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(8, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 15)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "Número da Aula"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(156, 47)
        Me.TextBox2.MaxLength = 45
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(353, 20)
        Me.TextBox2.TabIndex = 112
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(8, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 15)
        Me.Label19.TabIndex = 187
        Me.Label19.Text = "Turma"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(156, 21)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(387, 20)
        Me.TextBox1.TabIndex = 111
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(8, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 15)
        Me.Label20.TabIndex = 186
        Me.Label20.Text = "Matéria / Tema"
        '
        'tsbNovo
        '
        Me.tsbNovo.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsbNovo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbNovo.Image = My.Resources.Resources.novo
        Me.tsbNovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNovo.Name = "tsbNovo"
        Me.tsbNovo.Size = New System.Drawing.Size(72, 34)
        Me.tsbNovo.Text = "  Limpar   "
        Me.tsbNovo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbNovo.ToolTipText = "Novo"
        '
        'tsbSalvar
        '
        Me.tsbSalvar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbSalvar.Image = My.Resources.Resources.salvar
        Me.tsbSalvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSalvar.Name = "tsbSalvar"
        Me.tsbSalvar.Size = New System.Drawing.Size(64, 34)
        Me.tsbSalvar.Text = "  Salvar  "
        Me.tsbSalvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbAlterar
        '
        Me.tsbAlterar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbAlterar.Image = My.Resources.Resources.alterar
        Me.tsbAlterar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlterar.Name = "tsbAlterar"
        Me.tsbAlterar.Size = New System.Drawing.Size(69, 34)
        Me.tsbAlterar.Text = "  Alterar  "
        Me.tsbAlterar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbEscluir
        '
        Me.tsbEscluir.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbEscluir.Image = My.Resources.Resources.close
        Me.tsbEscluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEscluir.Name = "tsbEscluir"
        Me.tsbEscluir.Size = New System.Drawing.Size(66, 34)
        Me.tsbEscluir.Text = "  Excluir  "
        Me.tsbEscluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbSair
        '
        Me.tsbSair.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbSair.Image = My.Resources.Resources.sair
        Me.tsbSair.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSair.Name = "tsbSair"
        Me.tsbSair.Size = New System.Drawing.Size(50, 34)
        Me.tsbSair.Text = "  Sair  "
        Me.tsbSair.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Balao
        '
        Me.Balao.AutomaticDelay = 1000
        Me.Balao.AutoPopDelay = 10000
        Me.Balao.ForeColor = System.Drawing.Color.Black
        Me.Balao.InitialDelay = 1000
        Me.Balao.IsBalloon = True
        Me.Balao.ReshowDelay = 300
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(44, 215)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 15)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "Aula Criada em"
        '
        'criadaA
        '
        Me.criadaA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.criadaA.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.criadaA.Location = New System.Drawing.Point(192, 213)
        Me.criadaA.Name = "criadaA"
        Me.criadaA.Size = New System.Drawing.Size(113, 20)
        Me.criadaA.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(192, 187)
        Me.TextBox3.MaxLength = 40
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(387, 20)
        Me.TextBox3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(44, 190)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 229
        Me.Label1.Text = "Nome da Aula"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(36, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(551, 109)
        Me.GroupBox1.TabIndex = 230
        Me.GroupBox1.TabStop = False
        '
        'QMainMenu2
        '
        Me.QMainMenu2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.QMainMenu2.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.Top
        Me.QMainMenu2.ChildMenuConfiguration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu2.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu2.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu2.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu2.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu2.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu2.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu2.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu2.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu2.Configuration.CanCustomize = False
        Me.QMainMenu2.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu2.Configuration.IconsVisible = True
        Me.QMainMenu2.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu2.FontScope = Qios.DevSuite.Components.QFontScope.Menu
        Me.QMainMenu2.LocalFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu2.Location = New System.Drawing.Point(0, 0)
        Me.QMainMenu2.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.salvar1, Me.QMenuItem130, Me.sair1})
        Me.QMainMenu2.Name = "QMainMenu2"
        Me.QMainMenu2.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu2.Size = New System.Drawing.Size(622, 44)
        Me.QMainMenu2.TabIndex = 453
        Me.QMainMenu2.Text = "QMainMenu2"
        '
        'salvar1
        '
        Me.salvar1.Icon = CType(resources.GetObject("salvar1.Icon"), System.Drawing.Icon)
        Me.salvar1.Title = "Salvar"
        '
        'QMenuItem130
        '
        Me.QMenuItem130.IsSeparator = True
        '
        'sair1
        '
        Me.sair1.Icon = CType(resources.GetObject("sair1.Icon"), System.Drawing.Icon)
        Me.sair1.Title = "Sair"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(129, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(365, 25)
        Me.Label10.TabIndex = 454
        Me.Label10.Text = "FENLALOR - Dados da Aula - Estudo"
        '
        'DadosAula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(622, 248)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.QMainMenu2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.criadaA)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "DadosAula"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsbNovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAlterar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEscluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSalvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSair As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents criadaA As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents QMainMenu2 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents salvar1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem130 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents sair1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
