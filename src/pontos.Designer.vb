<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pontos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pontos))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.qualmeridiano = New System.Windows.Forms.Label()
        Me.qualponto = New System.Windows.Forms.Label()
        Me.saida = New System.Windows.Forms.Button()
        Me.QTabControl1 = New Qios.DevSuite.Components.QTabControl()
        Me.QTabPage1 = New Qios.DevSuite.Components.QTabPage()
        Me.FIGURADERMATOMO = New System.Windows.Forms.PictureBox()
        Me.QTabPage2 = New Qios.DevSuite.Components.QTabPage()
        Me.FIGURANERVO = New System.Windows.Forms.PictureBox()
        Me.QTabPage3 = New Qios.DevSuite.Components.QTabPage()
        Me.FIGURASUPERFICIAL = New System.Windows.Forms.PictureBox()
        Me.QTabPage4 = New Qios.DevSuite.Components.QTabPage()
        Me.rtbdoc = New System.Windows.Forms.RichTextBox()
        Me.QTabPage6 = New Qios.DevSuite.Components.QTabPage()
        Me.agulha = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Button3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Button5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Button4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl1.SuspendLayout()
        Me.QTabPage1.SuspendLayout()
        CType(Me.FIGURADERMATOMO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage2.SuspendLayout()
        CType(Me.FIGURANERVO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage3.SuspendLayout()
        CType(Me.FIGURASUPERFICIAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage4.SuspendLayout()
        Me.QTabPage6.SuspendLayout()
        CType(Me.agulha, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'qualmeridiano
        '
        Me.qualmeridiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualmeridiano.ForeColor = System.Drawing.Color.Navy
        Me.qualmeridiano.Location = New System.Drawing.Point(16, 29)
        Me.qualmeridiano.Name = "qualmeridiano"
        Me.qualmeridiano.Size = New System.Drawing.Size(626, 22)
        Me.qualmeridiano.TabIndex = 11
        Me.qualmeridiano.Text = "meridiano"
        Me.qualmeridiano.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'qualponto
        '
        Me.qualponto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualponto.ForeColor = System.Drawing.Color.Navy
        Me.qualponto.Location = New System.Drawing.Point(16, 59)
        Me.qualponto.Name = "qualponto"
        Me.qualponto.Size = New System.Drawing.Size(626, 22)
        Me.qualponto.TabIndex = 10
        Me.qualponto.Text = "ponto"
        Me.qualponto.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'saida
        '
        Me.saida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saida.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.saida.FlatAppearance.BorderSize = 0
        Me.saida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.saida.Image = Global.FENLALOR.My.Resources.Resources.saida
        Me.saida.Location = New System.Drawing.Point(703, 32)
        Me.saida.Name = "saida"
        Me.saida.Size = New System.Drawing.Size(35, 47)
        Me.saida.TabIndex = 12
        Me.saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saida.UseVisualStyleBackColor = True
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
        Me.QTabControl1.Controls.Add(Me.QTabPage2)
        Me.QTabControl1.Controls.Add(Me.QTabPage3)
        Me.QTabControl1.Controls.Add(Me.QTabPage4)
        Me.QTabControl1.Controls.Add(Me.QTabPage6)
        Me.QTabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.QTabControl1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTabControl1.Location = New System.Drawing.Point(7, 80)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("ced31164-7a57-41d4-817d-f5254faf6934")
        Me.QTabControl1.Size = New System.Drawing.Size(728, 590)
        Me.QTabControl1.TabIndex = 419
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.ShrinkToFit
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
        Me.QTabPage1.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("ea44928f-0192-4844-abb3-ec9f6c5f4546")
        Me.QTabPage1.Size = New System.Drawing.Size(726, 558)
        Me.QTabPage1.Text = "REGIÃO DO DERMÁTOMO"
        '
        'FIGURADERMATOMO
        '
        Me.FIGURADERMATOMO.BackColor = System.Drawing.Color.White
        Me.FIGURADERMATOMO.Location = New System.Drawing.Point(-1, 3)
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
        Me.QTabPage2.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage2.Name = "QTabPage2"
        Me.QTabPage2.PersistGuid = New System.Guid("68a54c00-6e50-48af-b0fd-b6dc7940ebfc")
        Me.QTabPage2.Size = New System.Drawing.Size(726, 558)
        Me.QTabPage2.Text = "ANATOMIA DO PONTO"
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
        Me.QTabPage3.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage3.Name = "QTabPage3"
        Me.QTabPage3.PersistGuid = New System.Guid("be8f0a7e-f9d9-4f6a-82a6-8de3710d4944")
        Me.QTabPage3.Size = New System.Drawing.Size(726, 558)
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
        Me.QTabPage4.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("111e1737-b4bf-4760-8d9c-8b91c1c84c0c")
        Me.QTabPage4.Size = New System.Drawing.Size(726, 558)
        Me.QTabPage4.Text = "SOBRE O PONTO"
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
        'QTabPage6
        '
        Me.QTabPage6.ButtonOrder = 4
        Me.QTabPage6.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage6.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage6.Controls.Add(Me.Button4)
        Me.QTabPage6.Controls.Add(Me.agulha)
        Me.QTabPage6.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage6.Name = "QTabPage6"
        Me.QTabPage6.PersistGuid = New System.Guid("e9bacff3-5027-47e2-b95d-04e675fbbbf7")
        Me.QTabPage6.Size = New System.Drawing.Size(726, 558)
        Me.QTabPage6.Text = "IMAGEM COM AGULHA"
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(52, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(652, 24)
        Me.Label10.TabIndex = 447
        Me.Label10.Text = "Acupuntura Integrada às Ciências Biomédicas - Ponto de acupuntura"
        '
        'Button2
        '
        Me.Button2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(313, 514)
        Me.Button2.Name = "Button2"
        Me.Button2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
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
        Me.Button2.TabIndex = 450
        Me.Button2.Text = "Zoom"
        Me.Button2.Values.ExtraText = ""
        Me.Button2.Values.Image = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button2.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.Button2.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.Button2.Values.Text = "Zoom"
        '
        'Button3
        '
        Me.Button3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(313, 514)
        Me.Button3.Name = "Button3"
        Me.Button3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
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
        Me.Button3.TabIndex = 451
        Me.Button3.Text = "Zoom"
        Me.Button3.Values.ExtraText = ""
        Me.Button3.Values.Image = Nothing
        Me.Button3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button3.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal1"), System.Drawing.Image)
        Me.Button3.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking1"), System.Drawing.Image)
        Me.Button3.Values.Text = "Zoom"
        '
        'Button5
        '
        Me.Button5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(313, 514)
        Me.Button5.Name = "Button5"
        Me.Button5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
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
        Me.Button5.TabIndex = 452
        Me.Button5.Text = "Zoom"
        Me.Button5.Values.ExtraText = ""
        Me.Button5.Values.Image = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button5.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button5.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal2"), System.Drawing.Image)
        Me.Button5.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking2"), System.Drawing.Image)
        Me.Button5.Values.Text = "Zoom"
        '
        'Button4
        '
        Me.Button4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(313, 514)
        Me.Button4.Name = "Button4"
        Me.Button4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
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
        Me.Button4.TabIndex = 453
        Me.Button4.Text = "Zoom"
        Me.Button4.Values.ExtraText = ""
        Me.Button4.Values.Image = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.Button4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.Button4.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal3"), System.Drawing.Image)
        Me.Button4.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking3"), System.Drawing.Image)
        Me.Button4.Values.Text = "Zoom"
        '
        'Pontos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(756, 677)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.QTabControl1)
        Me.Controls.Add(Me.saida)
        Me.Controls.Add(Me.qualmeridiano)
        Me.Controls.Add(Me.qualponto)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pontos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl1.ResumeLayout(False)
        Me.QTabPage1.ResumeLayout(False)
        CType(Me.FIGURADERMATOMO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage2.ResumeLayout(False)
        CType(Me.FIGURANERVO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage3.ResumeLayout(False)
        CType(Me.FIGURASUPERFICIAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage4.ResumeLayout(False)
        Me.QTabPage6.ResumeLayout(False)
        CType(Me.agulha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents qualmeridiano As System.Windows.Forms.Label
    Friend WithEvents qualponto As System.Windows.Forms.Label
    Friend WithEvents saida As System.Windows.Forms.Button
    Friend WithEvents QTabControl1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage1 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents FIGURADERMATOMO As System.Windows.Forms.PictureBox
    Friend WithEvents QTabPage2 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents FIGURANERVO As System.Windows.Forms.PictureBox
    Friend WithEvents QTabPage3 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents FIGURASUPERFICIAL As System.Windows.Forms.PictureBox
    Friend WithEvents QTabPage4 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents rtbdoc As System.Windows.Forms.RichTextBox
    Friend WithEvents QTabPage6 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents agulha As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Button2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents Button4 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
