<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sobreLINGUA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sobreLINGUA))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.MTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AULASESTUDOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SistemasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CincoElementosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DermátomosDaRegiãoAnteriorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DermátomosDaRegiãoPosteriorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YinYangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CriarAulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerAulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SOBREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.qualSINDROME = New System.Windows.Forms.Label()
        Me.sinais = New System.Windows.Forms.RichTextBox()
        Me.QRibbonCaption1 = New Qios.DevSuite.Components.Ribbon.QRibbonCaption()
        Me.QCompositeMarkupText1 = New Qios.DevSuite.Components.QCompositeMarkupText()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZoomNormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiminuirZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaximizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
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
        'qualSINDROME
        '
        Me.qualSINDROME.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qualSINDROME.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualSINDROME.ForeColor = System.Drawing.Color.Navy
        Me.qualSINDROME.Location = New System.Drawing.Point(0, 52)
        Me.qualSINDROME.Name = "qualSINDROME"
        Me.qualSINDROME.Size = New System.Drawing.Size(894, 54)
        Me.qualSINDROME.TabIndex = 14
        Me.qualSINDROME.Text = "Língua"
        Me.qualSINDROME.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'sinais
        '
        Me.sinais.BackColor = System.Drawing.Color.White
        Me.sinais.DataBindings.Add(New System.Windows.Forms.Binding("RichTextShortcutsEnabled", My.MySettings.Default, "protege", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.sinais.Location = New System.Drawing.Point(0, 109)
        Me.sinais.Name = "sinais"
        Me.sinais.ReadOnly = True
        Me.sinais.RichTextShortcutsEnabled = My.MySettings.Default.protege2
        Me.sinais.Size = New System.Drawing.Size(894, 557)
        Me.sinais.TabIndex = 15
        Me.sinais.Text = ""
        '
        'QRibbonCaption1
        '
        Me.QRibbonCaption1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.Center
        Me.QRibbonCaption1.CaptionFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QRibbonCaption1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeMarkupText1)
        Me.QRibbonCaption1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QRibbonCaption1.Location = New System.Drawing.Point(0, 0)
        Me.QRibbonCaption1.Name = "QRibbonCaption1"
        Me.QRibbonCaption1.Size = New System.Drawing.Size(894, 26)
        Me.QRibbonCaption1.TabIndex = 419
        Me.QRibbonCaption1.Text = "FENLALOR - Diagnóstico pela Língua em MTC"
        '
        'QCompositeMarkupText1
        '
        Me.QCompositeMarkupText1.ItemName = ""
        Me.QCompositeMarkupText1.MarkupText = " "
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OiToolStripMenuItem, Me.ZoomNormalToolStripMenuItem, Me.DiminuirZoomToolStripMenuItem, Me.MaximizarToolStripMenuItem, Me.ToolStripMenuItem11})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 26)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 3, 1, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(894, 26)
        Me.MenuStrip1.TabIndex = 420
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OiToolStripMenuItem
        '
        Me.OiToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OiToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OiToolStripMenuItem.Image = CType(resources.GetObject("OiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OiToolStripMenuItem.Name = "OiToolStripMenuItem"
        Me.OiToolStripMenuItem.Size = New System.Drawing.Size(139, 20)
        Me.OiToolStripMenuItem.Text = "Aumentar Zoom"
        '
        'ZoomNormalToolStripMenuItem
        '
        Me.ZoomNormalToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ZoomNormalToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZoomNormalToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ZoomNormalToolStripMenuItem.Image = CType(resources.GetObject("ZoomNormalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZoomNormalToolStripMenuItem.Name = "ZoomNormalToolStripMenuItem"
        Me.ZoomNormalToolStripMenuItem.Size = New System.Drawing.Size(118, 20)
        Me.ZoomNormalToolStripMenuItem.Text = "Zoom Normal"
        '
        'DiminuirZoomToolStripMenuItem
        '
        Me.DiminuirZoomToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiminuirZoomToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DiminuirZoomToolStripMenuItem.Image = CType(resources.GetObject("DiminuirZoomToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiminuirZoomToolStripMenuItem.Name = "DiminuirZoomToolStripMenuItem"
        Me.DiminuirZoomToolStripMenuItem.Size = New System.Drawing.Size(125, 20)
        Me.DiminuirZoomToolStripMenuItem.Text = "Diminuir Zoom"
        '
        'MaximizarToolStripMenuItem
        '
        Me.MaximizarToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizarToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MaximizarToolStripMenuItem.Image = CType(resources.GetObject("MaximizarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MaximizarToolStripMenuItem.Name = "MaximizarToolStripMenuItem"
        Me.MaximizarToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.MaximizarToolStripMenuItem.Text = "Maximizar"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem11.Image = My.Resources.Resources.sair
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem11.Text = "Sair"
        '
        'sobreLINGUA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(894, 681)
        Me.ControlBox = False
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.QRibbonCaption1)
        Me.Controls.Add(Me.sinais)
        Me.Controls.Add(Me.qualSINDROME)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "sobreLINGUA"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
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
    Friend WithEvents sinais As System.Windows.Forms.RichTextBox
    Friend WithEvents QRibbonCaption1 As Qios.DevSuite.Components.Ribbon.QRibbonCaption
    Friend WithEvents QCompositeMarkupText1 As Qios.DevSuite.Components.QCompositeMarkupText
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomNormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiminuirZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaximizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem

End Class
