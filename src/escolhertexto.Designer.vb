<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class escolhertexto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(escolhertexto))
        Me.viwPrincipal = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.status = New System.Windows.Forms.StatusStrip
        Me.embaixo = New System.Windows.Forms.ToolStripStatusLabel
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tsbNovo = New System.Windows.Forms.ToolStripButton
        Me.tsbSalvar = New System.Windows.Forms.ToolStripButton
        Me.tsbAlterar = New System.Windows.Forms.ToolStripButton
        Me.tsbEscluir = New System.Windows.Forms.ToolStripButton
        Me.tsbSair = New System.Windows.Forms.ToolStripButton
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.AULASESTUDOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.YinYangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.CincoElementosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MedulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MiologiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaDigestórioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaImunológicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaNervosoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaNervosoAutônomoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QRibbonCaption1 = New Qios.DevSuite.Components.Ribbon.QRibbonCaption
        Me.QCompositeMarkupText1 = New Qios.DevSuite.Components.QCompositeMarkupText
        Me.CloudStartMenuButton1 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.MenuStrip1.SuspendLayout()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'viwPrincipal
        '
        Me.viwPrincipal.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.viwPrincipal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.viwPrincipal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viwPrincipal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.viwPrincipal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.viwPrincipal.FullRowSelect = True
        Me.viwPrincipal.GridLines = True
        Me.viwPrincipal.HoverSelection = True
        Me.viwPrincipal.Location = New System.Drawing.Point(18, 328)
        Me.viwPrincipal.MultiSelect = False
        Me.viwPrincipal.Name = "viwPrincipal"
        Me.viwPrincipal.RightToLeftLayout = True
        Me.viwPrincipal.Size = New System.Drawing.Size(763, 213)
        Me.viwPrincipal.TabIndex = 100
        Me.viwPrincipal.UseCompatibleStateImageBehavior = False
        Me.viwPrincipal.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Matéria / Tema"
        Me.ColumnHeader2.Width = 366
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Turma"
        Me.ColumnHeader3.Width = 301
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Qtde de Aula"
        Me.ColumnHeader4.Width = 91
        '
        'status
        '
        Me.status.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.status.Location = New System.Drawing.Point(0, 557)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(928, 22)
        Me.status.TabIndex = 221
        Me.status.Text = "Total de Alunos-"
        '
        'embaixo
        '
        Me.embaixo.Name = "embaixo"
        Me.embaixo.Size = New System.Drawing.Size(132, 17)
        Me.embaixo.Text = "ToolStripStatusLabel1"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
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
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AULASESTUDOToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 26)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(928, 24)
        Me.MenuStrip1.TabIndex = 226
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AULASESTUDOToolStripMenuItem
        '
        Me.AULASESTUDOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripSeparator2, Me.ToolStripSeparator4})
        Me.AULASESTUDOToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AULASESTUDOToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AULASESTUDOToolStripMenuItem.Name = "AULASESTUDOToolStripMenuItem"
        Me.AULASESTUDOToolStripMenuItem.Size = New System.Drawing.Size(114, 20)
        Me.AULASESTUDOToolStripMenuItem.Text = "Escolher Textos"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.YinYangToolStripMenuItem})
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem2.Text = "Matérias"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.SistemasToolStripMenuItem, Me.ToolStripMenuItem10, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem26, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem23, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(240, 22)
        Me.ToolStripMenuItem6.Text = "&Sobre MTC e afins"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem7.Text = "&Noções Gerais de Acupuntura"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem8.Text = "&Acupuntura Constitucional"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem9.Text = "A&uriculoterapia Chinesa, Francesa e Protocolos de Sistemas"
        '
        'DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem
        '
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.Name = "DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem"
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.Size = New System.Drawing.Size(492, 22)
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.Text = "&Diagrama do Estimulo da Acupuntura, Auriculoacupuntura e Moxa"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem17.Text = "&Fisiognomonia"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem18.Text = "&Inter-relações entre Zang e Fu"
        '
        'SistemasToolStripMenuItem
        '
        Me.SistemasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemasToolStripMenuItem.Name = "SistemasToolStripMenuItem"
        Me.SistemasToolStripMenuItem.Size = New System.Drawing.Size(492, 22)
        Me.SistemasToolStripMenuItem.Text = "&Iridologia"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem10.Text = "&Pulsologia"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem19.Text = "&Qi, Xue e Jinye"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem20.Text = "&Relações entre Zang e Fu"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem21.Text = "&Sintomas de Excesso e Deficiência Zang e Fu"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem22.Text = "S&obre os Meridianos"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem26.Text = "Teoria da &Ventosaterapia"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem24.Text = "T&eoria de Moxabustão"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem25.Text = "Te&oria do Relógio Cósmico"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem23.Text = "&Teoria dos Cinco Elementos"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem27.Text = "Teoria &Yin e Yang"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(492, 22)
        Me.ToolStripMenuItem28.Text = "&Zang e Fu"
        '
        'YinYangToolStripMenuItem
        '
        Me.YinYangToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.CincoElementosToolStripMenuItem, Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem, Me.MedulaToolStripMenuItem, Me.MiologiaToolStripMenuItem, Me.OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem, Me.SistemaDigestórioToolStripMenuItem, Me.SistemaImunológicoToolStripMenuItem, Me.SistemaNervosoToolStripMenuItem, Me.SistemaNervosoAutônomoToolStripMenuItem})
        Me.YinYangToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.YinYangToolStripMenuItem.Name = "YinYangToolStripMenuItem"
        Me.YinYangToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.YinYangToolStripMenuItem.Text = "S&obre Medicina Ocidental"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(452, 22)
        Me.ToolStripMenuItem5.Text = "&Anatomia Muscular, Imagem"
        '
        'CincoElementosToolStripMenuItem
        '
        Me.CincoElementosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CincoElementosToolStripMenuItem.Name = "CincoElementosToolStripMenuItem"
        Me.CincoElementosToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.CincoElementosToolStripMenuItem.Text = "D&ermátomos, Imagem"
        '
        'IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem
        '
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Name = "IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem"
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Text = "Int&rodução ao Estudo da Anatomia Descritiva"
        '
        'MedulaToolStripMenuItem
        '
        Me.MedulaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MedulaToolStripMenuItem.Name = "MedulaToolStripMenuItem"
        Me.MedulaToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.MedulaToolStripMenuItem.Text = "&Medula"
        '
        'MiologiaToolStripMenuItem
        '
        Me.MiologiaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MiologiaToolStripMenuItem.Name = "MiologiaToolStripMenuItem"
        Me.MiologiaToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.MiologiaToolStripMenuItem.Text = "Mio&logia"
        '
        'OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem
        '
        Me.OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Name = "OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem"
        Me.OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Text = "&Organização Morfofuncional do Sistema Nervoso Autônomo"
        '
        'SistemaDigestórioToolStripMenuItem
        '
        Me.SistemaDigestórioToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaDigestórioToolStripMenuItem.Name = "SistemaDigestórioToolStripMenuItem"
        Me.SistemaDigestórioToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.SistemaDigestórioToolStripMenuItem.Text = "Sistema &Digestório"
        '
        'SistemaImunológicoToolStripMenuItem
        '
        Me.SistemaImunológicoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaImunológicoToolStripMenuItem.Name = "SistemaImunológicoToolStripMenuItem"
        Me.SistemaImunológicoToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.SistemaImunológicoToolStripMenuItem.Text = "&Sistema Imunológico"
        '
        'SistemaNervosoToolStripMenuItem
        '
        Me.SistemaNervosoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaNervosoToolStripMenuItem.Name = "SistemaNervosoToolStripMenuItem"
        Me.SistemaNervosoToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.SistemaNervosoToolStripMenuItem.Text = "S&istema Nervoso"
        '
        'SistemaNervosoAutônomoToolStripMenuItem
        '
        Me.SistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaNervosoAutônomoToolStripMenuItem.Name = "SistemaNervosoAutônomoToolStripMenuItem"
        Me.SistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(452, 22)
        Me.SistemaNervosoAutônomoToolStripMenuItem.Text = "Sis&tema Nervoso Autônomo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(135, 6)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(135, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'QRibbonCaption1
        '
        Me.QRibbonCaption1.BackgroundImageAlign = CType(6, Qios.DevSuite.Components.QImageAlign)
        Me.QRibbonCaption1.CaptionFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QRibbonCaption1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeMarkupText1)
        Me.QRibbonCaption1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QRibbonCaption1.Location = New System.Drawing.Point(0, 0)
        Me.QRibbonCaption1.Name = "QRibbonCaption1"
        Me.QRibbonCaption1.Size = New System.Drawing.Size(928, 26)
        Me.QRibbonCaption1.TabIndex = 418
        Me.QRibbonCaption1.Text = "FENLALOR - Cadastro de Aula"
        '
        'QCompositeMarkupText1
        '
        Me.QCompositeMarkupText1.ItemName = ""
        Me.QCompositeMarkupText1.MarkupText = " "
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton1.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton1.ButtonText = "  Sair"
        Me.CloudStartMenuButton1.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ControlOpacity = 255
        Me.CloudStartMenuButton1.CornerRadius = 8
        Me.CloudStartMenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton1.DrawHoverOverIcon = False
        Me.CloudStartMenuButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton1.Icon = CType(resources.GetObject("CloudStartMenuButton1.Icon"), System.Drawing.Bitmap)
        Me.CloudStartMenuButton1.IsAnimated = True
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(801, 402)
        Me.CloudStartMenuButton1.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(105, 73)
        Me.CloudStartMenuButton1.StartMenuIndex = 0
        Me.CloudStartMenuButton1.TabIndex = 434
        Me.CloudStartMenuButton1.TextCentered = True
        Me.CloudStartMenuButton1.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton1.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'escolhertexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(928, 579)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloudStartMenuButton1)
        Me.Controls.Add(Me.QRibbonCaption1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.viwPrincipal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "escolhertexto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents status As System.Windows.Forms.StatusStrip
    Friend WithEvents embaixo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AULASESTUDOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YinYangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CincoElementosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MedulaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiologiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganizaçãoMorfofuncionalDoSistemaNervosoAutônomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaDigestórioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaImunológicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaNervosoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaNervosoAutônomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QRibbonCaption1 As Qios.DevSuite.Components.Ribbon.QRibbonCaption
    Friend WithEvents QCompositeMarkupText1 As Qios.DevSuite.Components.QCompositeMarkupText
    Friend WithEvents CloudStartMenuButton1 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
End Class
