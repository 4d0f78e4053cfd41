<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EscolherMateria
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EscolherMateria))
        Me.viwPrincipal = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.status = New System.Windows.Forms.StatusStrip
        Me.embaixo = New System.Windows.Forms.ToolStripStatusLabel
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tsbNovo = New System.Windows.Forms.ToolStripButton
        Me.tsbSalvar = New System.Windows.Forms.ToolStripButton
        Me.tsbAlterar = New System.Windows.Forms.ToolStripButton
        Me.tsbEscluir = New System.Windows.Forms.ToolStripButton
        Me.tsbSair = New System.Windows.Forms.ToolStripButton
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.criada = New System.Windows.Forms.DateTimePicker
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.procurarM = New System.Windows.Forms.TextBox
        Me.QMainMenu2 = New Qios.DevSuite.Components.QMainMenu
        Me.sair1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.status.SuspendLayout()
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'viwPrincipal
        '
        Me.viwPrincipal.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.viwPrincipal.BackColor = System.Drawing.Color.White
        Me.viwPrincipal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader1})
        Me.viwPrincipal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viwPrincipal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.viwPrincipal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.viwPrincipal.FullRowSelect = True
        Me.viwPrincipal.GridLines = True
        Me.viwPrincipal.HideSelection = False
        Me.viwPrincipal.Location = New System.Drawing.Point(41, 332)
        Me.viwPrincipal.MultiSelect = False
        Me.viwPrincipal.Name = "viwPrincipal"
        Me.viwPrincipal.RightToLeftLayout = True
        Me.viwPrincipal.Size = New System.Drawing.Size(763, 257)
        Me.viwPrincipal.TabIndex = 100
        Me.viwPrincipal.UseCompatibleStateImageBehavior = False
        Me.viwPrincipal.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Matéria"
        Me.ColumnHeader2.Width = 744
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = ""
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(212, 73)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(568, 20)
        Me.TextBox1.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(64, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 15)
        Me.Label20.TabIndex = 186
        Me.Label20.Text = "Matéria"
        '
        'status
        '
        Me.status.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.embaixo})
        Me.status.Location = New System.Drawing.Point(0, 677)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(844, 22)
        Me.status.TabIndex = 221
        Me.status.Text = "Total de Alunos-"
        '
        'embaixo
        '
        Me.embaixo.Name = "embaixo"
        Me.embaixo.Size = New System.Drawing.Size(132, 17)
        Me.embaixo.Text = "ToolStripStatusLabel1"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(212, 100)
        Me.TextBox3.MaxLength = 254
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(568, 167)
        Me.TextBox3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(64, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 15)
        Me.Label1.TabIndex = 223
        Me.Label1.Text = "Observações"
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
        Me.Balao.BackColor = System.Drawing.Color.MediumBlue
        Me.Balao.ForeColor = System.Drawing.Color.White
        Me.Balao.InitialDelay = 1000
        Me.Balao.IsBalloon = True
        Me.Balao.ReshowDelay = 300
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(64, 276)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 15)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "Aula Criada em"
        '
        'criada
        '
        Me.criada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.criada.Location = New System.Drawing.Point(212, 274)
        Me.criada.Name = "criada"
        Me.criada.Size = New System.Drawing.Size(291, 20)
        Me.criada.TabIndex = 227
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(797, 203)
        Me.TextBox5.MaxLength = 40
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(25, 20)
        Me.TextBox5.TabIndex = 228
        Me.TextBox5.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(167, 307)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 233
        Me.Label3.Text = "Buscar Matéria"
        '
        'procurarM
        '
        Me.procurarM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.procurarM.ForeColor = System.Drawing.Color.Navy
        Me.procurarM.Location = New System.Drawing.Point(285, 304)
        Me.procurarM.MaxLength = 20
        Me.procurarM.Name = "procurarM"
        Me.procurarM.Size = New System.Drawing.Size(395, 22)
        Me.procurarM.TabIndex = 232
        '
        'QMainMenu2
        '
        Me.QMainMenu2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QMainMenu2.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.Stretch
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
        Me.QMainMenu2.FontScope = Qios.DevSuite.Components.QFontScope.LocalOnly
        Me.QMainMenu2.LocalFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu2.Location = New System.Drawing.Point(0, 0)
        Me.QMainMenu2.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.sair1})
        Me.QMainMenu2.MenuItems.Name = "QMainMenu2"
        Me.QMainMenu2.MenuItems.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu2.Name = "QMainMenu2"
        Me.QMainMenu2.Size = New System.Drawing.Size(843, 44)
        Me.QMainMenu2.TabIndex = 453
        Me.QMainMenu2.Text = "QMainMenu2"
        '
        'sair1
        '
        Me.sair1.Icon = CType(resources.GetObject("sair1.Icon"), System.Drawing.Icon)
        Me.sair1.Title = "Sair"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(286, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(273, 24)
        Me.Label10.TabIndex = 454
        Me.Label10.Text = "FENLALOR - Matérias Cadastradas"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton3.Location = New System.Drawing.Point(362, 596)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleBlue
        Me.KryptonButton3.Size = New System.Drawing.Size(121, 73)
        Me.KryptonButton3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton3.StateCommon.Border.Rounding = 6
        Me.KryptonButton3.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton3.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton3.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton3.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton3.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton3.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton3.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton3.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton3.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton3.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton3.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton3.TabIndex = 455
        Me.KryptonButton3.Text = "Editar"
        Me.KryptonButton3.Values.ExtraText = ""
        Me.KryptonButton3.Values.Image = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton3.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton3.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton3.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton3.Values.Text = "Editar"
        '
        'EscolherMateria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(844, 699)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonButton3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.QMainMenu2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.procurarM)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.criada)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.viwPrincipal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EscolherMateria"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.status.ResumeLayout(False)
        Me.status.PerformLayout()
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents viwPrincipal As System.Windows.Forms.ListView
    Friend WithEvents tsbNovo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAlterar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEscluir As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSalvar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSair As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents status As System.Windows.Forms.StatusStrip
    Friend WithEvents embaixo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents criada As System.Windows.Forms.DateTimePicker
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents procurarM As System.Windows.Forms.TextBox
    Friend WithEvents QMainMenu2 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents sair1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
