Partial Class Paciente
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Paciente))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.CloudHeader3 = New CloudToolkitN6.CloudHeader()
        Me.CloudStartMenuButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.descricao = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Button6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Button5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Button4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.codigu = New System.Windows.Forms.TextBox()
        Me.MaskedTextBox2 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Ed = New System.Windows.Forms.RichTextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.ComboBox1 = New Qios.DevSuite.Components.QComboBox()
        Me.QMainMenu1 = New Qios.DevSuite.Components.QMainMenu()
        Me.QMenuItem1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem2 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem5 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem3 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem4 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem7 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem8 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem9 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem6 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(118, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem1.Text = "lingua"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItem2.Text = "palpação"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(151, 26)
        Me.ContextMenuStrip2.Text = "iridologia"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(150, 22)
        Me.ToolStripMenuItem3.Text = "cinco elementos"
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(87, 84)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(568, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(12, 85)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 16)
        Me.Label20.TabIndex = 188
        Me.Label20.Text = "Nome "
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
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(87, 113)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(568, 20)
        Me.TextBox2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(12, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 16)
        Me.Label1.TabIndex = 302
        Me.Label1.Text = "Endereço"
        '
        'TextBox3
        '
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(750, 113)
        Me.TextBox3.MaxLength = 50
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(94, 20)
        Me.TextBox3.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(681, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 16)
        Me.Label2.TabIndex = 304
        Me.Label2.Text = "Número"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(12, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 16)
        Me.Label3.TabIndex = 306
        Me.Label3.Text = "Telefone"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(230, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 16)
        Me.Label4.TabIndex = 308
        Me.Label4.Text = "Data de Nascimento"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.Location = New System.Drawing.Point(87, 199)
        Me.MaskedTextBox1.Mask = "99- 000000000"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(105, 20)
        Me.MaskedTextBox1.TabIndex = 9
        '
        'TextBox4
        '
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(624, 199)
        Me.TextBox4.MaxLength = 50
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(214, 20)
        Me.TextBox4.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(527, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 16)
        Me.Label5.TabIndex = 312
        Me.Label5.Text = "Estado Civil"
        '
        'TextBox5
        '
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(87, 228)
        Me.TextBox5.MaxLength = 50
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(247, 20)
        Me.TextBox5.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(12, 229)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 16)
        Me.Label6.TabIndex = 314
        Me.Label6.Text = "Profissão"
        '
        'TextBox6
        '
        Me.TextBox6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(450, 228)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(247, 20)
        Me.TextBox6.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(378, 229)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 16)
        Me.Label7.TabIndex = 316
        Me.Label7.Text = "Religião"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KryptonHeader2)
        Me.GroupBox1.Controls.Add(Me.CloudHeader3)
        Me.GroupBox1.Controls.Add(Me.CloudStartMenuButton1)
        Me.GroupBox1.Controls.Add(Me.descricao)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(60, 294)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(546, 394)
        Me.GroupBox1.TabIndex = 322
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ficha de avaliação"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.AutoSize = False
        Me.KryptonHeader2.Location = New System.Drawing.Point(38, 42)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(219, 36)
        Me.KryptonHeader2.StateNormal.Border.Color1 = System.Drawing.Color.Black
        Me.KryptonHeader2.StateNormal.Border.Color2 = System.Drawing.Color.Black
        Me.KryptonHeader2.StateNormal.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeader2.TabIndex = 420
        Me.KryptonHeader2.Text = "Data da avaliação"
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Data da avaliação"
        Me.KryptonHeader2.Values.Image = CType(resources.GetObject("KryptonHeader2.Values.Image"), System.Drawing.Image)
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
        Me.CloudHeader3.HeaderText = "Data da avaliação"
        Me.CloudHeader3.Icon = Nothing
        Me.CloudHeader3.IconAlign = CloudToolkitN6.CloudHeader.IconAlignement.MiddleRight
        Me.CloudHeader3.IconPadding = 5
        Me.CloudHeader3.ImageHeader = False
        Me.CloudHeader3.Location = New System.Drawing.Point(38, 50)
        Me.CloudHeader3.Margin = New System.Windows.Forms.Padding(56, 28, 56, 28)
        Me.CloudHeader3.Name = "CloudHeader3"
        Me.CloudHeader3.Size = New System.Drawing.Size(220, 24)
        Me.CloudHeader3.TabIndex = 419
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(280, 313)
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(243, 53)
        Me.CloudStartMenuButton1.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CloudStartMenuButton1.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton1.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.TabIndex = 453
        Me.CloudStartMenuButton1.Text = "Agenda de compromissos"
        Me.CloudStartMenuButton1.Values.ExtraText = ""
        Me.CloudStartMenuButton1.Values.Image = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton1.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton1.Values.Text = "Agenda de compromissos"
        '
        'descricao
        '
        Me.descricao.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.descricao.BackColor = System.Drawing.Color.White
        Me.descricao.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.descricao.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1})
        Me.descricao.Cursor = System.Windows.Forms.Cursors.Hand
        Me.descricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.descricao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.descricao.FullRowSelect = True
        Me.descricao.GridLines = True
        Me.descricao.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.descricao.HideSelection = False
        Me.descricao.Location = New System.Drawing.Point(38, 78)
        Me.descricao.MultiSelect = False
        Me.descricao.Name = "descricao"
        Me.descricao.RightToLeftLayout = True
        Me.descricao.Size = New System.Drawing.Size(219, 292)
        Me.descricao.TabIndex = 322
        Me.descricao.UseCompatibleStateImageBehavior = False
        Me.descricao.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Data da avaliação"
        Me.ColumnHeader2.Width = 215
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'Button2
        '
        Me.Button2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(280, 246)
        Me.Button2.Name = "Button2"
        Me.Button2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.Button2.Size = New System.Drawing.Size(243, 53)
        Me.Button2.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button2.StateCommon.Border.Rounding = 6
        Me.Button2.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button2.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button2.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button2.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button2.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button2.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button2.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button2.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.TabIndex = 452
        Me.Button2.Text = "Imprimir ficha em branco"
        Me.Button2.Values.ExtraText = ""
        Me.Button2.Values.Image = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button2.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button2.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button2.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button2.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button2.Values.Text = "Imprimir ficha em branco"
        '
        'Button6
        '
        Me.Button6.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(280, 46)
        Me.Button6.Name = "Button6"
        Me.Button6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.Button6.Size = New System.Drawing.Size(243, 53)
        Me.Button6.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button6.StateCommon.Border.Rounding = 6
        Me.Button6.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button6.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button6.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button6.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button6.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button6.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button6.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button6.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button6.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.TabIndex = 449
        Me.Button6.Text = "Fazer avaliação"
        Me.Button6.Values.ExtraText = ""
        Me.Button6.Values.Image = Nothing
        Me.Button6.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button6.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button6.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button6.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button6.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button6.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button6.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button6.Values.Text = "Fazer avaliação"
        '
        'Button5
        '
        Me.Button5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(280, 180)
        Me.Button5.Name = "Button5"
        Me.Button5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.Button5.Size = New System.Drawing.Size(243, 53)
        Me.Button5.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button5.StateCommon.Border.Rounding = 6
        Me.Button5.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button5.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button5.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button5.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button5.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button5.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button5.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button5.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button5.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.TabIndex = 451
        Me.Button5.Text = "Excluir avaliação escolhida"
        Me.Button5.Values.ExtraText = ""
        Me.Button5.Values.Image = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button5.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button5.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button5.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button5.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button5.Values.Text = "Excluir avaliação escolhida"
        '
        'Button4
        '
        Me.Button4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(280, 113)
        Me.Button4.Name = "Button4"
        Me.Button4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.Button4.Size = New System.Drawing.Size(243, 53)
        Me.Button4.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button4.StateCommon.Border.Rounding = 6
        Me.Button4.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button4.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button4.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button4.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button4.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button4.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button4.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button4.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button4.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.TabIndex = 450
        Me.Button4.Text = "Ver avaliação escolhida"
        Me.Button4.Values.ExtraText = ""
        Me.Button4.Values.Image = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button4.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button4.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button4.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button4.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button4.Values.Text = "Ver avaliação escolhida"
        '
        'TextBox7
        '
        Me.TextBox7.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(440, 141)
        Me.TextBox7.MaxLength = 2
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(35, 20)
        Me.TextBox7.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(378, 143)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 16)
        Me.Label8.TabIndex = 328
        Me.Label8.Text = "Estado"
        '
        'TextBox8
        '
        Me.TextBox8.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(87, 142)
        Me.TextBox8.MaxLength = 50
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(247, 20)
        Me.TextBox8.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(12, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 16)
        Me.Label9.TabIndex = 327
        Me.Label9.Text = "Cidade"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(527, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 16)
        Me.Label10.TabIndex = 330
        Me.Label10.Text = "CEP"
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.Enabled = False
        Me.MaskedTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox3.Location = New System.Drawing.Point(572, 142)
        Me.MaskedTextBox3.Mask = "00000-999"
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(97, 20)
        Me.MaskedTextBox3.TabIndex = 6
        '
        'TextBox9
        '
        Me.TextBox9.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox9.Enabled = False
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(479, 171)
        Me.TextBox9.MaxLength = 50
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(247, 20)
        Me.TextBox9.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(372, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 16)
        Me.Label11.TabIndex = 335
        Me.Label11.Text = "Complemento"
        '
        'TextBox10
        '
        Me.TextBox10.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox10.Enabled = False
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(87, 171)
        Me.TextBox10.MaxLength = 50
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(247, 20)
        Me.TextBox10.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(12, 172)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 16)
        Me.Label12.TabIndex = 334
        Me.Label12.Text = "Bairro"
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox4.Location = New System.Drawing.Point(87, 257)
        Me.MaskedTextBox4.Mask = "000.000.000-00"
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(160, 20)
        Me.MaskedTextBox4.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Location = New System.Drawing.Point(287, 258)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 16)
        Me.Label13.TabIndex = 339
        Me.Label13.Text = "Sexo"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(12, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 16)
        Me.Label14.TabIndex = 338
        Me.Label14.Text = "CPF"
        '
        'codigu
        '
        Me.codigu.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.codigu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codigu.Location = New System.Drawing.Point(750, 143)
        Me.codigu.MaxLength = 50
        Me.codigu.Name = "codigu"
        Me.codigu.ReadOnly = True
        Me.codigu.Size = New System.Drawing.Size(19, 20)
        Me.codigu.TabIndex = 340
        Me.codigu.Visible = False
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.MaskedTextBox2.Location = New System.Drawing.Point(382, 199)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(110, 20)
        Me.MaskedTextBox2.TabIndex = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.KryptonButton9)
        Me.GroupBox2.Controls.Add(Me.KryptonButton8)
        Me.GroupBox2.Controls.Add(Me.KryptonButton6)
        Me.GroupBox2.Controls.Add(Me.KryptonButton7)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(677, 294)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(280, 394)
        Me.GroupBox2.TabIndex = 345
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Consultas"
        '
        'KryptonButton9
        '
        Me.KryptonButton9.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton9.Location = New System.Drawing.Point(25, 293)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton9.Size = New System.Drawing.Size(230, 63)
        Me.KryptonButton9.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton9.StateCommon.Border.Rounding = 6
        Me.KryptonButton9.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton9.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton9.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton9.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton9.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton9.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton9.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton9.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton9.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton9.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton9.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton9.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton9.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton9.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton9.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton9.TabIndex = 453
        Me.KryptonButton9.Text = "Língua"
        Me.KryptonButton9.Values.ExtraText = ""
        Me.KryptonButton9.Values.Image = Nothing
        Me.KryptonButton9.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton9.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton9.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton9.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton9.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton9.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton9.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton9.Values.Text = "Língua"
        '
        'KryptonButton8
        '
        Me.KryptonButton8.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton8.Location = New System.Drawing.Point(25, 206)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton8.Size = New System.Drawing.Size(230, 63)
        Me.KryptonButton8.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton8.StateCommon.Border.Rounding = 6
        Me.KryptonButton8.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton8.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton8.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton8.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton8.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton8.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton8.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton8.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton8.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton8.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton8.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton8.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton8.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton8.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton8.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton8.TabIndex = 452
        Me.KryptonButton8.Text = "Síndromes"
        Me.KryptonButton8.Values.ExtraText = ""
        Me.KryptonButton8.Values.Image = Nothing
        Me.KryptonButton8.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton8.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton8.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton8.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton8.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton8.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton8.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton8.Values.Text = "Síndromes"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton6.Location = New System.Drawing.Point(25, 32)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton6.Size = New System.Drawing.Size(230, 63)
        Me.KryptonButton6.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton6.StateCommon.Border.Rounding = 6
        Me.KryptonButton6.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton6.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton6.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton6.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton6.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton6.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton6.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton6.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton6.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton6.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton6.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton6.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton6.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton6.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton6.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton6.TabIndex = 450
        Me.KryptonButton6.Text = "Meridianos e pontos"
        Me.KryptonButton6.Values.ExtraText = ""
        Me.KryptonButton6.Values.Image = Nothing
        Me.KryptonButton6.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton6.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton6.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton6.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton6.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton6.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton6.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton6.Values.Text = "Meridianos e pontos"
        '
        'KryptonButton7
        '
        Me.KryptonButton7.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton7.Location = New System.Drawing.Point(25, 119)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton7.Size = New System.Drawing.Size(230, 63)
        Me.KryptonButton7.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton7.StateCommon.Border.Rounding = 6
        Me.KryptonButton7.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton7.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton7.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton7.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton7.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton7.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton7.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton7.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton7.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton7.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton7.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton7.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton7.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton7.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton7.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton7.TabIndex = 451
        Me.KryptonButton7.Text = "Pontos principais"
        Me.KryptonButton7.Values.ExtraText = ""
        Me.KryptonButton7.Values.Image = Nothing
        Me.KryptonButton7.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton7.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton7.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton7.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton7.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton7.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton7.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton7.Values.Text = "Pontos principais"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Ed
        '
        Me.Ed.Location = New System.Drawing.Point(978, 186)
        Me.Ed.Name = "Ed"
        Me.Ed.Size = New System.Drawing.Size(33, 62)
        Me.Ed.TabIndex = 346
        Me.Ed.Text = ""
        Me.Ed.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'ComboBox1
        '
        Me.ComboBox1.ChildCompositeColorScheme.CompositeText.SetColor("LunaOlive", System.Drawing.Color.Black, False)
        Me.ComboBox1.ChildCompositeColorScheme.CompositeTextDisabled.SetColor("LunaOlive", System.Drawing.Color.Black, False)
        Me.ComboBox1.ChildCompositeColorScheme.CompositeTextExpanded.SetColor("LunaOlive", System.Drawing.Color.Black, False)
        Me.ComboBox1.ChildCompositeColorScheme.CompositeTextHot.SetColor("LunaOlive", System.Drawing.Color.Black, False)
        Me.ComboBox1.ChildCompositeColorScheme.CompositeTextPressed.SetColor("LunaOlive", System.Drawing.Color.Black, False)
        Me.ComboBox1.ChildCompositeColorScheme.CurrentTheme = "LunaOlive"
        Me.ComboBox1.ChildCompositeColorScheme.InheritCurrentThemeFromGlobal = False
        Me.ComboBox1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.ComboBox1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.ComboBox1.ColorScheme.InputBoxFocusedOuterBackground1.SetColor("LunaBlue", System.Drawing.Color.Black, False)
        Me.ComboBox1.ColorScheme.InputBoxFocusedOuterBorder.SetColor("LunaBlue", System.Drawing.Color.Gray, False)
        Me.ComboBox1.ColorScheme.InputBoxHotOuterBackground1.SetColor("LunaBlue", System.Drawing.Color.Black, False)
        Me.ComboBox1.ColorScheme.InputBoxOuterBackground1.SetColor("LunaBlue", System.Drawing.Color.Black, False)
        Me.ComboBox1.ColorScheme.InputBoxOuterBackground2.SetColor("LunaBlue", System.Drawing.Color.Silver, False)
        Me.ComboBox1.ColorScheme.InputBoxOuterBorder.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), False)
        Me.ComboBox1.ColorScheme.InputBoxPressedButtonBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer)), False)
        Me.ComboBox1.ColorScheme.InputBoxPressedButtonBackground2.SetColor("LunaBlue", System.Drawing.Color.Gray, False)
        Me.ComboBox1.ColorScheme.InputBoxPressedButtonBorder.SetColor("LunaBlue", System.Drawing.Color.Black, False)
        Me.ComboBox1.Configuration.InputBoxButtonDrawNormal = CType(4, Qios.DevSuite.Components.QInputBoxButtonDrawType)
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ItemConfiguration.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.GradientVertical
        Me.ComboBox1.Items.AddRange(New Object() {"Feminino", "Masculino"})
        Me.ComboBox1.Location = New System.Drawing.Point(336, 256)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(173, 21)
        Me.ComboBox1.TabIndex = 15
        '
        'QMainMenu1
        '
        Me.QMainMenu1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.QMainMenu1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.TopLeft
        Me.QMainMenu1.ChildMenuConfiguration.IconSize = New System.Drawing.Size(32, 32)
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
        Me.QMainMenu1.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu1.FontScope = Qios.DevSuite.Components.QFontScope.ThisComponent
        Me.QMainMenu1.LocalFont = CType(New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)), System.Drawing.Font)
        Me.QMainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.QMainMenu1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem1, Me.QMenuItem2, Me.QMenuItem5, Me.QMenuItem3, Me.QMenuItem4, Me.QMenuItem7, Me.QMenuItem8, Me.QMenuItem9, Me.QMenuItem6})
        Me.QMainMenu1.Name = "QMainMenu1"
        Me.QMainMenu1.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu1.Size = New System.Drawing.Size(1016, 44)
        Me.QMainMenu1.TabIndex = 421
        Me.QMainMenu1.Text = "QMainMenu1"
        '
        'QMenuItem1
        '
        Me.QMenuItem1.Icon = CType(resources.GetObject("QMenuItem1.Icon"), System.Drawing.Icon)
        Me.QMenuItem1.Title = "Limpar"
        '
        'QMenuItem2
        '
        Me.QMenuItem2.IsSeparator = True
        Me.QMenuItem2.Title = ""
        '
        'QMenuItem5
        '
        Me.QMenuItem5.Icon = CType(resources.GetObject("QMenuItem5.Icon"), System.Drawing.Icon)
        Me.QMenuItem5.Title = "Salvar"
        '
        'QMenuItem3
        '
        Me.QMenuItem3.IsSeparator = True
        Me.QMenuItem3.Title = ""
        '
        'QMenuItem4
        '
        Me.QMenuItem4.Icon = CType(resources.GetObject("QMenuItem4.Icon"), System.Drawing.Icon)
        Me.QMenuItem4.Title = "Alterar"
        '
        'QMenuItem7
        '
        Me.QMenuItem7.IsSeparator = True
        '
        'QMenuItem8
        '
        Me.QMenuItem8.Icon = CType(resources.GetObject("QMenuItem8.Icon"), System.Drawing.Icon)
        Me.QMenuItem8.Title = "Excluir"
        '
        'QMenuItem9
        '
        Me.QMenuItem9.IsSeparator = True
        '
        'QMenuItem6
        '
        Me.QMenuItem6.Icon = CType(resources.GetObject("QMenuItem6.Icon"), System.Drawing.Icon)
        Me.QMenuItem6.Title = "Sair"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(221, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(574, 24)
        Me.Label15.TabIndex = 447
        Me.Label15.Text = "Cliente - Anamnese, diagnóstico em MTC e afins, tratamento"
        '
        'Button1
        '
        Me.Button1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(661, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.Button1.Size = New System.Drawing.Size(40, 39)
        Me.Button1.StateCommon.Border.DrawBorders = CType((((Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), Global.ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Button1.StateCommon.Border.Rounding = 6
        Me.Button1.StateCommon.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.StateNormal.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.StatePressed.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.Button1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.Button1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.StateTracking.Content.Image.ImageH = Global.ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.Button1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.TabIndex = 448
        Me.Button1.Values.ExtraText = ""
        Me.Button1.Values.Image = Nothing
        Me.Button1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button1.Values.ImageStates.ImageNormal = CType(resources.GetObject("Button1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button1.Values.ImageStates.ImageTracking = CType(resources.GetObject("Button1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button1.Values.Text = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(718, 237)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(126, 40)
        Me.Label16.TabIndex = 449
        Me.Label16.Text = "DEMO"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(8, 667)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 40)
        Me.Label17.TabIndex = 450
        Me.Label17.Text = "DEMO"
        '
        'Paciente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 720)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.QMainMenu1)
        Me.Controls.Add(Me.Ed)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MaskedTextBox2)
        Me.Controls.Add(Me.codigu)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.MaskedTextBox4)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.MaskedTextBox3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MaskedTextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1022, 726)
        Me.Name = "Paciente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
