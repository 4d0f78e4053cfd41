<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class texto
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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(texto))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.MTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.textos = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SairToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QRibbonCaption1 = New Qios.DevSuite.Components.Ribbon.QRibbonCaption()
        Me.QCompositeMarkupText1 = New Qios.DevSuite.Components.QCompositeMarkupText()
        Me.QTabPage25 = New Qios.DevSuite.Components.QTabPage()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.QTabPage24 = New Qios.DevSuite.Components.QTabPage()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.QMainMenu2 = New Qios.DevSuite.Components.QMainMenu()
        Me.limpar1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem129 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.salvar1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem130 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.alterar1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem131 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.excluir1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem132 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.sair1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMainMenu1 = New Qios.DevSuite.Components.QMainMenu()
        Me.QMenuItem1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem10 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem11 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem12 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem13 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem23 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem15 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem2 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem14 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem16 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem17 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem5 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem18 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem24 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem32 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem33 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem34 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem35 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem36 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem37 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem38 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem39 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem40 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem41 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem42 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem43 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem44 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem45 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem46 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem47 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem48 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem49 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem50 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem51 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem52 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem53 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem54 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem55 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem56 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem57 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem58 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem59 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem60 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem61 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem62 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem63 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem64 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem65 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem66 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem67 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem68 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem69 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem70 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem71 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem72 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem73 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem74 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem76 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem77 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem78 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem79 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem80 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem81 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem82 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem83 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem84 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem85 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem86 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem75 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem87 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem88 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem30 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem31 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem89 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem90 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem91 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem92 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem93 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem94 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem95 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem96 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem97 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem98 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem99 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem100 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem101 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem102 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem103 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem104 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem105 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem106 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem107 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem108 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem109 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem110 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem111 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem112 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem113 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem114 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem115 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem116 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem117 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem118 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem119 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem120 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem121 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem122 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem123 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem124 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem125 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem21 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem19 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem22 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem20 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem27 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem28 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem29 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem25 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem26 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem3 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem4 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem126 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem127 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem128 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem7 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem8 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem6 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem9 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CloudStartMenuButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.CloudStartMenuButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.QTabControl2 = New Qios.DevSuite.Components.QTabControl()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage25.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage24.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        CType(Me.QTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl2.SuspendLayout()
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
        Me.MTCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripSeparator1, Me.ToolStripMenuItem4, Me.SairToolStripMenuItem})
        Me.MTCToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTCToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MTCToolStripMenuItem.Name = "MTCToolStripMenuItem"
        Me.MTCToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.MTCToolStripMenuItem.Text = "OPÇÕES"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem3.Text = "&"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(130, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem4.Text = "&Animação"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'textos
        '
        Me.textos.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.textos.Location = New System.Drawing.Point(0, 53)
        Me.textos.MinimumSize = New System.Drawing.Size(20, 20)
        Me.textos.Name = "textos"
        Me.textos.Size = New System.Drawing.Size(1016, 674)
        Me.textos.TabIndex = 6
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(255, 128, 0)
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SairToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 26)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1016, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SairToolStripMenuItem1
        '
        Me.SairToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SairToolStripMenuItem1.Image = My.Resources.sair
        Me.SairToolStripMenuItem1.Name = "SairToolStripMenuItem1"
        Me.SairToolStripMenuItem1.Size = New System.Drawing.Size(61, 20)
        Me.SairToolStripMenuItem1.Text = "Sair"
        '
        'QRibbonCaption1
        '
        Me.QRibbonCaption1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.BottomLeft
        Me.QRibbonCaption1.CaptionFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QRibbonCaption1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(255, 224, 192), False)
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(255, 192, 128), False)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeMarkupText1)
        Me.QRibbonCaption1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QRibbonCaption1.Location = New System.Drawing.Point(0, 0)
        Me.QRibbonCaption1.Name = "QRibbonCaption1"
        Me.QRibbonCaption1.Size = New System.Drawing.Size(1016, 22)
        Me.QRibbonCaption1.TabIndex = 419
        Me.QRibbonCaption1.Text = Nothing
        '
        'QCompositeMarkupText1
        '
        Me.QCompositeMarkupText1.ItemName = ""
        Me.QCompositeMarkupText1.MarkupText = " "
        '
        'QTabPage25
        '
        Me.QTabPage25.ButtonOrder = 1
        Me.QTabPage25.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage25.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage25.Controls.Add(Me.Panel18)
        Me.QTabPage25.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage25.Name = "QTabPage25"
        Me.QTabPage25.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage25.Size = New System.Drawing.Size(999, 657)
        Me.QTabPage25.Text = "Desequilíbrios energéticos"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Controls.Add(Me.PictureBox2)
        Me.Panel18.Controls.Add(Me.PictureBox1)
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(994, 591)
        Me.Panel18.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(500, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(490, 451)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(5, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(490, 451)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'QTabPage24
        '
        Me.QTabPage24.ButtonOrder = 0
        Me.QTabPage24.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage24.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage24.Controls.Add(Me.Panel17)
        Me.QTabPage24.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QTabPage24.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage24.Name = "QTabPage24"
        Me.QTabPage24.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage24.Size = New System.Drawing.Size(997, 655)
        Me.QTabPage24.Text = "Sobre cada biótio e tratamento"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.KryptonButton4)
        Me.Panel17.Controls.Add(Me.QMainMenu2)
        Me.Panel17.Controls.Add(Me.QMainMenu1)
        Me.Panel17.Controls.Add(Me.KryptonButton3)
        Me.Panel17.Controls.Add(Me.KryptonButton2)
        Me.Panel17.Controls.Add(Me.Label10)
        Me.Panel17.Controls.Add(Me.CloudStartMenuButton3)
        Me.Panel17.Controls.Add(Me.KryptonButton1)
        Me.Panel17.Controls.Add(Me.GroupBox1)
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(994, 655)
        Me.Panel17.TabIndex = 0
        '
        'KryptonButton4
        '
        Me.KryptonButton4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton4.Location = New System.Drawing.Point(652, 94)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton4.Size = New System.Drawing.Size(191, 79)
        Me.KryptonButton4.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.KryptonButton4.StateCommon.Border.Rounding = 6
        Me.KryptonButton4.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton4.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton4.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.KryptonButton4.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.KryptonButton4.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton4.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton4.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton4.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton4.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton4.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton4.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton4.TabIndex = 453
        Me.KryptonButton4.Text = " Medidas para " & vbCrLf & "localização dos " & vbCrLf & "      Pontos"
        Me.KryptonButton4.Values.ExtraText = ""
        Me.KryptonButton4.Values.Image = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton4.Values.Text = " Medidas para " & vbCrLf & "localização dos " & vbCrLf & "      Pontos"
        '
        'QMainMenu2
        '
        Me.QMainMenu2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.QMainMenu2.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.TopLeft
        Me.QMainMenu2.ChildMenuConfiguration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu2.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu2.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu2.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu2.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu2.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(255, 192, 128), False)
        Me.QMainMenu2.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(192, 64, 0), False)
        Me.QMainMenu2.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(255, 192, 128), False)
        Me.QMainMenu2.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(192, 64, 0), False)
        Me.QMainMenu2.Configuration.CanCustomize = False
        Me.QMainMenu2.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu2.Configuration.IconsVisible = True
        Me.QMainMenu2.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu2.FontScope = Qios.DevSuite.Components.QFontScope.Local
        Me.QMainMenu2.LocalFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu2.Location = New System.Drawing.Point(36, 199)
        Me.QMainMenu2.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.limpar1, Me.QMenuItem129, Me.salvar1, Me.QMenuItem130, Me.alterar1, Me.QMenuItem131, Me.excluir1, Me.QMenuItem132, Me.sair1})
        Me.QMainMenu2.Name = "QMainMenu2"
        Me.QMainMenu2.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu2.Size = New System.Drawing.Size(928, 44)
        Me.QMainMenu2.TabIndex = 452
        Me.QMainMenu2.Text = "QMainMenu2"
        '
        'limpar1
        '
        Me.limpar1.Icon = CType(resources.GetObject("limpar1.Icon"), System.Drawing.Icon)
        Me.limpar1.Title = "Limpar"
        '
        'QMenuItem129
        '
        Me.QMenuItem129.IsSeparator = True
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
        'alterar1
        '
        Me.alterar1.Icon = CType(resources.GetObject("alterar1.Icon"), System.Drawing.Icon)
        Me.alterar1.Title = "Alterar"
        '
        'QMenuItem131
        '
        Me.QMenuItem131.IsSeparator = True
        '
        'excluir1
        '
        Me.excluir1.Icon = CType(resources.GetObject("excluir1.Icon"), System.Drawing.Icon)
        Me.excluir1.Title = "Excluir"
        '
        'QMenuItem132
        '
        Me.QMenuItem132.IsSeparator = True
        '
        'sair1
        '
        Me.sair1.Icon = CType(resources.GetObject("sair1.Icon"), System.Drawing.Icon)
        Me.sair1.Title = "Sair"
        '
        'QMainMenu1
        '
        Me.QMainMenu1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.QMainMenu1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.TopLeft
        Me.QMainMenu1.ChildMenuConfiguration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu1.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu1.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(255, 192, 128), False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(192, 64, 0), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(255, 192, 128), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(192, 64, 0), False)
        Me.QMainMenu1.Configuration.CanCustomize = False
        Me.QMainMenu1.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.Configuration.IconsVisible = True
        Me.QMainMenu1.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu1.FontScope = Qios.DevSuite.Components.QFontScope.Local
        Me.QMainMenu1.LocalFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu1.Location = New System.Drawing.Point(79, 305)
        Me.QMainMenu1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem1, Me.QMenuItem2, Me.QMenuItem5, Me.QMenuItem3, Me.QMenuItem4, Me.QMenuItem7, Me.QMenuItem8})
        Me.QMainMenu1.Name = "QMainMenu1"
        Me.QMainMenu1.PersistGuid = New System.Guid("ca189958-ff8b-495f-9ee5-b2951e6aed73")
        Me.QMainMenu1.Size = New System.Drawing.Size(836, 44)
        Me.QMainMenu1.TabIndex = 450
        Me.QMainMenu1.Text = "QMainMenu1"
        '
        'QMenuItem1
        '
        Me.QMenuItem1.Icon = CType(resources.GetObject("QMenuItem1.Icon"), System.Drawing.Icon)
        Me.QMenuItem1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem10, Me.QMenuItem11, Me.QMenuItem12, Me.QMenuItem13, Me.QMenuItem23, Me.QMenuItem15})
        Me.QMenuItem1.Title = "MTC"
        '
        'QMenuItem10
        '
        Me.QMenuItem10.Icon = CType(resources.GetObject("QMenuItem10.Icon"), System.Drawing.Icon)
        Me.QMenuItem10.ItemName = "&Meridianos e Pontos, Localização, Funções e Anatomia"
        Me.QMenuItem10.Title = "&Meridianos e pontos, localização, funções e anatomia"
        '
        'QMenuItem11
        '
        Me.QMenuItem11.Icon = CType(resources.GetObject("QMenuItem11.Icon"), System.Drawing.Icon)
        Me.QMenuItem11.Title = "&Pontos principais: shu, mu, alarme, tonificar/sedar..."
        '
        'QMenuItem12
        '
        Me.QMenuItem12.Icon = CType(resources.GetObject("QMenuItem12.Icon"), System.Drawing.Icon)
        Me.QMenuItem12.Title = "Sí&ndromes"
        '
        'QMenuItem13
        '
        Me.QMenuItem13.Icon = CType(resources.GetObject("QMenuItem13.Icon"), System.Drawing.Icon)
        Me.QMenuItem13.Title = "&Língua"
        '
        'QMenuItem23
        '
        Me.QMenuItem23.IsSeparator = True
        '
        'QMenuItem15
        '
        Me.QMenuItem15.Icon = CType(resources.GetObject("QMenuItem15.Icon"), System.Drawing.Icon)
        Me.QMenuItem15.Title = "Sair"
        '
        'QMenuItem2
        '
        Me.QMenuItem2.IsSeparator = True
        Me.QMenuItem2.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem14, Me.QMenuItem16, Me.QMenuItem17})
        Me.QMenuItem2.Title = ""
        '
        'QMenuItem14
        '
        Me.QMenuItem14.Icon = CType(resources.GetObject("QMenuItem14.Icon"), System.Drawing.Icon)
        Me.QMenuItem14.Title = "Textos do FENLALOR"
        '
        'QMenuItem16
        '
        Me.QMenuItem16.Icon = CType(resources.GetObject("QMenuItem16.Icon"), System.Drawing.Icon)
        Me.QMenuItem16.Title = "Criar, Editar e Ver Textos"
        '
        'QMenuItem17
        '
        Me.QMenuItem17.Icon = CType(resources.GetObject("QMenuItem17.Icon"), System.Drawing.Icon)
        Me.QMenuItem17.Title = "Criar, Editar e Ver Aulas"
        '
        'QMenuItem5
        '
        Me.QMenuItem5.Icon = CType(resources.GetObject("QMenuItem5.Icon"), System.Drawing.Icon)
        Me.QMenuItem5.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem18, Me.QMenuItem21, Me.QMenuItem19, Me.QMenuItem22, Me.QMenuItem20, Me.QMenuItem25, Me.QMenuItem26})
        Me.QMenuItem5.Title = "AULAS - ESTUDO"
        '
        'QMenuItem18
        '
        Me.QMenuItem18.Icon = CType(resources.GetObject("QMenuItem18.Icon"), System.Drawing.Icon)
        Me.QMenuItem18.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem24, Me.QMenuItem30, Me.QMenuItem31})
        Me.QMenuItem18.Title = "Textos do FENLALOR"
        '
        'QMenuItem24
        '
        Me.QMenuItem24.Icon = CType(resources.GetObject("QMenuItem24.Icon"), System.Drawing.Icon)
        Me.QMenuItem24.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem32, Me.QMenuItem33, Me.QMenuItem34, Me.QMenuItem35, Me.QMenuItem36, Me.QMenuItem37, Me.QMenuItem38, Me.QMenuItem42, Me.QMenuItem55, Me.QMenuItem56, Me.QMenuItem76, Me.QMenuItem77, Me.QMenuItem78, Me.QMenuItem79, Me.QMenuItem80, Me.QMenuItem81, Me.QMenuItem82, Me.QMenuItem83, Me.QMenuItem75, Me.QMenuItem87, Me.QMenuItem88})
        Me.QMenuItem24.Title = "Sobre medicina ocidental"
        '
        'QMenuItem32
        '
        Me.QMenuItem32.Title = "Anatomia, resumo"
        '
        'QMenuItem33
        '
        Me.QMenuItem33.Title = "Anatomia muscular, imagem"
        '
        'QMenuItem34
        '
        Me.QMenuItem34.Title = "Dermátomos, imagem"
        '
        'QMenuItem35
        '
        Me.QMenuItem35.Title = "Divisão anatômica do sistema nervoso"
        '
        'QMenuItem36
        '
        Me.QMenuItem36.Title = "Doenças do sistema nervoso"
        '
        'QMenuItem37
        '
        Me.QMenuItem37.Title = "Histologia"
        '
        'QMenuItem38
        '
        Me.QMenuItem38.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem39, Me.QMenuItem40, Me.QMenuItem41})
        Me.QMenuItem38.Title = "Introdução ao estudo da anatomia descritiva"
        '
        'QMenuItem39
        '
        Me.QMenuItem39.Title = "Introdução"
        '
        'QMenuItem40
        '
        Me.QMenuItem40.Title = "Sistema Locomotor - Crânio"
        '
        'QMenuItem41
        '
        Me.QMenuItem41.Title = "Sistema Locomotor - Coluna"
        '
        'QMenuItem42
        '
        Me.QMenuItem42.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem43, Me.QMenuItem44, Me.QMenuItem45, Me.QMenuItem46, Me.QMenuItem47, Me.QMenuItem48, Me.QMenuItem49, Me.QMenuItem50, Me.QMenuItem51, Me.QMenuItem52, Me.QMenuItem53, Me.QMenuItem54})
        Me.QMenuItem42.Title = "Fisiologia"
        '
        'QMenuItem43
        '
        Me.QMenuItem43.Title = "Biofísica e fisiologia do edema"
        '
        'QMenuItem44
        '
        Me.QMenuItem44.Title = "Fisiologia de membranas"
        '
        'QMenuItem45
        '
        Me.QMenuItem45.Title = "Fisiologia circulatória"
        '
        'QMenuItem46
        '
        Me.QMenuItem46.Title = "Fisiologia cardiovascular"
        '
        'QMenuItem47
        '
        Me.QMenuItem47.Title = "Fisiologia renal"
        '
        'QMenuItem48
        '
        Me.QMenuItem48.Title = "Fisiologia respiratória"
        '
        'QMenuItem49
        '
        Me.QMenuItem49.Title = "Fisiologia do trato gastrintestinal"
        '
        'QMenuItem50
        '
        Me.QMenuItem50.Title = "Os rins e os líquidos corporais"
        '
        'QMenuItem51
        '
        Me.QMenuItem51.Title = "Metabolismo e regulação da temperatura"
        '
        'QMenuItem52
        '
        Me.QMenuItem52.Title = "Células do sangue"
        '
        'QMenuItem53
        '
        Me.QMenuItem53.Title = "Endocrinologia e reprodução"
        '
        'QMenuItem54
        '
        Me.QMenuItem54.Title = "Fisiologia do exercício e treinamento resistivo"
        '
        'QMenuItem55
        '
        Me.QMenuItem55.Title = "Fungos"
        '
        'QMenuItem56
        '
        Me.QMenuItem56.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem57, Me.QMenuItem58, Me.QMenuItem59, Me.QMenuItem60, Me.QMenuItem61, Me.QMenuItem62, Me.QMenuItem63, Me.QMenuItem64, Me.QMenuItem65, Me.QMenuItem66, Me.QMenuItem67, Me.QMenuItem68, Me.QMenuItem69, Me.QMenuItem70, Me.QMenuItem71, Me.QMenuItem72, Me.QMenuItem73, Me.QMenuItem74})
        Me.QMenuItem56.Title = "Medula e encéfalo"
        '
        'QMenuItem57
        '
        Me.QMenuItem57.Title = "Generalidades, forma e estrutura geral"
        '
        'QMenuItem58
        '
        Me.QMenuItem58.Title = "Conexões com os nervos espinhais, topografia vertebromedulares e envoltórios da medula"
        '
        'QMenuItem59
        '
        Me.QMenuItem59.Title = "Anestesias nos espaços meníngeos"
        '
        'QMenuItem60
        '
        Me.QMenuItem60.Title = "Estrutura do sistema nervoso central"
        '
        'QMenuItem61
        '
        Me.QMenuItem61.Title = "Identificação de tractos e fascículos e vias"
        '
        'QMenuItem62
        '
        Me.QMenuItem62.Title = "Tronco encefálico"
        '
        'QMenuItem63
        '
        Me.QMenuItem63.Title = "Substância cinzenta do bulbo"
        '
        'QMenuItem64
        '
        Me.QMenuItem64.Title = "Subastância branca do bulbo"
        '
        'QMenuItem65
        '
        Me.QMenuItem65.Title = "Formação reticular do bulbo e correlações anatomoclínicas"
        '
        'QMenuItem66
        '
        Me.QMenuItem66.Title = "Tálamo"
        '
        'QMenuItem67
        '
        Me.QMenuItem67.Title = "Relações Tálamo Corticais e Considerações Funcionais sobre o Tálamo"
        '
        'QMenuItem68
        '
        Me.QMenuItem68.Title = "Córtex cerebral"
        '
        'QMenuItem69
        '
        Me.QMenuItem69.Title = "Classificação funcional do córtex"
        '
        'QMenuItem70
        '
        Me.QMenuItem70.Title = "Áreas sensitivas do córtex"
        '
        'QMenuItem71
        '
        Me.QMenuItem71.Title = "Formação reticular"
        '
        'QMenuItem72
        '
        Me.QMenuItem72.Title = "Conexões da formação reticular e controles"
        '
        'QMenuItem73
        '
        Me.QMenuItem73.Title = "Neurônios"
        '
        'QMenuItem74
        '
        Me.QMenuItem74.Title = "Hipotálamo"
        '
        'QMenuItem76
        '
        Me.QMenuItem76.Title = "Miologia"
        '
        'QMenuItem77
        '
        Me.QMenuItem77.Title = "Salmonelas"
        '
        'QMenuItem78
        '
        Me.QMenuItem78.Title = "Sistema digestório"
        '
        'QMenuItem79
        '
        Me.QMenuItem79.Title = "Sistema imunológico"
        '
        'QMenuItem80
        '
        Me.QMenuItem80.Title = "Sistema muscular"
        '
        'QMenuItem81
        '
        Me.QMenuItem81.Title = "Sistema nervoso, fisiologia"
        '
        'QMenuItem82
        '
        Me.QMenuItem82.Title = "Sistema nervoso"
        '
        'QMenuItem83
        '
        Me.QMenuItem83.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem84, Me.QMenuItem85, Me.QMenuItem86})
        Me.QMenuItem83.Title = "Sistema nervoso autônomo"
        '
        'QMenuItem84
        '
        Me.QMenuItem84.Title = "Organização mofofuncional do sistema nervoso autônomo"
        '
        'QMenuItem85
        '
        Me.QMenuItem85.Title = "Organização morfológica e diferenças anatômicas"
        '
        'QMenuItem86
        '
        Me.QMenuItem86.Title = "Aspectos funcionais do sistema nervoso autônomo"
        '
        'QMenuItem75
        '
        Me.QMenuItem75.Title = "Vermes e bactérias - doenças infecciosas"
        '
        'QMenuItem87
        '
        Me.QMenuItem87.Title = "Vírus características gerais e classificação"
        '
        'QMenuItem88
        '
        Me.QMenuItem88.Title = "Vitaminas"
        '
        'QMenuItem30
        '
        Me.QMenuItem30.IsSeparator = True
        '
        'QMenuItem31
        '
        Me.QMenuItem31.Icon = CType(resources.GetObject("QMenuItem31.Icon"), System.Drawing.Icon)
        Me.QMenuItem31.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem89, Me.QMenuItem90, Me.QMenuItem91, Me.QMenuItem99, Me.QMenuItem100, Me.QMenuItem101, Me.QMenuItem102, Me.QMenuItem103, Me.QMenuItem104, Me.QMenuItem105, Me.QMenuItem106, Me.QMenuItem107, Me.QMenuItem108, Me.QMenuItem109, Me.QMenuItem110, Me.QMenuItem111, Me.QMenuItem112, Me.QMenuItem113, Me.QMenuItem114, Me.QMenuItem115, Me.QMenuItem116, Me.QMenuItem117, Me.QMenuItem118, Me.QMenuItem119, Me.QMenuItem120, Me.QMenuItem121, Me.QMenuItem122, Me.QMenuItem123, Me.QMenuItem124, Me.QMenuItem125})
        Me.QMenuItem31.Title = "&Sobre MTC e afins"
        '
        'QMenuItem89
        '
        Me.QMenuItem89.Title = "Noções gerais de acupuntura"
        '
        'QMenuItem90
        '
        Me.QMenuItem90.Title = "Acupuntura constitucional"
        '
        'QMenuItem91
        '
        Me.QMenuItem91.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem92, Me.QMenuItem93, Me.QMenuItem94, Me.QMenuItem95, Me.QMenuItem96, Me.QMenuItem97, Me.QMenuItem98})
        Me.QMenuItem91.Title = "Auriculoterapia chinesa, francesa e protocolos de sistemas"
        '
        'QMenuItem92
        '
        Me.QMenuItem92.Title = "Definição e história"
        '
        'QMenuItem93
        '
        Me.QMenuItem93.Title = "Anatomia"
        '
        'QMenuItem94
        '
        Me.QMenuItem94.Title = "Teoria neuro humoral e diagnóstico"
        '
        'QMenuItem95
        '
        Me.QMenuItem95.Title = "Escola chinesa"
        '
        'QMenuItem96
        '
        Me.QMenuItem96.Title = "Escola francesa"
        '
        'QMenuItem97
        '
        Me.QMenuItem97.Title = "Relação das doenças na medicina ocidental com auriculoterapia"
        '
        'QMenuItem98
        '
        Me.QMenuItem98.Title = "Sistemas e tratamentos"
        '
        'QMenuItem99
        '
        Me.QMenuItem99.Title = "Avaliação psico-orgânica na MTC"
        '
        'QMenuItem100
        '
        Me.QMenuItem100.Title = "Diagnóstico da dor segundo a medicina tradicional chinesa"
        '
        'QMenuItem101
        '
        Me.QMenuItem101.Title = "Diagrama do estimulo da acupuntura, auriculoacupuntura e moxa"
        '
        'QMenuItem102
        '
        Me.QMenuItem102.Title = "Fitoterapia"
        '
        'QMenuItem103
        '
        Me.QMenuItem103.Title = "Fisiognomonia"
        '
        'QMenuItem104
        '
        Me.QMenuItem104.Title = "História da acupuntura"
        '
        'QMenuItem105
        '
        Me.QMenuItem105.Title = "Inter-relações entre zang e fu"
        '
        'QMenuItem106
        '
        Me.QMenuItem106.Title = "Iridologia"
        '
        'QMenuItem107
        '
        Me.QMenuItem107.Title = "Lian gong"
        '
        'QMenuItem108
        '
        Me.QMenuItem108.Title = "Lian gong, exercícios"
        '
        'QMenuItem109
        '
        Me.QMenuItem109.Title = "Manual de biossegurança em acupuntura"
        '
        'QMenuItem110
        '
        Me.QMenuItem110.Title = "Pontos extrameridianos"
        '
        'QMenuItem111
        '
        Me.QMenuItem111.Title = "Pulsologia"
        '
        'QMenuItem112
        '
        Me.QMenuItem112.Title = "Qi, xue e jinye"
        '
        'QMenuItem113
        '
        Me.QMenuItem113.Title = "Quiropraxia"
        '
        'QMenuItem114
        '
        Me.QMenuItem114.Title = "Relações entre zang e fu"
        '
        'QMenuItem115
        '
        Me.QMenuItem115.Title = "Sintomas de excesso e deficiência zang e fu"
        '
        'QMenuItem116
        '
        Me.QMenuItem116.Title = "Sobre os meridianos"
        '
        'QMenuItem117
        '
        Me.QMenuItem117.Title = "Tai Chi Chuan"
        '
        'QMenuItem118
        '
        Me.QMenuItem118.Title = "Tai Chi Chuan - video da forma Yang de 24 movimentos"
        '
        'QMenuItem119
        '
        Me.QMenuItem119.Title = "Teoria da ventosaterapia"
        '
        'QMenuItem120
        '
        Me.QMenuItem120.Title = "Teoria de moxabustão"
        '
        'QMenuItem121
        '
        Me.QMenuItem121.Title = "Teoria do relógio cósmico"
        '
        'QMenuItem122
        '
        Me.QMenuItem122.Title = "Teoria dos cinco elementos"
        '
        'QMenuItem123
        '
        Me.QMenuItem123.Title = "Teoria Yin e Yang"
        '
        'QMenuItem124
        '
        Me.QMenuItem124.Title = "Terapia floral de Bach"
        '
        'QMenuItem125
        '
        Me.QMenuItem125.Title = "Zang e fu"
        '
        'QMenuItem21
        '
        Me.QMenuItem21.IsSeparator = True
        '
        'QMenuItem19
        '
        Me.QMenuItem19.Icon = CType(resources.GetObject("QMenuItem19.Icon"), System.Drawing.Icon)
        Me.QMenuItem19.Title = "Criar, editar e ver textos"
        '
        'QMenuItem22
        '
        Me.QMenuItem22.IsSeparator = True
        '
        'QMenuItem20
        '
        Me.QMenuItem20.Icon = CType(resources.GetObject("QMenuItem20.Icon"), System.Drawing.Icon)
        Me.QMenuItem20.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem27, Me.QMenuItem28, Me.QMenuItem29})
        Me.QMenuItem20.Title = "Criar, editar e ver aulas"
        '
        'QMenuItem27
        '
        Me.QMenuItem27.Icon = CType(resources.GetObject("QMenuItem27.Icon"), System.Drawing.Icon)
        Me.QMenuItem27.Title = "Criar matéria"
        '
        'QMenuItem28
        '
        Me.QMenuItem28.IsSeparator = True
        '
        'QMenuItem29
        '
        Me.QMenuItem29.Icon = CType(resources.GetObject("QMenuItem29.Icon"), System.Drawing.Icon)
        Me.QMenuItem29.Title = "Editar, ver aula das matérias"
        '
        'QMenuItem25
        '
        Me.QMenuItem25.IsSeparator = True
        '
        'QMenuItem26
        '
        Me.QMenuItem26.Icon = CType(resources.GetObject("QMenuItem26.Icon"), System.Drawing.Icon)
        Me.QMenuItem26.Title = "Manual do aluno"
        '
        'QMenuItem3
        '
        Me.QMenuItem3.IsSeparator = True
        Me.QMenuItem3.Title = ""
        '
        'QMenuItem4
        '
        Me.QMenuItem4.Icon = CType(resources.GetObject("QMenuItem4.Icon"), System.Drawing.Icon)
        Me.QMenuItem4.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem126, Me.QMenuItem127, Me.QMenuItem128})
        Me.QMenuItem4.Title = "CLIENTE"
        '
        'QMenuItem126
        '
        Me.QMenuItem126.Icon = CType(resources.GetObject("QMenuItem126.Icon"), System.Drawing.Icon)
        Me.QMenuItem126.Title = "Cliente e anamnese"
        '
        'QMenuItem127
        '
        Me.QMenuItem127.IsSeparator = True
        '
        'QMenuItem128
        '
        Me.QMenuItem128.Icon = CType(resources.GetObject("QMenuItem128.Icon"), System.Drawing.Icon)
        Me.QMenuItem128.Title = "Agenda de compromissos"
        '
        'QMenuItem7
        '
        Me.QMenuItem7.IsSeparator = True
        '
        'QMenuItem8
        '
        Me.QMenuItem8.Icon = CType(resources.GetObject("QMenuItem8.Icon"), System.Drawing.Icon)
        Me.QMenuItem8.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem6, Me.QMenuItem9})
        Me.QMenuItem8.Title = "SOBRE O FENLALOR - PESSOAL"
        '
        'QMenuItem6
        '
        Me.QMenuItem6.Title = "Bibliografia"
        '
        'QMenuItem9
        '
        Me.QMenuItem9.Title = "teste 2"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton3.Location = New System.Drawing.Point(477, 29)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton3.Size = New System.Drawing.Size(105, 73)
        Me.KryptonButton3.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.KryptonButton3.StateCommon.Border.Rounding = 6
        Me.KryptonButton3.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton3.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton3.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.KryptonButton3.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(192, 64, 0)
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
        Me.KryptonButton3.TabIndex = 449
        Me.KryptonButton3.Text = "OK"
        Me.KryptonButton3.Values.ExtraText = ""
        Me.KryptonButton3.Values.Image = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton3.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton3.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton3.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton3.Values.Text = "OK"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton2.Location = New System.Drawing.Point(310, 104)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton2.Size = New System.Drawing.Size(130, 40)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.KryptonButton2.StateCommon.Border.Rounding = 6
        Me.KryptonButton2.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.KryptonButton2.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.KryptonButton2.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton2.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton2.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton2.TabIndex = 447
        Me.KryptonButton2.Text = "Vista anterior"
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.Text = "Vista anterior"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(634, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(299, 23)
        Me.Label10.TabIndex = 446
        Me.Label10.Text = "Acupuntura Constitucional"
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(89, 104)
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.CloudStartMenuButton3.Size = New System.Drawing.Size(101, 47)
        Me.CloudStartMenuButton3.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.CloudStartMenuButton3.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton3.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.CloudStartMenuButton3.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CloudStartMenuButton3.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton3.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton3.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton3.TabIndex = 445
        Me.CloudStartMenuButton3.Text = "Sair"
        Me.CloudStartMenuButton3.Values.ExtraText = ""
        Me.CloudStartMenuButton3.Values.Image = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton3.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton3.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton3.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton3.Values.Text = "Sair"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton1.Location = New System.Drawing.Point(57, 38)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.KryptonButton1.Size = New System.Drawing.Size(253, 38)
        Me.KryptonButton1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.KryptonButton1.StateCommon.Border.Rounding = 6
        Me.KryptonButton1.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.KryptonButton1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.KryptonButton1.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton1.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton1.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton1.TabIndex = 444
        Me.KryptonButton1.Text = "Apagar item selecionado"
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton1.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = "Apagar item selecionado"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel30)
        Me.GroupBox1.Controls.Add(Me.CloudStartMenuButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(165, 490)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(648, 89)
        Me.GroupBox1.TabIndex = 366
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Usar o tratamento para o "
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel30.ColumnCount = 4
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 204.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton4, 3, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton3, 2, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton2, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton1, 0, 0)
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(40, 30)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 1
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 121.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(501, 49)
        Me.TableLayoutPanel30.TabIndex = 356
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton4.Location = New System.Drawing.Point(375, 6)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(115, 33)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Tipo IV"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton3.Location = New System.Drawing.Point(252, 6)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(113, 33)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Tipo III"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton2.Location = New System.Drawing.Point(129, 6)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(106, 33)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Tipo II"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton1.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(99, 33)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Tipo I"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(559, 34)
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(71, 43)
        Me.CloudStartMenuButton1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeftRight
        Me.CloudStartMenuButton1.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton1.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.CloudStartMenuButton1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(192, 64, 0)
        Me.CloudStartMenuButton1.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.TabIndex = 444
        Me.CloudStartMenuButton1.Text = "Limpar"
        Me.CloudStartMenuButton1.Values.ExtraText = ""
        Me.CloudStartMenuButton1.Values.Image = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton1.Values.Text = "Limpar"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(32, 400)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(945, 91)
        Me.Label4.TabIndex = 365
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'QTabControl2
        '
        Me.QTabControl2.ActiveTabPage = Me.QTabPage24
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(255, 224, 192), False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(255, 224, 192), False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground2.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBorder.SetColor("VistaBlack", System.Drawing.Color.Red, False)
        Me.QTabControl2.ColorScheme.TabButtonHotBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(254, 145, 78), False)
        Me.QTabControl2.ColorScheme.TabButtonHotBackground2.SetColor("VistaBlack", System.Drawing.Color.FromArgb(255, 211, 142), False)
        Me.QTabControl2.ColorScheme.TabButtonHotBorder.SetColor("VistaBlack", System.Drawing.Color.FromArgb(255, 211, 142), False)
        Me.QTabControl2.Controls.Add(Me.QTabPage24)
        Me.QTabControl2.Controls.Add(Me.QTabPage25)
        Me.QTabControl2.Location = New System.Drawing.Point(12, 53)
        Me.QTabControl2.Name = "QTabControl2"
        Me.QTabControl2.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl2.Size = New System.Drawing.Size(999, 687)
        Me.QTabControl2.TabIndex = 420
        Me.QTabControl2.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl2.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.Shrink Or Qios.DevSuite.Components.QTabStripSizeBehaviors.Grow Or Qios.DevSuite.Components.QTabStripSizeBehaviors.Stretch
        Me.QTabControl2.Text = "QTabControl2"
        Me.QTabControl2.ToolTipConfiguration.ShowOnHover = False
        '
        'texto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 728)
        Me.ControlBox = False
        Me.Controls.Add(Me.QTabControl2)
        Me.Controls.Add(Me.QRibbonCaption1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.textos)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1022, 726)
        Me.Name = "texto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage25.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage24.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        CType(Me.QTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents MTCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents textos As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SairToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QRibbonCaption1 As Qios.DevSuite.Components.Ribbon.QRibbonCaption
    Friend WithEvents QCompositeMarkupText1 As Qios.DevSuite.Components.QCompositeMarkupText
    Friend WithEvents QTabPage25 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents QTabPage24 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents QTabControl2 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel30 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents CloudStartMenuButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents CloudStartMenuButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents QMainMenu1 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents QMenuItem1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem10 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem11 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem12 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem13 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem23 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem15 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem2 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem14 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem16 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem17 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem5 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem18 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem24 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem32 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem33 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem34 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem35 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem36 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem37 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem38 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem39 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem40 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem41 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem42 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem43 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem44 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem45 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem46 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem47 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem48 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem49 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem50 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem51 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem52 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem53 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem54 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem55 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem56 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem57 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem58 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem59 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem60 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem61 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem62 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem63 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem64 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem65 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem66 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem67 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem68 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem69 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem70 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem71 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem72 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem73 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem74 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem76 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem77 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem78 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem79 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem80 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem81 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem82 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem83 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem84 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem85 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem86 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem75 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem87 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem88 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem30 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem31 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem89 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem90 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem91 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem92 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem93 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem94 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem95 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem96 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem97 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem98 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem99 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem100 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem101 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem102 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem103 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem104 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem105 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem106 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem107 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem108 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem109 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem110 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem111 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem112 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem113 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem114 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem115 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem116 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem117 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem118 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem119 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem120 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem121 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem122 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem123 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem124 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem125 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem21 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem19 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem22 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem20 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem27 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem28 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem29 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem25 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem26 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem3 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem4 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem126 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem127 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem128 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem7 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem8 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem6 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem9 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMainMenu2 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents limpar1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem129 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents salvar1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem130 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents alterar1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem131 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents excluir1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem132 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents sair1 As Qios.DevSuite.Components.QMenuItem
    Public WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
