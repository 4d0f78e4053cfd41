Imports Qios.DevSuite.Components
Imports ComponentFactory.Krypton.Toolkit

Namespace KryptonFormExampless
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.toolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.QMainMenu1 = New Qios.DevSuite.Components.QMainMenu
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
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ANANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.JToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.kryptonCheckSetPalettes = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.kryptonCheckSetStyles = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.kryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.toolStripContainer1.ContentPanel.SuspendLayout()
        Me.toolStripContainer1.SuspendLayout()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'toolStripContainer1
        '
        '
        'toolStripContainer1.ContentPanel
        '
        Me.toolStripContainer1.ContentPanel.BackColor = System.Drawing.Color.White
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.KryptonButton10)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.QMainMenu1)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.MenuStrip2)
        Me.toolStripContainer1.ContentPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.toolStripContainer1.ContentPanel.Size = New System.Drawing.Size(1012, 692)
        Me.toolStripContainer1.ContentPanel.Text = "FENLALOR"
        Me.toolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.toolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.toolStripContainer1.Name = "toolStripContainer1"
        Me.toolStripContainer1.Size = New System.Drawing.Size(1012, 692)
        Me.toolStripContainer1.TabIndex = 3
        Me.toolStripContainer1.Text = "toolStripContainer1"
        '
        'KryptonButton10
        '
        Me.KryptonButton10.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton10.Location = New System.Drawing.Point(12, 113)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        Me.KryptonButton10.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton10.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton10.StateCommon.Border.Rounding = 6
        Me.KryptonButton10.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton10.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton10.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton10.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton10.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton10.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton10.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton10.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton10.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton10.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton10.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton10.TabIndex = 405
        Me.KryptonButton10.Text = "Meridianos e pontos"
        Me.KryptonButton10.Values.ExtraText = ""
        Me.KryptonButton10.Values.Image = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton10.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton10.Values.Text = "Meridianos e pontos"
        '
        'QMainMenu1
        '
        Me.QMainMenu1.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right
        Me.QMainMenu1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.Default
        Me.QMainMenu1.ChildMenuConfiguration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu1.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu1.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.Configuration.CanCustomize = False
        Me.QMainMenu1.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.Configuration.IconsVisible = True
        Me.QMainMenu1.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu1.FontScope = Qios.DevSuite.Components.QFontScope.ControlOnly
        Me.QMainMenu1.LocalFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu1.Location = New System.Drawing.Point(3, 28)
        Me.QMainMenu1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem1, Me.QMenuItem2, Me.QMenuItem5, Me.QMenuItem3, Me.QMenuItem4, Me.QMenuItem7, Me.QMenuItem8})
        Me.QMainMenu1.Name = "QMainMenu1"
        Me.QMainMenu1.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu1.Size = New System.Drawing.Size(1016, 44)
        Me.QMainMenu1.TabIndex = 423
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
        Me.QMenuItem58.Title = "Conexões com os nervos espinhais, topografia vertebromedulares e envoltórios da " & _
            "medula"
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
        'MenuStrip2
        '
        Me.MenuStrip2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem4, Me.JToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1014, 28)
        Me.MenuStrip2.TabIndex = 1
        Me.MenuStrip2.Text = "MenuStrip2"
        Me.MenuStrip2.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ANANToolStripMenuItem})
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(69, 24)
        Me.ToolStripMenuItem1.Text = "Cliente"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem2.Text = "Cliente, anamnese"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem3.Text = "Agenda de compromissos"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem6.Text = "2"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem7.Text = "3"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem8.Text = "4"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem9.Text = "5"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem10.Text = "6"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem11.Text = "7"
        '
        'ANANToolStripMenuItem
        '
        Me.ANANToolStripMenuItem.Name = "ANANToolStripMenuItem"
        Me.ANANToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ANANToolStripMenuItem.Text = "ANAN"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(62, 24)
        Me.ToolStripMenuItem4.Text = "Ajuda"
        '
        'JToolStripMenuItem
        '
        Me.JToolStripMenuItem.Name = "JToolStripMenuItem"
        Me.JToolStripMenuItem.Size = New System.Drawing.Size(22, 24)
        Me.JToolStripMenuItem.Text = "j"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "&New"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "&Open"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "&Save"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "&Print"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "C&ut"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "&Copy"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "&Paste"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "He&lp"
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 692)
        Me.Controls.Add(Me.toolStripContainer1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(1022, 724)
        Me.MinimumSize = New System.Drawing.Size(634, 431)
        Me.Name = "form1"
        Me.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Header.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateActive.Header.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StateCommon.Header.Back.ColorStyle = CType(17, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.StateCommon.Header.Content.LongText.Color2 = System.Drawing.Color.Silver
        Me.StateCommon.Header.Content.LongText.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Switch90
        Me.StateCommon.Header.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.StateCommon.Header.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.StateCommon.Header.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "FENLALOR - Acupuntura Integrada às Ciências Biomédicas"
        Me.TextExtra = "cliente???"
        Me.toolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.toolStripContainer1.ContentPanel.PerformLayout()
        Me.toolStripContainer1.ResumeLayout(False)
        Me.toolStripContainer1.PerformLayout()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private toolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Private kryptonCheckSetPalettes As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Private kryptonCheckSetStyles As ComponentFactory.Krypton.Toolkit.KryptonCheckSet
    Private kryptonManager As ComponentFactory.Krypton.Toolkit.KryptonManager
    Private WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Private WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Private WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QMainMenu1 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents QMenuItem1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem2 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem5 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem3 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem4 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem7 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem8 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem6 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem9 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem10 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem11 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem12 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem13 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem15 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem14 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem16 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem17 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem18 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem19 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem20 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem21 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem23 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem22 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem24 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem25 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem26 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem27 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem28 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem29 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem30 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem31 As Qios.DevSuite.Components.QMenuItem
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
    Friend WithEvents QMenuItem126 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem127 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem128 As Qios.DevSuite.Components.QMenuItem
    Public WithEvents KryptonButton10 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
End Namespace
