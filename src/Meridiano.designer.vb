Partial Class Meridiano
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"-BAÇO - PÂNCREAS."}, -1, System.Drawing.Color.MidnightBlue, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("-PULMÃO.")
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"-INTESTINO GROSSO."}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("-ESTÔMAGO.")
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"-CORAÇÃO."}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("-INTESTINO DELGADO.")
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"-BEXIGA."}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("-RIM.")
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"-PERICÁRDIO."}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("-TRIPLO AQUECEDOR.")
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"-VESÍCULA BILIAR."}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("FÍGADO")
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"-VASO CONCEPÇÃO."}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("-VASO GOVERNADOR.")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Meridiano))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CloudHeader3 = New CloudToolkitN6.CloudHeader
        Me.janela = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.COMBO1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupO = New System.Windows.Forms.GroupBox
        Me.QTabControl1 = New Qios.DevSuite.Components.QTabControl
        Me.QTabPage1 = New Qios.DevSuite.Components.QTabPage
        Me.Button2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.FIGURADERMATOMO = New System.Windows.Forms.PictureBox
        Me.QTabPage2 = New Qios.DevSuite.Components.QTabPage
        Me.Button3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.FIGURANERVO = New System.Windows.Forms.PictureBox
        Me.QTabPage3 = New Qios.DevSuite.Components.QTabPage
        Me.FIGURASUPERFICIAL = New System.Windows.Forms.PictureBox
        Me.QTabPage4 = New Qios.DevSuite.Components.QTabPage
        Me.Button5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.rtbdoc = New System.Windows.Forms.RichTextBox
        Me.QTabPage5 = New Qios.DevSuite.Components.QTabPage
        Me.tratamentos = New System.Windows.Forms.Panel
        Me.QTabPage6 = New Qios.DevSuite.Components.QTabPage
        Me.Button4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.agulha = New System.Windows.Forms.PictureBox
        Me.QTabPage7 = New Qios.DevSuite.Components.QTabPage
        Me.Button6 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.sobremeridiano = New System.Windows.Forms.RichTextBox
        Me.qualmeridiano = New System.Windows.Forms.Label
        Me.qualponto = New System.Windows.Forms.Label
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.saida = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupO.SuspendLayout()
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl1.SuspendLayout()
        Me.QTabPage1.SuspendLayout()
        CType(Me.FIGURADERMATOMO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage2.SuspendLayout()
        CType(Me.FIGURANERVO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage3.SuspendLayout()
        CType(Me.FIGURASUPERFICIAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage4.SuspendLayout()
        Me.QTabPage5.SuspendLayout()
        Me.QTabPage6.SuspendLayout()
        CType(Me.agulha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.KryptonButton2)
        Me.GroupBox1.Controls.Add(Me.CloudHeader3)
        Me.GroupBox1.Controls.Add(Me.janela)
        Me.GroupBox1.Controls.Add(Me.COMBO1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 73)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(213, 549)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "  MERIDIANOS  E PONTOS  "
        '
        'KryptonButton2
        '
        Me.KryptonButton2.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton2.Location = New System.Drawing.Point(11, 443)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton2.Size = New System.Drawing.Size(191, 79)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateCommon.Border.Rounding = 6
        Me.KryptonButton2.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton2.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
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
        Me.KryptonButton2.TabIndex = 448
        Me.KryptonButton2.Text = " Medidas para " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "localização dos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      Pontos"
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.Text = " Medidas para " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "localização dos " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      Pontos"
        '
        'CloudHeader3
        '
        Me.CloudHeader3.BackColor = System.Drawing.Color.Transparent
        Me.CloudHeader3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CloudHeader3.BorderColor = System.Drawing.Color.DarkGray
        Me.CloudHeader3.BorderWidth = 1.0!
        Me.CloudHeader3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudHeader3.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CloudHeader3.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CloudHeader3.FillColor2_1 = System.Drawing.Color.FromArgb(CType(CType(205, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.CloudHeader3.FillColor2_2 = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CloudHeader3.FontColorMouseOn = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CloudHeader3.FontColorNormal = System.Drawing.Color.MidnightBlue
        Me.CloudHeader3.HeaderText = "Meridiano"
        Me.CloudHeader3.Icon = Nothing
        Me.CloudHeader3.IconAlign = CType(2, CloudToolkitN6.CloudHeader.IconAlignement)
        Me.CloudHeader3.IconPadding = 5
        Me.CloudHeader3.ImageHeader = False
        Me.CloudHeader3.Location = New System.Drawing.Point(9, 41)
        Me.CloudHeader3.Margin = New System.Windows.Forms.Padding(84, 34, 84, 34)
        Me.CloudHeader3.Name = "CloudHeader3"
        Me.CloudHeader3.Size = New System.Drawing.Size(195, 22)
        Me.CloudHeader3.TabIndex = 436
        '
        'janela
        '
        Me.janela.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.janela.BackColor = System.Drawing.Color.White
        Me.janela.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.janela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.janela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.janela.ForeColor = System.Drawing.Color.MidnightBlue
        Me.janela.FullRowSelect = True
        Me.janela.GridLines = True
        Me.janela.HideSelection = False
        ListViewItem17.StateImageIndex = 0
        ListViewItem17.ToolTipText = "Meridiano do Baço - Pâncreas"
        ListViewItem18.ToolTipText = "Meridiano do Pulmão"
        Me.janela.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30})
        Me.janela.Location = New System.Drawing.Point(9, 42)
        Me.janela.MultiSelect = False
        Me.janela.Name = "janela"
        Me.janela.RightToLeftLayout = True
        Me.janela.Size = New System.Drawing.Size(195, 318)
        Me.janela.TabIndex = 2
        Me.janela.UseCompatibleStateImageBehavior = False
        Me.janela.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "   Meridiano"
        Me.ColumnHeader1.TextAlign = My.MySettings.Default.a
        Me.ColumnHeader1.Width = 189
        '
        'COMBO1
        '
        Me.COMBO1.BackColor = System.Drawing.Color.White
        Me.COMBO1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.COMBO1.FormattingEnabled = True
        Me.COMBO1.Location = New System.Drawing.Point(10, 397)
        Me.COMBO1.Name = "COMBO1"
        Me.COMBO1.Size = New System.Drawing.Size(194, 24)
        Me.COMBO1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 378)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Ponto"
        '
        'GroupO
        '
        Me.GroupO.Controls.Add(Me.QTabControl1)
        Me.GroupO.Controls.Add(Me.qualmeridiano)
        Me.GroupO.Controls.Add(Me.qualponto)
        Me.GroupO.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupO.Location = New System.Drawing.Point(241, 32)
        Me.GroupO.Name = "GroupO"
        Me.GroupO.Size = New System.Drawing.Size(750, 688)
        Me.GroupO.TabIndex = 3
        Me.GroupO.TabStop = False
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.QTabPage1
        Me.QTabControl1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QTabControl1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QTabControl1.Controls.Add(Me.Label7)
        Me.QTabControl1.Controls.Add(Me.Label6)
        Me.QTabControl1.Controls.Add(Me.Label5)
        Me.QTabControl1.Controls.Add(Me.QTabPage1)
        Me.QTabControl1.Controls.Add(Me.QTabPage2)
        Me.QTabControl1.Controls.Add(Me.QTabPage3)
        Me.QTabControl1.Controls.Add(Me.QTabPage4)
        Me.QTabControl1.Controls.Add(Me.QTabPage5)
        Me.QTabControl1.Controls.Add(Me.QTabPage6)
        Me.QTabControl1.Controls.Add(Me.QTabPage7)
        Me.QTabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.QTabControl1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTabControl1.Location = New System.Drawing.Point(6, 66)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("ced31164-7a57-41d4-817d-f5254faf6934")
        Me.QTabControl1.Size = New System.Drawing.Size(733, 612)
        Me.QTabControl1.TabIndex = 9
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = CType(14, Qios.DevSuite.Components.QTabStripSizeBehaviors)
        Me.QTabControl1.Text = "QTabControl1"
        Me.QTabControl1.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage1
        '
        Me.QTabPage1.ButtonOrder = 0
        Me.QTabPage1.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.Controls.Add(Me.Button2)
        Me.QTabPage1.Controls.Add(Me.FIGURADERMATOMO)
        Me.QTabPage1.Location = New System.Drawing.Point(0, 48)
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("ea44928f-0192-4844-abb3-ec9f6c5f4546")
        Me.QTabPage1.Size = New System.Drawing.Size(731, 562)
        Me.QTabPage1.Text = "REGIÃO DO DERMÁTOMO"
        '
        'Button2
        '
        Me.Button2.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(315, 512)
        Me.Button2.Name = "Button2"
        Me.Button2.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.Button2.Size = New System.Drawing.Size(101, 40)
        Me.Button2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button2.StateCommon.Border.Rounding = 6
        Me.Button2.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button2.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button2.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button2.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button2.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button2.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button2.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.TabIndex = 449
        Me.Button2.Text = "Zoom"
        Me.Button2.Values.ExtraText = ""
        Me.Button2.Values.Image = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button2.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button2.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button2.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button2.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button2.Values.Text = "Zoom"
        '
        'FIGURADERMATOMO
        '
        Me.FIGURADERMATOMO.BackColor = System.Drawing.Color.White
        Me.FIGURADERMATOMO.Location = New System.Drawing.Point(3, 6)
        Me.FIGURADERMATOMO.Name = "FIGURADERMATOMO"
        Me.FIGURADERMATOMO.Size = New System.Drawing.Size(725, 500)
        Me.FIGURADERMATOMO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FIGURADERMATOMO.TabIndex = 1
        Me.FIGURADERMATOMO.TabStop = False
        '
        'QTabPage2
        '
        Me.QTabPage2.ButtonOrder = 1
        Me.QTabPage2.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage2.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage2.Controls.Add(Me.Button3)
        Me.QTabPage2.Controls.Add(Me.FIGURANERVO)
        Me.QTabPage2.Location = New System.Drawing.Point(0, 48)
        Me.QTabPage2.Name = "QTabPage2"
        Me.QTabPage2.PersistGuid = New System.Guid("68a54c00-6e50-48af-b0fd-b6dc7940ebfc")
        Me.QTabPage2.Size = New System.Drawing.Size(731, 562)
        Me.QTabPage2.Text = "ANATOMIA DO PONTO"
        '
        'Button3
        '
        Me.Button3.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(315, 512)
        Me.Button3.Name = "Button3"
        Me.Button3.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.Button3.Size = New System.Drawing.Size(101, 40)
        Me.Button3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button3.StateCommon.Border.Rounding = 6
        Me.Button3.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button3.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button3.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button3.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button3.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button3.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button3.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button3.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button3.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button3.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button3.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.TabIndex = 450
        Me.Button3.Text = "Zoom"
        Me.Button3.Values.ExtraText = ""
        Me.Button3.Values.Image = Nothing
        Me.Button3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button3.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button3.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button3.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button3.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button3.Values.Text = "Zoom"
        '
        'FIGURANERVO
        '
        Me.FIGURANERVO.BackColor = System.Drawing.Color.White
        Me.FIGURANERVO.Location = New System.Drawing.Point(3, 3)
        Me.FIGURANERVO.Name = "FIGURANERVO"
        Me.FIGURANERVO.Size = New System.Drawing.Size(725, 500)
        Me.FIGURANERVO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FIGURANERVO.TabIndex = 2
        Me.FIGURANERVO.TabStop = False
        '
        'QTabPage3
        '
        Me.QTabPage3.ButtonOrder = 2
        Me.QTabPage3.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.Controls.Add(Me.FIGURASUPERFICIAL)
        Me.QTabPage3.Location = New System.Drawing.Point(0, 48)
        Me.QTabPage3.Name = "QTabPage3"
        Me.QTabPage3.PersistGuid = New System.Guid("be8f0a7e-f9d9-4f6a-82a6-8de3710d4944")
        Me.QTabPage3.Size = New System.Drawing.Size(733, 564)
        Me.QTabPage3.Text = "MERIDIANO"
        '
        'FIGURASUPERFICIAL
        '
        Me.FIGURASUPERFICIAL.BackColor = System.Drawing.Color.White
        Me.FIGURASUPERFICIAL.Location = New System.Drawing.Point(3, 3)
        Me.FIGURASUPERFICIAL.Name = "FIGURASUPERFICIAL"
        Me.FIGURASUPERFICIAL.Size = New System.Drawing.Size(725, 500)
        Me.FIGURASUPERFICIAL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FIGURASUPERFICIAL.TabIndex = 2
        Me.FIGURASUPERFICIAL.TabStop = False
        '
        'QTabPage4
        '
        Me.QTabPage4.ButtonOrder = 3
        Me.QTabPage4.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.Controls.Add(Me.Button5)
        Me.QTabPage4.Controls.Add(Me.rtbdoc)
        Me.QTabPage4.Location = New System.Drawing.Point(0, 48)
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("111e1737-b4bf-4760-8d9c-8b91c1c84c0c")
        Me.QTabPage4.Size = New System.Drawing.Size(731, 562)
        Me.QTabPage4.Text = "SOBRE O PONTO"
        '
        'Button5
        '
        Me.Button5.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(315, 512)
        Me.Button5.Name = "Button5"
        Me.Button5.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.Button5.Size = New System.Drawing.Size(101, 40)
        Me.Button5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button5.StateCommon.Border.Rounding = 6
        Me.Button5.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button5.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button5.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button5.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button5.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button5.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button5.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button5.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.TabIndex = 451
        Me.Button5.Text = "Zoom"
        Me.Button5.Values.ExtraText = ""
        Me.Button5.Values.Image = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button5.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button5.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button5.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button5.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button5.Values.Text = "Zoom"
        '
        'rtbdoc
        '
        Me.rtbdoc.BackColor = System.Drawing.Color.White
        Me.rtbdoc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbdoc.DetectUrls = False
        Me.rtbdoc.Location = New System.Drawing.Point(3, 3)
        Me.rtbdoc.Name = "rtbdoc"
        Me.rtbdoc.ReadOnly = True
        Me.rtbdoc.Size = New System.Drawing.Size(725, 500)
        Me.rtbdoc.TabIndex = 8
        Me.rtbdoc.Text = ""
        '
        'QTabPage5
        '
        Me.QTabPage5.ButtonOrder = 4
        Me.QTabPage5.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage5.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage5.Controls.Add(Me.tratamentos)
        Me.QTabPage5.Location = New System.Drawing.Point(0, 48)
        Me.QTabPage5.Name = "QTabPage5"
        Me.QTabPage5.PersistGuid = New System.Guid("5d99e112-0fee-43a1-852b-c6472909c233")
        Me.QTabPage5.Size = New System.Drawing.Size(733, 564)
        Me.QTabPage5.Text = "PONTOS DE TRATAMENTO"
        '
        'tratamentos
        '
        Me.tratamentos.Location = New System.Drawing.Point(3, 3)
        Me.tratamentos.Name = "tratamentos"
        Me.tratamentos.Size = New System.Drawing.Size(725, 507)
        Me.tratamentos.TabIndex = 1
        '
        'QTabPage6
        '
        Me.QTabPage6.ButtonOrder = 5
        Me.QTabPage6.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage6.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage6.Controls.Add(Me.Button4)
        Me.QTabPage6.Controls.Add(Me.agulha)
        Me.QTabPage6.Location = New System.Drawing.Point(0, 48)
        Me.QTabPage6.Name = "QTabPage6"
        Me.QTabPage6.PersistGuid = New System.Guid("e9bacff3-5027-47e2-b95d-04e675fbbbf7")
        Me.QTabPage6.Size = New System.Drawing.Size(733, 564)
        Me.QTabPage6.Text = "IMAGEM COM AGULHA"
        '
        'Button4
        '
        Me.Button4.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(315, 512)
        Me.Button4.Name = "Button4"
        Me.Button4.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.Button4.Size = New System.Drawing.Size(101, 40)
        Me.Button4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button4.StateCommon.Border.Rounding = 6
        Me.Button4.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button4.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button4.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button4.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button4.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button4.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button4.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button4.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.TabIndex = 451
        Me.Button4.Text = "Zoom"
        Me.Button4.Values.ExtraText = ""
        Me.Button4.Values.Image = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button4.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button4.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button4.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button4.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button4.Values.Text = "Zoom"
        '
        'agulha
        '
        Me.agulha.BackColor = System.Drawing.Color.White
        Me.agulha.Location = New System.Drawing.Point(3, 3)
        Me.agulha.Name = "agulha"
        Me.agulha.Size = New System.Drawing.Size(725, 500)
        Me.agulha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.agulha.TabIndex = 2
        Me.agulha.TabStop = False
        '
        'QTabPage7
        '
        Me.QTabPage7.ButtonOrder = 6
        Me.QTabPage7.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage7.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage7.Controls.Add(Me.Button6)
        Me.QTabPage7.Controls.Add(Me.sobremeridiano)
        Me.QTabPage7.Location = New System.Drawing.Point(0, 48)
        Me.QTabPage7.Name = "QTabPage7"
        Me.QTabPage7.PersistGuid = New System.Guid("b1de3946-04f7-4f7f-9d9c-430d16a7b8e8")
        Me.QTabPage7.Size = New System.Drawing.Size(733, 564)
        Me.QTabPage7.Text = "SOBRE O MERIDIANO"
        '
        'Button6
        '
        Me.Button6.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(315, 512)
        Me.Button6.Name = "Button6"
        Me.Button6.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.Button6.Size = New System.Drawing.Size(101, 40)
        Me.Button6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button6.StateCommon.Border.Rounding = 6
        Me.Button6.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button6.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button6.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button6.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button6.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button6.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button6.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.TabIndex = 452
        Me.Button6.Text = "Zoom"
        Me.Button6.Values.ExtraText = ""
        Me.Button6.Values.Image = Nothing
        Me.Button6.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button6.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button6.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button6.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button6.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button6.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button6.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button6.Values.Text = "Zoom"
        '
        'sobremeridiano
        '
        Me.sobremeridiano.BackColor = System.Drawing.Color.White
        Me.sobremeridiano.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sobremeridiano.Location = New System.Drawing.Point(3, 3)
        Me.sobremeridiano.Name = "sobremeridiano"
        Me.sobremeridiano.ReadOnly = True
        Me.sobremeridiano.Size = New System.Drawing.Size(722, 500)
        Me.sobremeridiano.TabIndex = 9
        Me.sobremeridiano.Text = ""
        '
        'qualmeridiano
        '
        Me.qualmeridiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualmeridiano.ForeColor = System.Drawing.Color.Navy
        Me.qualmeridiano.Location = New System.Drawing.Point(39, 11)
        Me.qualmeridiano.Name = "qualmeridiano"
        Me.qualmeridiano.Size = New System.Drawing.Size(673, 22)
        Me.qualmeridiano.TabIndex = 8
        Me.qualmeridiano.Text = "Meridiano"
        Me.qualmeridiano.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'qualponto
        '
        Me.qualponto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualponto.ForeColor = System.Drawing.Color.Navy
        Me.qualponto.Location = New System.Drawing.Point(39, 41)
        Me.qualponto.Name = "qualponto"
        Me.qualponto.Size = New System.Drawing.Size(673, 22)
        Me.qualponto.TabIndex = 7
        Me.qualponto.Text = "Ponto"
        Me.qualponto.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        'saida
        '
        Me.saida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saida.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.saida.FlatAppearance.BorderSize = 0
        Me.saida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.saida.Image = My.Resources.Resources.saida
        Me.saida.Location = New System.Drawing.Point(117, 624)
        Me.saida.Name = "saida"
        Me.saida.Size = New System.Drawing.Size(35, 47)
        Me.saida.TabIndex = 4
        Me.saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saida.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(189, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(638, 24)
        Me.Label10.TabIndex = 447
        Me.Label10.Text = "FENLALOR - Meridianos - Descrição dos pontos, sua anatomia, funcões..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(21, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 40)
        Me.Label1.TabIndex = 449
        Me.Label1.Text = "DEMO"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(878, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 40)
        Me.Label3.TabIndex = 450
        Me.Label3.Text = "DEMO"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(18, 688)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(444, 40)
        Me.Label4.TabIndex = 451
        Me.Label4.Text = "PONTOS FÍGADO ATIVOS"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(302, 285)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 40)
        Me.Label5.TabIndex = 453
        Me.Label5.Text = "DEMO"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(302, 285)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(126, 40)
        Me.Label6.TabIndex = 454
        Me.Label6.Text = "DEMO"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(302, 285)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 40)
        Me.Label7.TabIndex = 455
        Me.Label7.Text = "DEMO"
        '
        'Meridiano
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 737)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.saida)
        Me.Controls.Add(Me.GroupO)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1022, 724)
        Me.Name = "Meridiano"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupO.ResumeLayout(False)
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl1.ResumeLayout(False)
        Me.QTabControl1.PerformLayout()
        Me.QTabPage1.ResumeLayout(False)
        CType(Me.FIGURADERMATOMO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage2.ResumeLayout(False)
        CType(Me.FIGURANERVO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage3.ResumeLayout(False)
        CType(Me.FIGURASUPERFICIAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage4.ResumeLayout(False)
        Me.QTabPage5.ResumeLayout(False)
        Me.QTabPage6.ResumeLayout(False)
        CType(Me.agulha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage7.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
