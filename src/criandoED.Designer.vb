<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class criandoED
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(criandoED))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.EscolherMatériaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YinYangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MatériaCriadaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EdToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.CD = New System.Windows.Forms.ColorDialog
        Me.FD = New System.Windows.Forms.FontDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.fonte = New System.Windows.Forms.ToolStripButton
        Me.Cor = New System.Windows.Forms.ToolStripButton
        Me.fundo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel10 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel
        Me.C_PoliceBox = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel
        Me.C_SizeBox = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel14 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel11 = New System.Windows.Forms.ToolStripLabel
        Me.negrito = New System.Windows.Forms.ToolStripButton
        Me.italico = New System.Windows.Forms.ToolStripButton
        Me.sublinhado = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.procurar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel8 = New System.Windows.Forms.ToolStripLabel
        Me.bulletmenos = New System.Windows.Forms.ToolStripButton
        Me.bullet = New System.Windows.Forms.ToolStripButton
        Me.bulletmais = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel9 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel7 = New System.Windows.Forms.ToolStripLabel
        Me.tabmenos = New System.Windows.Forms.ToolStripButton
        Me.pulo = New System.Windows.Forms.ToolStripButton
        Me.tabmais = New System.Windows.Forms.ToolStripButton
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.Ed = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColarCtrlVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DesfazerCtrlZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.EditMenu, Me.ViewMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1014, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(59, 20)
        Me.FileMenu.Text = "&Arquivo"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Enabled = False
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.NewToolStripMenuItem.Text = "&Novo"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.OpenToolStripMenuItem.Text = "&Abrir .RTF, .TXT ou HTML"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(235, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SaveToolStripMenuItem.Text = "&Salvar"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Enabled = False
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.SaveAsToolStripMenuItem.Text = "Sa&lvar como"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(235, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PrintToolStripMenuItem.Text = "&Imprimir"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "&Ver Impressão"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(238, 22)
        Me.ToolStripMenuItem1.Text = "Propriedades da Página"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(235, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.saida
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ExitToolStripMenuItem.Text = "Sai&r"
        '
        'EditMenu
        '
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator7, Me.SelectAllToolStripMenuItem})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(49, 20)
        Me.EditMenu.Text = "&Editar"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.UndoToolStripMenuItem.Text = "&Desfazer"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.RedoToolStripMenuItem.Text = "&Refazer"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(193, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CutToolStripMenuItem.Text = "Re&cortar"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CopyToolStripMenuItem.Text = "C&opiar"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.PasteToolStripMenuItem.Text = "Co&lar"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(193, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SelectAllToolStripMenuItem.Text = "&Selecionar Tudo"
        '
        'ViewMenu
        '
        Me.ViewMenu.DoubleClickEnabled = True
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EscolherMatériaToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(103, 20)
        Me.ViewMenu.Text = "&Consultar textos"
        '
        'EscolherMatériaToolStripMenuItem
        '
        Me.EscolherMatériaToolStripMenuItem.AutoToolTip = True
        Me.EscolherMatériaToolStripMenuItem.DoubleClickEnabled = True
        Me.EscolherMatériaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YinYangToolStripMenuItem, Me.MatériaCriadaToolStripMenuItem, Me.EdToolStripMenuItem})
        Me.EscolherMatériaToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscolherMatériaToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EscolherMatériaToolStripMenuItem.Image = My.Resources.Resources.document
        Me.EscolherMatériaToolStripMenuItem.Name = "EscolherMatériaToolStripMenuItem"
        Me.EscolherMatériaToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.EscolherMatériaToolStripMenuItem.Text = "Escolher Texto em"
        '
        'YinYangToolStripMenuItem
        '
        Me.YinYangToolStripMenuItem.AutoToolTip = True
        Me.YinYangToolStripMenuItem.Enabled = False
        Me.YinYangToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.YinYangToolStripMenuItem.Image = My.Resources.Resources.paper_content_pencil_48
        Me.YinYangToolStripMenuItem.Name = "YinYangToolStripMenuItem"
        Me.YinYangToolStripMenuItem.Size = New System.Drawing.Size(353, 22)
        Me.YinYangToolStripMenuItem.Text = "S&obre Medicina Ocidental, MTC e afins"
        '
        'MatériaCriadaToolStripMenuItem
        '
        Me.MatériaCriadaToolStripMenuItem.AutoToolTip = True
        Me.MatériaCriadaToolStripMenuItem.Enabled = False
        Me.MatériaCriadaToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.MatériaCriadaToolStripMenuItem.Image = My.Resources.Resources.book_48
        Me.MatériaCriadaToolStripMenuItem.Name = "MatériaCriadaToolStripMenuItem"
        Me.MatériaCriadaToolStripMenuItem.Size = New System.Drawing.Size(353, 22)
        Me.MatériaCriadaToolStripMenuItem.Text = "Texto Adicionado no FENLALOR"
        '
        'EdToolStripMenuItem
        '
        Me.EdToolStripMenuItem.Enabled = False
        Me.EdToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EdToolStripMenuItem.Image = CType(resources.GetObject("EdToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EdToolStripMenuItem.Name = "EdToolStripMenuItem"
        Me.EdToolStripMenuItem.Size = New System.Drawing.Size(353, 22)
        Me.EdToolStripMenuItem.Text = "Abrir Arquivo com extensão: .RTF, .HTML., .HTM ou .TXT"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.SystemColors.ControlText
        '
        'FD
        '
        Me.FD.Color = System.Drawing.SystemColors.ControlText
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip)
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1014, 30)
        Me.Panel1.TabIndex = 12
        '
        'ToolStrip
        '
        Me.ToolStrip.AutoSize = False
        Me.ToolStrip.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripLabel5, Me.ToolStripSeparator10, Me.ToolStripLabel2, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripLabel6, Me.ToolStripSeparator8, Me.ToolStripLabel1, Me.fonte, Me.Cor, Me.fundo, Me.ToolStripLabel10, Me.ToolStripSeparator11, Me.ToolStripLabel13, Me.C_PoliceBox, Me.ToolStripLabel15, Me.C_SizeBox, Me.ToolStripLabel14, Me.ToolStripSeparator12, Me.ToolStripLabel11, Me.negrito, Me.italico, Me.sublinhado, Me.ToolStripLabel4, Me.ToolStripSeparator9, Me.ToolStripLabel12, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1014, 25)
        Me.ToolStrip.TabIndex = 7
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Enabled = False
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Enabled = False
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Abrir arquivo"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Salvar"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel5.Text = " "
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel2.Text = " "
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "Imprimir"
        Me.PrintToolStripButton.ToolTipText = "Imprimir"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreviewToolStripButton.Text = "Ver Impressão"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel6.Text = " "
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel1.Text = " "
        '
        'fonte
        '
        Me.fonte.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.fonte.Image = CType(resources.GetObject("fonte.Image"), System.Drawing.Image)
        Me.fonte.ImageTransparentColor = System.Drawing.Color.Black
        Me.fonte.Name = "fonte"
        Me.fonte.Size = New System.Drawing.Size(23, 22)
        Me.fonte.Text = "Fonte"
        Me.fonte.ToolTipText = "Mudar Fonte"
        '
        'Cor
        '
        Me.Cor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Cor.Image = CType(resources.GetObject("Cor.Image"), System.Drawing.Image)
        Me.Cor.ImageTransparentColor = System.Drawing.Color.Black
        Me.Cor.Name = "Cor"
        Me.Cor.Size = New System.Drawing.Size(23, 22)
        Me.Cor.Text = "Cor da Fonte"
        Me.Cor.ToolTipText = "Cor da Fonte"
        '
        'fundo
        '
        Me.fundo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.fundo.Image = CType(resources.GetObject("fundo.Image"), System.Drawing.Image)
        Me.fundo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.fundo.Name = "fundo"
        Me.fundo.Size = New System.Drawing.Size(23, 22)
        Me.fundo.Text = "fundo"
        Me.fundo.ToolTipText = "Cor de Fundo"
        '
        'ToolStripLabel10
        '
        Me.ToolStripLabel10.Name = "ToolStripLabel10"
        Me.ToolStripLabel10.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel10.Text = " "
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel13.Text = " "
        '
        'C_PoliceBox
        '
        Me.C_PoliceBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.C_PoliceBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.C_PoliceBox.BackColor = System.Drawing.Color.White
        Me.C_PoliceBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C_PoliceBox.ForeColor = System.Drawing.Color.MidnightBlue
        Me.C_PoliceBox.Items.AddRange(New Object() {"Arial", "Arial Black", "Comic Sans MS", "Courier New", "Fixedsys", "Microsoft Sans Serif", "Symbol", "System", "Times New Roman", "Webdings", "Wingdings"})
        Me.C_PoliceBox.Name = "C_PoliceBox"
        Me.C_PoliceBox.Size = New System.Drawing.Size(200, 25)
        Me.C_PoliceBox.ToolTipText = "Escolher Fonte"
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel15.Text = " "
        '
        'C_SizeBox
        '
        Me.C_SizeBox.AutoSize = False
        Me.C_SizeBox.BackColor = System.Drawing.Color.White
        Me.C_SizeBox.ForeColor = System.Drawing.Color.MidnightBlue
        Me.C_SizeBox.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "18", "21", "38", "64", "72"})
        Me.C_SizeBox.Name = "C_SizeBox"
        Me.C_SizeBox.Size = New System.Drawing.Size(47, 21)
        Me.C_SizeBox.ToolTipText = "Tamanho da Fonte"
        '
        'ToolStripLabel14
        '
        Me.ToolStripLabel14.Name = "ToolStripLabel14"
        Me.ToolStripLabel14.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel14.Text = " "
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel11
        '
        Me.ToolStripLabel11.Name = "ToolStripLabel11"
        Me.ToolStripLabel11.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel11.Text = " "
        '
        'negrito
        '
        Me.negrito.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.negrito.Image = CType(resources.GetObject("negrito.Image"), System.Drawing.Image)
        Me.negrito.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.negrito.Name = "negrito"
        Me.negrito.Size = New System.Drawing.Size(23, 22)
        Me.negrito.Text = "Negrito"
        Me.negrito.ToolTipText = "Negrito"
        '
        'italico
        '
        Me.italico.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.italico.Image = CType(resources.GetObject("italico.Image"), System.Drawing.Image)
        Me.italico.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.italico.Name = "italico"
        Me.italico.Size = New System.Drawing.Size(23, 22)
        Me.italico.Text = "Itálico"
        Me.italico.ToolTipText = "Itálico"
        '
        'sublinhado
        '
        Me.sublinhado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.sublinhado.Image = CType(resources.GetObject("sublinhado.Image"), System.Drawing.Image)
        Me.sublinhado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.sublinhado.Name = "sublinhado"
        Me.sublinhado.Size = New System.Drawing.Size(23, 22)
        Me.sublinhado.Text = "Sublinhar"
        Me.sublinhado.ToolTipText = "Sublinhado"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel4.Text = " "
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel12.Text = " "
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Justificar à Esquerda"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Centralizar"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Justificar à Direita"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Location = New System.Drawing.Point(0, 53)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1014, 30)
        Me.Panel2.TabIndex = 13
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.procurar, Me.ToolStripLabel3, Me.ToolStripSeparator1, Me.ToolStripLabel8, Me.bulletmenos, Me.bullet, Me.bulletmais, Me.ToolStripLabel9, Me.ToolStripSeparator2, Me.ToolStripLabel7, Me.tabmenos, Me.pulo, Me.tabmais})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1014, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'procurar
        '
        Me.procurar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.procurar.Image = CType(resources.GetObject("procurar.Image"), System.Drawing.Image)
        Me.procurar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.procurar.Name = "procurar"
        Me.procurar.Size = New System.Drawing.Size(23, 22)
        Me.procurar.Text = "Procurar"
        Me.procurar.ToolTipText = "Procurar"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel3.Text = " "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel8
        '
        Me.ToolStripLabel8.Name = "ToolStripLabel8"
        Me.ToolStripLabel8.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel8.Text = " "
        '
        'bulletmenos
        '
        Me.bulletmenos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bulletmenos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bulletmenos.Image = CType(resources.GetObject("bulletmenos.Image"), System.Drawing.Image)
        Me.bulletmenos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bulletmenos.Name = "bulletmenos"
        Me.bulletmenos.Size = New System.Drawing.Size(23, 22)
        Me.bulletmenos.Text = "<"
        Me.bulletmenos.ToolTipText = "Diminuir Espaço"
        '
        'bullet
        '
        Me.bullet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bullet.Image = CType(resources.GetObject("bullet.Image"), System.Drawing.Image)
        Me.bullet.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bullet.Name = "bullet"
        Me.bullet.Size = New System.Drawing.Size(23, 22)
        Me.bullet.ToolTipText = "Marcadores"
        '
        'bulletmais
        '
        Me.bulletmais.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bulletmais.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bulletmais.Image = CType(resources.GetObject("bulletmais.Image"), System.Drawing.Image)
        Me.bulletmais.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.bulletmais.Name = "bulletmais"
        Me.bulletmais.Size = New System.Drawing.Size(23, 22)
        Me.bulletmais.Text = ">"
        Me.bulletmais.ToolTipText = "Aumentar Espaço"
        '
        'ToolStripLabel9
        '
        Me.ToolStripLabel9.Name = "ToolStripLabel9"
        Me.ToolStripLabel9.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel9.Text = " "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel7
        '
        Me.ToolStripLabel7.Name = "ToolStripLabel7"
        Me.ToolStripLabel7.Size = New System.Drawing.Size(10, 22)
        Me.ToolStripLabel7.Text = " "
        '
        'tabmenos
        '
        Me.tabmenos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tabmenos.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabmenos.Image = CType(resources.GetObject("tabmenos.Image"), System.Drawing.Image)
        Me.tabmenos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tabmenos.Name = "tabmenos"
        Me.tabmenos.Size = New System.Drawing.Size(23, 22)
        Me.tabmenos.Text = "<"
        Me.tabmenos.ToolTipText = "Diminuir Recuo"
        '
        'pulo
        '
        Me.pulo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.pulo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pulo.Image = CType(resources.GetObject("pulo.Image"), System.Drawing.Image)
        Me.pulo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pulo.Name = "pulo"
        Me.pulo.Size = New System.Drawing.Size(23, 22)
        Me.pulo.Text = "TAB = 0"
        Me.pulo.ToolTipText = "Sem Recuo"
        '
        'tabmais
        '
        Me.tabmais.BackColor = System.Drawing.SystemColors.Control
        Me.tabmais.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tabmais.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabmais.Image = CType(resources.GetObject("tabmais.Image"), System.Drawing.Image)
        Me.tabmais.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tabmais.Name = "tabmais"
        Me.tabmais.Size = New System.Drawing.Size(23, 22)
        Me.tabmais.Text = ">"
        Me.tabmais.ToolTipText = "Aumentar Recuo"
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'Ed
        '
        Me.Ed.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Ed.Location = New System.Drawing.Point(0, 81)
        Me.Ed.Name = "Ed"
        Me.Ed.Size = New System.Drawing.Size(1011, 646)
        Me.Ed.TabIndex = 15
        Me.Ed.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ColarCtrlVToolStripMenuItem, Me.DesfazerCtrlZToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(159, 70)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeyDisplayString = ""
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(158, 22)
        Me.ToolStripMenuItem5.Text = "Copiar       Ctlr+C"
        '
        'ColarCtrlVToolStripMenuItem
        '
        Me.ColarCtrlVToolStripMenuItem.Image = CType(resources.GetObject("ColarCtrlVToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ColarCtrlVToolStripMenuItem.Name = "ColarCtrlVToolStripMenuItem"
        Me.ColarCtrlVToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ColarCtrlVToolStripMenuItem.Text = "Colar         Ctrl+V"
        '
        'DesfazerCtrlZToolStripMenuItem
        '
        Me.DesfazerCtrlZToolStripMenuItem.Image = CType(resources.GetObject("DesfazerCtrlZToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesfazerCtrlZToolStripMenuItem.Name = "DesfazerCtrlZToolStripMenuItem"
        Me.DesfazerCtrlZToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.DesfazerCtrlZToolStripMenuItem.Text = "Desfazer   Ctrl+Z"
        '
        'criandoED
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1014, 730)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ed)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "criandoED"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENLALOR - Editor"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents CD As System.Windows.Forms.ColorDialog
    Friend WithEvents FD As System.Windows.Forms.FontDialog
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
  Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents PrintPreviewToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents fonte As System.Windows.Forms.ToolStripButton
  Friend WithEvents Cor As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
  Friend WithEvents procurar As System.Windows.Forms.ToolStripButton
  Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
  Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripLabel6 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents C_PoliceBox As System.Windows.Forms.ToolStripComboBox
  Friend WithEvents bullet As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripLabel7 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents tabmenos As System.Windows.Forms.ToolStripButton
  Friend WithEvents tabmais As System.Windows.Forms.ToolStripButton
  Friend WithEvents pulo As System.Windows.Forms.ToolStripButton
  Friend WithEvents C_SizeBox As System.Windows.Forms.ToolStripComboBox
  Friend WithEvents bulletmenos As System.Windows.Forms.ToolStripButton
  Friend WithEvents bulletmais As System.Windows.Forms.ToolStripButton
  Friend WithEvents negrito As System.Windows.Forms.ToolStripButton
  Friend WithEvents italico As System.Windows.Forms.ToolStripButton
  Friend WithEvents sublinhado As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripLabel8 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripLabel9 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents fundo As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripLabel10 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripLabel11 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripLabel12 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripLabel13 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripLabel14 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
  Friend WithEvents EscolherMatériaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents YinYangToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MatériaCriadaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripLabel15 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
  Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
  Friend WithEvents Ed As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
  Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ColarCtrlVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DesfazerCtrlZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents EdToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Form1 As System.Windows.Forms.Form
End Class
