<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sobresind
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sobresind))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.qualSINDROME = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.QTabControl1 = New Qios.DevSuite.Components.QTabControl
        Me.QTabPage1 = New Qios.DevSuite.Components.QTabPage
        Me.sinais = New System.Windows.Forms.RichTextBox
        Me.introducao = New System.Windows.Forms.RichTextBox
        Me.QTabPage4 = New Qios.DevSuite.Components.QTabPage
        Me.DOCPULSO = New System.Windows.Forms.RichTextBox
        Me.QMainMenu1 = New Qios.DevSuite.Components.QMainMenu
        Me.QMenuItem1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem3 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem2 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem4 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem5 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem7 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem6 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl1.SuspendLayout()
        Me.QTabPage1.SuspendLayout()
        Me.QTabPage4.SuspendLayout()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem3.Text = "&Meridianos e Pontos, Localização, Funções e Anatomia"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem1.Text = "&Pontos Principais: Shu, Mu, Alarme, Tonificar/Sedar..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(403, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem4.Text = "&Animação"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem7.Text = "P&ulsologia Chinesa"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem8.Text = "&Interrogatório"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem9.Text = "&Lingua"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem6.Text = "&Cinco Elementos"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(403, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(406, 22)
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
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem2.Text = "Matérias"
        '
        'SistemasToolStripMenuItem
        '
        Me.SistemasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemasToolStripMenuItem.Name = "SistemasToolStripMenuItem"
        Me.SistemasToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SistemasToolStripMenuItem.Text = "Sistemas"
        '
        'CincoElementosToolStripMenuItem
        '
        Me.CincoElementosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DermátomosDaRegiãoAnteriorToolStripMenuItem, Me.DermátomosDaRegiãoPosteriorToolStripMenuItem})
        Me.CincoElementosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CincoElementosToolStripMenuItem.Name = "CincoElementosToolStripMenuItem"
        Me.CincoElementosToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CincoElementosToolStripMenuItem.Text = "&Dermátomos"
        '
        'DermátomosDaRegiãoAnteriorToolStripMenuItem
        '
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.Name = "DermátomosDaRegiãoAnteriorToolStripMenuItem"
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem.Text = "Dermátomos da &Região Anterior"
        '
        'DermátomosDaRegiãoPosteriorToolStripMenuItem
        '
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.Name = "DermátomosDaRegiãoPosteriorToolStripMenuItem"
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem.Text = "Dermátomos da R&egião Posterior"
        '
        'YinYangToolStripMenuItem
        '
        Me.YinYangToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.YinYangToolStripMenuItem.Name = "YinYangToolStripMenuItem"
        Me.YinYangToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.YinYangToolStripMenuItem.Text = "???"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem5.Text = "..."
        '
        'CriarAulaToolStripMenuItem
        '
        Me.CriarAulaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CriarAulaToolStripMenuItem.Name = "CriarAulaToolStripMenuItem"
        Me.CriarAulaToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.CriarAulaToolStripMenuItem.Text = "Criar Aula"
        '
        'VerAulaToolStripMenuItem
        '
        Me.VerAulaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VerAulaToolStripMenuItem.Name = "VerAulaToolStripMenuItem"
        Me.VerAulaToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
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
        'qualSINDROME
        '
        Me.qualSINDROME.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualSINDROME.ForeColor = System.Drawing.Color.Navy
        Me.qualSINDROME.Location = New System.Drawing.Point(110, 82)
        Me.qualSINDROME.Name = "qualSINDROME"
        Me.qualSINDROME.Size = New System.Drawing.Size(792, 54)
        Me.qualSINDROME.TabIndex = 14
        Me.qualSINDROME.Text = "SÍNDROME"
        Me.qualSINDROME.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.QTabControl1)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(12, 139)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(988, 548)
        Me.GroupBox2.TabIndex = 420
        Me.GroupBox2.TabStop = False
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.QTabPage1
        Me.QTabControl1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QTabControl1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QTabControl1.Controls.Add(Me.QTabPage1)
        Me.QTabControl1.Controls.Add(Me.QTabPage4)
        Me.QTabControl1.Location = New System.Drawing.Point(6, 21)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl1.Size = New System.Drawing.Size(976, 520)
        Me.QTabControl1.TabIndex = 0
        Me.QTabControl1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = CType(((Qios.DevSuite.Components.QTabStripSizeBehaviors.AutoSizeAccordingToActiveAutoCollapseIfNeeded Or Qios.DevSuite.Components.QTabStripSizeBehaviors.ScrollButtonFadesWithParentButton) _
                    Or Qios.DevSuite.Components.QTabStripSizeBehaviors.ScrollButtonVisibleWhenFaded), Qios.DevSuite.Components.QTabStripSizeBehaviors)
        Me.QTabControl1.Text = "QTabControl1"
        Me.QTabControl1.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage1
        '
        Me.QTabPage1.ButtonOrder = 0
        Me.QTabPage1.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.Controls.Add(Me.sinais)
        Me.QTabPage1.Controls.Add(Me.introducao)
        Me.QTabPage1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTabPage1.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage1.Size = New System.Drawing.Size(974, 488)
        Me.QTabPage1.Text = "SINAIS E SINTOMAS, PATOLOGIA E ETIOLOGIA"
        '
        'sinais
        '
        Me.sinais.BackColor = System.Drawing.Color.White
        Me.sinais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sinais.Location = New System.Drawing.Point(3, 0)
        Me.sinais.Name = "sinais"
        Me.sinais.ReadOnly = True
        Me.sinais.Size = New System.Drawing.Size(968, 488)
        Me.sinais.TabIndex = 10
        Me.sinais.Text = ""
        '
        'introducao
        '
        Me.introducao.BackColor = System.Drawing.Color.White
        Me.introducao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.introducao.DataBindings.Add(New System.Windows.Forms.Binding("ShortcutsEnabled", My.MySettings.Default, "protege", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.introducao.Location = New System.Drawing.Point(3, 3)
        Me.introducao.Name = "introducao"
        Me.introducao.ReadOnly = True
        Me.introducao.ShortcutsEnabled = My.MySettings.Default.PROTETOR1
        Me.introducao.Size = New System.Drawing.Size(885, 548)
        Me.introducao.TabIndex = 9
        Me.introducao.Text = ""
        '
        'QTabPage4
        '
        Me.QTabPage4.ButtonOrder = 1
        Me.QTabPage4.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.Controls.Add(Me.DOCPULSO)
        Me.QTabPage4.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("4e8a41af-911f-4441-a186-6c303ab98c11")
        Me.QTabPage4.Size = New System.Drawing.Size(976, 490)
        Me.QTabPage4.Text = "PULSO, LÍNGUA E TRATAMENTO"
        '
        'DOCPULSO
        '
        Me.DOCPULSO.BackColor = System.Drawing.Color.White
        Me.DOCPULSO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DOCPULSO.Location = New System.Drawing.Point(3, 0)
        Me.DOCPULSO.Name = "DOCPULSO"
        Me.DOCPULSO.ReadOnly = True
        Me.DOCPULSO.Size = New System.Drawing.Size(968, 488)
        Me.DOCPULSO.TabIndex = 9
        Me.DOCPULSO.Text = ""
        '
        'QMainMenu1
        '
        Me.QMainMenu1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QMainMenu1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.StretchBoth
        Me.QMainMenu1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu1.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.Configuration.CanCustomize = False
        Me.QMainMenu1.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.Configuration.IconsVisible = True
        Me.QMainMenu1.Configuration.MdiButtonsSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu1.FontScope = Qios.DevSuite.Components.QFontScope.Container
        Me.QMainMenu1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.QMainMenu1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem1, Me.QMenuItem3, Me.QMenuItem2, Me.QMenuItem4, Me.QMenuItem5, Me.QMenuItem7, Me.QMenuItem6})
        Me.QMainMenu1.Name = "QMainMenu1"
        Me.QMainMenu1.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu1.Size = New System.Drawing.Size(1012, 44)
        Me.QMainMenu1.TabIndex = 422
        Me.QMainMenu1.Text = "QMainMenu1"
        '
        'QMenuItem1
        '
        Me.QMenuItem1.Icon = CType(resources.GetObject("QMenuItem1.Icon"), System.Drawing.Icon)
        Me.QMenuItem1.Title = "Aumentar zoom"
        '
        'QMenuItem3
        '
        Me.QMenuItem3.IsSeparator = True
        '
        'QMenuItem2
        '
        Me.QMenuItem2.Icon = CType(resources.GetObject("QMenuItem2.Icon"), System.Drawing.Icon)
        Me.QMenuItem2.Title = "Diminuir zoom"
        '
        'QMenuItem4
        '
        Me.QMenuItem4.IsSeparator = True
        '
        'QMenuItem5
        '
        Me.QMenuItem5.Icon = CType(resources.GetObject("QMenuItem5.Icon"), System.Drawing.Icon)
        Me.QMenuItem5.Title = "Zoom normal"
        '
        'QMenuItem7
        '
        Me.QMenuItem7.IsSeparator = True
        '
        'QMenuItem6
        '
        Me.QMenuItem6.Icon = CType(resources.GetObject("QMenuItem6.Icon"), System.Drawing.Icon)
        Me.QMenuItem6.Title = "Sair"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(338, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(336, 25)
        Me.Label10.TabIndex = 447
        Me.Label10.Text = "FENLALOR - Síndromes dos Zang Fu"
        '
        'sobresind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 690)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.QMainMenu1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.qualSINDROME)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "sobresind"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl1.ResumeLayout(False)
        Me.QTabPage1.ResumeLayout(False)
        Me.QTabPage4.ResumeLayout(False)
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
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
    Friend WithEvents qualSINDROME As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents QTabControl1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage1 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents introducao As System.Windows.Forms.RichTextBox
    Friend WithEvents QTabPage4 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QMainMenu1 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents QMenuItem1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem2 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem5 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem6 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents DOCPULSO As System.Windows.Forms.RichTextBox
    Friend WithEvents sinais As System.Windows.Forms.RichTextBox
    Friend WithEvents QMenuItem3 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem4 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem7 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
