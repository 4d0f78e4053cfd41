<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Medidas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Medidas))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.saida = New System.Windows.Forms.Button()
        Me.QTabControl1 = New Qios.DevSuite.Components.QTabControl()
        Me.QTabPage1 = New Qios.DevSuite.Components.QTabPage()
        Me.FIGURADERMATOMO = New System.Windows.Forms.PictureBox()
        Me.QTabPage2 = New Qios.DevSuite.Components.QTabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.QTabPage3 = New Qios.DevSuite.Components.QTabPage()
        Me.FIGURANERVO = New System.Windows.Forms.PictureBox()
        Me.QTabPage4 = New Qios.DevSuite.Components.QTabPage()
        Me.FIGURASUPERFICIAL = New System.Windows.Forms.PictureBox()
        Me.QTabPage5 = New Qios.DevSuite.Components.QTabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.QTabControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.QTabControl1.SuspendLayout
        Me.QTabPage1.SuspendLayout
        CType(Me.FIGURADERMATOMO,System.ComponentModel.ISupportInitialize).BeginInit
        Me.QTabPage2.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.QTabPage3.SuspendLayout
        CType(Me.FIGURANERVO,System.ComponentModel.ISupportInitialize).BeginInit
        Me.QTabPage4.SuspendLayout
        CType(Me.FIGURASUPERFICIAL,System.ComponentModel.ISupportInitialize).BeginInit
        Me.QTabPage5.SuspendLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Balao
        '
        Me.Balao.AutomaticDelay = 1000
        Me.Balao.AutoPopDelay = 10000
        Me.Balao.ForeColor = System.Drawing.Color.Black
        Me.Balao.InitialDelay = 1000
        Me.Balao.IsBalloon = true
        Me.Balao.ReshowDelay = 300
        '
        'saida
        '
        Me.saida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saida.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.saida.FlatAppearance.BorderSize = 0
        Me.saida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.saida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.saida.Image = My.Resources.Resources.saida
        Me.saida.Location = New System.Drawing.Point(790, 33)
        Me.saida.Name = "saida"
        Me.saida.Size = New System.Drawing.Size(35, 47)
        Me.saida.TabIndex = 12
        Me.saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saida.UseVisualStyleBackColor = true
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.QTabPage1
        Me.QTabControl1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QTabControl1.ColorScheme.InheritCurrentThemeFromGlobal = false
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(192,Byte),Integer)), false)
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabControl1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, false)
        Me.QTabControl1.Controls.Add(Me.QTabPage1)
        Me.QTabControl1.Controls.Add(Me.QTabPage2)
        Me.QTabControl1.Controls.Add(Me.QTabPage3)
        Me.QTabControl1.Controls.Add(Me.QTabPage4)
        Me.QTabControl1.Controls.Add(Me.QTabPage5)
        Me.QTabControl1.Location = New System.Drawing.Point(51, 37)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("98ec0a54-b264-4258-8060-ec66edfc0b50")
        Me.QTabControl1.Size = New System.Drawing.Size(733, 659)
        Me.QTabControl1.TabIndex = 419
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.FitPages
        Me.QTabControl1.Text = "QTabControl1"
        Me.QTabControl1.ToolTipConfiguration.ShowOnHover = false
        '
        'QTabPage1
        '
        Me.QTabPage1.ButtonOrder = 0
        Me.QTabPage1.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage1.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage1.Controls.Add(Me.KryptonButton1)
        Me.QTabPage1.Controls.Add(Me.FIGURADERMATOMO)
        Me.QTabPage1.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("5c33c77c-cca7-48a9-841f-c3779a076412")
        Me.QTabPage1.Size = New System.Drawing.Size(731, 627)
        Me.QTabPage1.Text = "Dedos da mão 1"
        '
        'FIGURADERMATOMO
        '
        Me.FIGURADERMATOMO.BackColor = System.Drawing.Color.White
        Me.FIGURADERMATOMO.Image = My.Resources.Resources.dedos1
        Me.FIGURADERMATOMO.Location = New System.Drawing.Point(2, 4)
        Me.FIGURADERMATOMO.Name = "FIGURADERMATOMO"
        Me.FIGURADERMATOMO.Size = New System.Drawing.Size(726, 578)
        Me.FIGURADERMATOMO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FIGURADERMATOMO.TabIndex = 1
        Me.FIGURADERMATOMO.TabStop = false
        '
        'QTabPage2
        '
        Me.QTabPage2.ButtonOrder = 1
        Me.QTabPage2.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage2.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage2.Controls.Add(Me.KryptonButton2)
        Me.QTabPage2.Controls.Add(Me.PictureBox1)
        Me.QTabPage2.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage2.Name = "QTabPage2"
        Me.QTabPage2.PersistGuid = New System.Guid("1dca1162-c553-449d-b491-47a2d1cf1ba6")
        Me.QTabPage2.Size = New System.Drawing.Size(731, 627)
        Me.QTabPage2.Text = "Dedos da mão 2"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.dedos2
        Me.PictureBox1.Location = New System.Drawing.Point(2, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(726, 578)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = false
        '
        'QTabPage3
        '
        Me.QTabPage3.ButtonOrder = 2
        Me.QTabPage3.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage3.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage3.Controls.Add(Me.KryptonButton3)
        Me.QTabPage3.Controls.Add(Me.FIGURANERVO)
        Me.QTabPage3.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage3.Name = "QTabPage3"
        Me.QTabPage3.PersistGuid = New System.Guid("da268ca1-c444-4f72-a123-9600576ecbff")
        Me.QTabPage3.Size = New System.Drawing.Size(731, 627)
        Me.QTabPage3.Text = "Cabeça"
        '
        'FIGURANERVO
        '
        Me.FIGURANERVO.BackColor = System.Drawing.Color.White
        Me.FIGURANERVO.Image = My.Resources.Resources.cabecaM
        Me.FIGURANERVO.Location = New System.Drawing.Point(2, 4)
        Me.FIGURANERVO.Name = "FIGURANERVO"
        Me.FIGURANERVO.Size = New System.Drawing.Size(726, 578)
        Me.FIGURANERVO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FIGURANERVO.TabIndex = 2
        Me.FIGURANERVO.TabStop = false
        '
        'QTabPage4
        '
        Me.QTabPage4.ButtonOrder = 3
        Me.QTabPage4.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage4.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage4.Controls.Add(Me.KryptonButton4)
        Me.QTabPage4.Controls.Add(Me.FIGURASUPERFICIAL)
        Me.QTabPage4.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("041190f3-73df-4cf1-b705-c8c3546b06ca")
        Me.QTabPage4.Size = New System.Drawing.Size(731, 627)
        Me.QTabPage4.Text = "Região posterior do corpo"
        '
        'FIGURASUPERFICIAL
        '
        Me.FIGURASUPERFICIAL.BackColor = System.Drawing.Color.White
        Me.FIGURASUPERFICIAL.Image = My.Resources.Resources.posteriorM
        Me.FIGURASUPERFICIAL.Location = New System.Drawing.Point(2, 4)
        Me.FIGURASUPERFICIAL.Name = "FIGURASUPERFICIAL"
        Me.FIGURASUPERFICIAL.Size = New System.Drawing.Size(726, 578)
        Me.FIGURASUPERFICIAL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.FIGURASUPERFICIAL.TabIndex = 2
        Me.FIGURASUPERFICIAL.TabStop = false
        '
        'QTabPage5
        '
        Me.QTabPage5.ButtonOrder = 4
        Me.QTabPage5.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage5.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, false)
        Me.QTabPage5.Controls.Add(Me.KryptonButton5)
        Me.QTabPage5.Controls.Add(Me.PictureBox2)
        Me.QTabPage5.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage5.Name = "QTabPage5"
        Me.QTabPage5.PersistGuid = New System.Guid("08258350-9ad3-4a1a-b2a1-ce6267440d11")
        Me.QTabPage5.Size = New System.Drawing.Size(731, 627)
        Me.QTabPage5.Text = "Região anterior do corpo"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = My.Resources.Resources.anteriorm
        Me.PictureBox2.Location = New System.Drawing.Point(2, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(726, 578)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = false
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(135, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(564, 24)
        Me.Label10.TabIndex = 447
        Me.Label10.Text = "FENLALOR - Medidas para localização dos pontos de Acupuntura"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton1.Location = New System.Drawing.Point(315, 584)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton1.Size = New System.Drawing.Size(101, 40)
        Me.KryptonButton1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.StateCommon.Border.Rounding = 6
        Me.KryptonButton1.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.KryptonButton1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.KryptonButton1.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton1.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton1.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton1.TabIndex = 448
        Me.KryptonButton1.Text = "Zoom"
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal"),System.Drawing.Image)
        Me.KryptonButton1.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton1.Values.Text = "Zoom"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton2.Location = New System.Drawing.Point(315, 584)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton2.Size = New System.Drawing.Size(101, 40)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateCommon.Border.Rounding = 6
        Me.KryptonButton2.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.KryptonButton2.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.KryptonButton2.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton2.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton2.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton2.TabIndex = 449
        Me.KryptonButton2.Text = "Zoom"
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton2.Values.ImageStates.ImageNormal"),System.Drawing.Image)
        Me.KryptonButton2.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton2.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton2.Values.Text = "Zoom"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton3.Location = New System.Drawing.Point(315, 584)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton3.Size = New System.Drawing.Size(101, 40)
        Me.KryptonButton3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton3.StateCommon.Border.Rounding = 6
        Me.KryptonButton3.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton3.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton3.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.KryptonButton3.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.KryptonButton3.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton3.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton3.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton3.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton3.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton3.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton3.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton3.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton3.TabIndex = 450
        Me.KryptonButton3.Text = "Zoom"
        Me.KryptonButton3.Values.ExtraText = ""
        Me.KryptonButton3.Values.Image = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton3.Values.ImageStates.ImageNormal"),System.Drawing.Image)
        Me.KryptonButton3.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton3.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton3.Values.Text = "Zoom"
        '
        'KryptonButton4
        '
        Me.KryptonButton4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton4.Location = New System.Drawing.Point(315, 584)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton4.Size = New System.Drawing.Size(101, 40)
        Me.KryptonButton4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton4.StateCommon.Border.Rounding = 6
        Me.KryptonButton4.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton4.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton4.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.KryptonButton4.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.KryptonButton4.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton4.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton4.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton4.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton4.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton4.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton4.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton4.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton4.TabIndex = 451
        Me.KryptonButton4.Text = "Zoom"
        Me.KryptonButton4.Values.ExtraText = ""
        Me.KryptonButton4.Values.Image = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton4.Values.ImageStates.ImageNormal"),System.Drawing.Image)
        Me.KryptonButton4.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton4.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton4.Values.Text = "Zoom"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton5.Location = New System.Drawing.Point(315, 584)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonButton5.Size = New System.Drawing.Size(101, 40)
        Me.KryptonButton5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left)  _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton5.StateCommon.Border.Rounding = 6
        Me.KryptonButton5.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton5.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton5.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton5.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.KryptonButton5.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.KryptonButton5.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton5.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton5.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton5.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton5.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton5.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton5.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton5.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton5.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton5.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonButton5.TabIndex = 452
        Me.KryptonButton5.Text = "Zoom"
        Me.KryptonButton5.Values.ExtraText = ""
        Me.KryptonButton5.Values.Image = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton5.Values.ImageStates.ImageNormal"),System.Drawing.Image)
        Me.KryptonButton5.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton5.Values.ImageStates.ImageTracking"),System.Drawing.Image)
        Me.KryptonButton5.Values.Text = "Zoom"
        '
        'Medidas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(835, 709)
        Me.ControlBox = false
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.QTabControl1)
        Me.Controls.Add(Me.saida)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Medidas"
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.QTabControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.QTabControl1.ResumeLayout(false)
        Me.QTabPage1.ResumeLayout(false)
        CType(Me.FIGURADERMATOMO,System.ComponentModel.ISupportInitialize).EndInit
        Me.QTabPage2.ResumeLayout(false)
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.QTabPage3.ResumeLayout(false)
        CType(Me.FIGURANERVO,System.ComponentModel.ISupportInitialize).EndInit
        Me.QTabPage4.ResumeLayout(false)
        CType(Me.FIGURASUPERFICIAL,System.ComponentModel.ISupportInitialize).EndInit
        Me.QTabPage5.ResumeLayout(false)
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents saida As System.Windows.Forms.Button
    Friend WithEvents QTabControl1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage1 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage2 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage3 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage4 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage5 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents FIGURADERMATOMO As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FIGURANERVO As System.Windows.Forms.PictureBox
    Friend WithEvents FIGURASUPERFICIAL As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
