Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.Label212.Text = "Pleno e forte"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label213.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label213.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label213.Location = New System.Drawing.Point(6, 6)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(83, 41)
        Me.Label213.TabIndex = 348
        Me.Label213.Text = "Fu"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(349, 3)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(32, 1)
        Me.Label124.TabIndex = 8
        Me.Label124.Text = "- 4"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label136.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label136.Location = New System.Drawing.Point(290, 3)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(50, 1)
        Me.Label136.TabIndex = 7
        Me.Label136.Text = "4 a 5"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label137.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label137.Location = New System.Drawing.Point(246, 3)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(34, 1)
        Me.Label137.TabIndex = 6
        Me.Label137.Text = "+ 5"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label138.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label138.Location = New System.Drawing.Point(174, 3)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(59, 1)
        Me.Label138.TabIndex = 5
        Me.Label138.Text = "Fino e fraco"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label139.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(98, 3)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(67, 1)
        Me.Label139.TabIndex = 4
        Me.Label139.Text = "Pleno e forte"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label140.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(6, 3)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(83, 1)
        Me.Label140.TabIndex = 3
        Me.Label140.Text = "Fu"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QTabPage7
        '
        Me.QTabPage7.ButtonOrder = 6
        Me.QTabPage7.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage7.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage7.Controls.Add(Me.fundu6)
        Me.QTabPage7.Location = New System.Drawing.Point(0, 51)
        Me.QTabPage7.Name = "QTabPage7"
        Me.QTabPage7.PersistGuid = New System.Guid("e6aa4ae5-47e8-42f8-999e-03dc5fc1bf38")
        Me.QTabPage7.Size = New System.Drawing.Size(1017, 547)
        Me.QTabPage7.Text = "Resultado - tratamento"
        '
        'fundu6
        '
        Me.fundu6.Controls.Add(Me.tratei)
        Me.fundu6.Location = New System.Drawing.Point(0, 0)
        Me.fundu6.Name = "fundu6"
        Me.fundu6.Size = New System.Drawing.Size(1012, 548)
        Me.fundu6.TabIndex = 1
        '
        'tratei
        '
        Me.tratei.ActiveTabPage = Me.TabPage17
        Me.tratei.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.tratei.ColorScheme.TabButtonActiveBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.tratei.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.tratei.ColorScheme.TabButtonActiveBackground2.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.tratei.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.tratei.ColorScheme.TabButtonActiveBorder.SetColor("VistaBlack", System.Drawing.Color.Red, False)
        Me.tratei.ColorScheme.TabButtonHotBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(78, Byte), Integer)), False)
        Me.tratei.ColorScheme.TabButtonHotBackground2.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(142, Byte), Integer)), False)
        Me.tratei.ColorScheme.TabControlBackground1.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.tratei.ColorScheme.TabControlBorder.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.tratei.Controls.Add(Me.TabPage17)
        Me.tratei.Controls.Add(Me.QTabPage12)
        Me.tratei.Controls.Add(Me.QTabPage13)
        Me.tratei.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tratei.Location = New System.Drawing.Point(3, -3)
        Me.tratei.Name = "tratei"
        Me.tratei.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.tratei.Size = New System.Drawing.Size(1009, 548)
        Me.tratei.TabIndex = 2
        Me.tratei.TabStripBottomConfiguration.ButtonConfiguration.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.tratei.TabStripBottomConfiguration.FontStyleActive = New Qios.DevSuite.Components.QFontStyle(true, False, False, true)
        Me.tratei.TabStripBottomConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(true, False, False, true)
        Me.tratei.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(true, False, False, true)
        Me.tratei.TabStripTopConfiguration.SizeBehavior = CType(14, Qios.DevSuite.Components.QTabStripSizeBehaviors)
        Me.tratei.Text = "QTabControl2"
        Me.tratei.ToolTipConfiguration.ShowOnHover = false
        '
        'TabPage17
        '
        Me.TabPage17.ButtonOrder = 0
        Me.TabPage17.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.TabPage17.ColorScheme.TabPageBackground1.SetColor("VistaBlack", System.Drawing.Color.Transparent, False)
        Me.TabPage17.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.TabPage17.ColorScheme.TabPageBackground2.SetColor("VistaBlack", System.Drawing.Color.Transparent, False)
        Me.TabPage17.Controls.Add(Me.Panel4)
        Me.TabPage17.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TabPage17.Location = New System.Drawing.Point(0, 27)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.TabPage17.Size = New System.Drawing.Size(1009, 521)
        Me.TabPage17.Text = "Diagnóstico terapêutico oriental"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Myang)
        Me.Panel4.Controls.Add(Me.Myin)
        Me.Panel4.Controls.Add(Me.yinmais)
        Me.Panel4.Controls.Add(Me.yangmais)
        Me.Panel4.Controls.Add(Me.GroupBox9)
        Me.Panel4.Controls.Add(Me.MaskedTextBox21)
        Me.Panel4.Controls.Add(Me.MaskedTextBox22)
        Me.Panel4.Controls.Add(Me.MaskedTextBox23)
        Me.Panel4.Controls.Add(Me.MaskedTextBox24)
        Me.Panel4.Controls.Add(Me.MaskedTextBox17)
        Me.Panel4.Controls.Add(Me.MaskedTextBox18)
        Me.Panel4.Controls.Add(Me.MaskedTextBox19)
        Me.Panel4.Controls.Add(Me.MaskedTextBox20)
        Me.Panel4.Controls.Add(Me.MaskedTextBox13)
        Me.Panel4.Controls.Add(Me.MaskedTextBox14)
        Me.Panel4.Controls.Add(Me.MaskedTextBox15)
        Me.Panel4.Controls.Add(Me.MaskedTextBox16)
        Me.Panel4.Controls.Add(Me.MaskedTextBox9)
        Me.Panel4.Controls.Add(Me.MaskedTextBox10)
        Me.Panel4.Controls.Add(Me.MaskedTextBox11)
        Me.Panel4.Controls.Add(Me.MaskedTextBox12)
        Me.Panel4.Controls.Add(Me.MaskedTextBox7)
        Me.Panel4.Controls.Add(Me.MaskedTextBox8)
        Me.Panel4.Controls.Add(Me.MaskedTextBox5)
        Me.Panel4.Controls.Add(Me.MaskedTextBox6)
        Me.Panel4.Controls.Add(Me.MaskedTextBox3)
        Me.Panel4.Controls.Add(Me.MaskedTextBox4)
        Me.Panel4.Controls.Add(Me.MaskedTextBox2)
        Me.Panel4.Controls.Add(Me.MaskedTextBox1)
        Me.Panel4.Controls.Add(Me.GroupBox4)
        Me.Panel4.Controls.Add(Me.PictureBox7)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(975, 519)
        Me.Panel4.TabIndex = 0
        '
        'Myang
        '
        Me.Myang.BackColor = System.Drawing.Color.White
        Me.Myang.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Myang.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Myang.ForeColor = System.Drawing.Color.Black
        Me.Myang.Location = New System.Drawing.Point(519, 112)
        Me.Myang.Name = "Myang"
        Me.Myang.ReadOnly = true
        Me.Myang.Size = New System.Drawing.Size(285, 15)
        Me.Myang.TabIndex = 229
        '
        'Myin
        '
        Me.Myin.BackColor = System.Drawing.Color.White
        Me.Myin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Myin.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Myin.Location = New System.Drawing.Point(168, 209)
        Me.Myin.Name = "Myin"
        Me.Myin.ReadOnly = true
        Me.Myin.Size = New System.Drawing.Size(285, 20)
        Me.Myin.TabIndex = 228
        Me.Myin.Text = " "
        Me.Myin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'yinmais
        '
        Me.yinmais.BackColor = System.Drawing.Color.White
        Me.yinmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.yinmais.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.yinmais.ForeColor = System.Drawing.Color.Black
        Me.yinmais.Location = New System.Drawing.Point(884, 54)
        Me.yinmais.Name = "yinmais"
        Me.yinmais.ReadOnly = true
        Me.yinmais.Size = New System.Drawing.Size(72, 14)
        Me.yinmais.TabIndex = 227
        '
        'yangmais
        '
        Me.yangmais.BackColor = System.Drawing.Color.White
        Me.yangmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.yangmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.yangmais.ForeColor = System.Drawing.Color.Black
        Me.yangmais.Location = New System.Drawing.Point(884, 117)
        Me.yangmais.Name = "yangmais"
        Me.yangmais.ReadOnly = true
        Me.yangmais.Size = New System.Drawing.Size(69, 10)
        Me.yangmais.TabIndex = 226
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label175)
        Me.GroupBox9.Controls.Add(Me.Label176)
        Me.GroupBox9.Location = New System.Drawing.Point(794, 184)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(165, 63)
        Me.GroupBox9.TabIndex = 225
        Me.GroupBox9.TabStop = false
        '
        'Label175
        '
        Me.Label175.AutoSize = true
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label175.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label175.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label175.Location = New System.Drawing.Point(7, 16)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(151, 16)
        Me.Label175.TabIndex = 190
        Me.Label175.Text = "+ = Excesso de yang"
        '
        'Label176
        '
        Me.Label176.AutoSize = true
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label176.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label176.Location = New System.Drawing.Point(7, 38)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(134, 16)
        Me.Label176.TabIndex = 191
        Me.Label176.Text = "- = Excesso de yin"
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox21.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox21.Location = New System.Drawing.Point(166, 67)
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.ReadOnly = true
        Me.MaskedTextBox21.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox21.TabIndex = 224
        Me.MaskedTextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox22.Location = New System.Drawing.Point(166, 79)
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.ReadOnly = true
        Me.MaskedTextBox22.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox22.TabIndex = 223
        Me.MaskedTextBox22.Text = " "
        Me.MaskedTextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox23.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox23.Location = New System.Drawing.Point(166, 34)
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.ReadOnly = true
        Me.MaskedTextBox23.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox23.TabIndex = 222
        Me.MaskedTextBox23.Text = " "
        Me.MaskedTextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox24.Location = New System.Drawing.Point(166, 46)
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.ReadOnly = true
        Me.MaskedTextBox24.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox24.TabIndex = 221
        Me.MaskedTextBox24.Text = " "
        Me.MaskedTextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox17.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox17.Location = New System.Drawing.Point(92, 281)
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.ReadOnly = true
        Me.MaskedTextBox17.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox17.TabIndex = 220
        Me.MaskedTextBox17.Text = " "
        Me.MaskedTextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox18.Location = New System.Drawing.Point(92, 293)
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.ReadOnly = true
        Me.MaskedTextBox18.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox18.TabIndex = 219
        Me.MaskedTextBox18.Text = " "
        Me.MaskedTextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox19.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox19.Location = New System.Drawing.Point(92, 248)
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.ReadOnly = true
        Me.MaskedTextBox19.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox19.TabIndex = 218
        Me.MaskedTextBox19.Text = " "
        Me.MaskedTextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox20.Location = New System.Drawing.Point(92, 260)
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.ReadOnly = true
        Me.MaskedTextBox20.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox20.TabIndex = 217
        Me.MaskedTextBox20.Text = " "
        Me.MaskedTextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox13.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox13.Location = New System.Drawing.Point(56, 172)
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.ReadOnly = true
        Me.MaskedTextBox13.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox13.TabIndex = 216
        Me.MaskedTextBox13.Text = " "
        Me.MaskedTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox14.Location = New System.Drawing.Point(56, 184)
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.ReadOnly = true
        Me.MaskedTextBox14.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox14.TabIndex = 215
        Me.MaskedTextBox14.Text = " "
        Me.MaskedTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox15.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox15.Location = New System.Drawing.Point(56, 142)
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.ReadOnly = true
        Me.MaskedTextBox15.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox15.TabIndex = 214
        Me.MaskedTextBox15.Text = " "
        Me.MaskedTextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox16.Location = New System.Drawing.Point(56, 154)
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.ReadOnly = true
        Me.MaskedTextBox16.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox16.TabIndex = 213
        Me.MaskedTextBox16.Text = " "
        Me.MaskedTextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox9.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox9.Location = New System.Drawing.Point(603, 281)
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.ReadOnly = true
        Me.MaskedTextBox9.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox9.TabIndex = 212
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox10.Location = New System.Drawing.Point(603, 293)
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.ReadOnly = true
        Me.MaskedTextBox10.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox10.TabIndex = 211
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox11.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox11.Location = New System.Drawing.Point(603, 248)
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.ReadOnly = true
        Me.MaskedTextBox11.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox11.TabIndex = 210
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox12.Location = New System.Drawing.Point(603, 260)
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.ReadOnly = true
        Me.MaskedTextBox12.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox12.TabIndex = 209
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox7.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox7.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox7.Location = New System.Drawing.Point(633, 172)
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.ReadOnly = true
        Me.MaskedTextBox7.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox7.TabIndex = 208
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox8.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox8.Location = New System.Drawing.Point(633, 184)
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.ReadOnly = true
        Me.MaskedTextBox8.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox8.TabIndex = 207
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox5.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox5.Location = New System.Drawing.Point(633, 142)
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.ReadOnly = true
        Me.MaskedTextBox5.Size = New System.Drawing.Size(285, 10)
        Me.MaskedTextBox5.TabIndex = 206
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox6.Location = New System.Drawing.Point(633, 154)
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.ReadOnly = true
        Me.MaskedTextBox6.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox6.TabIndex = 205
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox3.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MaskedTextBox3.Location = New System.Drawing.Point(528, 36)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.ReadOnly = true
        Me.MaskedTextBox3.Size = New System.Drawing.Size(283, 10)
        Me.MaskedTextBox3.TabIndex = 204
        Me.MaskedTextBox3.Text = " "
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox4.Location = New System.Drawing.Point(528, 46)
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.ReadOnly = true
        Me.MaskedTextBox4.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox4.TabIndex = 203
        Me.MaskedTextBox4.Text = " "
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox2.Location = New System.Drawing.Point(528, 69)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.ReadOnly = true
        Me.MaskedTextBox2.Size = New System.Drawing.Size(284, 10)
        Me.MaskedTextBox2.TabIndex = 202
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskedTextBox1.Location = New System.Drawing.Point(528, 80)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = true
        Me.MaskedTextBox1.Size = New System.Drawing.Size(285, 14)
        Me.MaskedTextBox1.TabIndex = 201
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DIAGYINYANG)
        Me.GroupBox4.Controls.Add(Me.DIAG2)
        Me.GroupBox4.Controls.Add(Me.DIAG)
        Me.GroupBox4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox4.Location = New System.Drawing.Point(15, 321)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(944, 185)
        Me.GroupBox4.TabIndex = 200
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = " Diagnóstico terapêutico oriental "
        '
        'DIAGYINYANG
        '
        Me.DIAGYINYANG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DIAGYINYANG.Location = New System.Drawing.Point(8, 133)
        Me.DIAGYINYANG.Multiline = true
        Me.DIAGYINYANG.Name = "DIAGYINYANG"
        Me.DIAGYINYANG.Size = New System.Drawing.Size(928, 46)
        Me.DIAGYINYANG.TabIndex = 2
        '
        'DIAG2
        '
        Me.DIAG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DIAG2.Location = New System.Drawing.Point(8, 78)
        Me.DIAG2.Multiline = true
        Me.DIAG2.Name = "DIAG2"
        Me.DIAG2.Size = New System.Drawing.Size(928, 53)
        Me.DIAG2.TabIndex = 1
        '
        'DIAG
        '
        Me.DIAG.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DIAG.Location = New System.Drawing.Point(8, 23)
        Me.DIAG.Multiline = true
        Me.DIAG.Name = "DIAG"
        Me.DIAG.Size = New System.Drawing.Size(928, 53)
        Me.DIAG.TabIndex = 0
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"),System.Drawing.Image)
        Me.PictureBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox7.Location = New System.Drawing.Point(319, -7)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(338, 340)
        Me.PictureBox7.TabIndex = 199
        Me.PictureBox7.TabStop = false
        '
        'QTabPage12
        '
        Me.QTabPage12.ButtonOrder = 1
        Me.QTabPage12.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage12.ColorScheme.TabPageBackground1.SetColor("VistaBlack", System.Drawing.Color.Transparent, False)
        Me.QTabPage12.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage12.ColorScheme.TabPageBackground2.SetColor("VistaBlack", System.Drawing.Color.Transparent, False)
        Me.QTabPage12.Controls.Add(Me.Panel5)
        Me.QTabPage12.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage12.Name = "QTabPage12"
        Me.QTabPage12.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage12.Size = New System.Drawing.Size(1009, 521)
        Me.QTabPage12.Text = "Objetivo"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.GroupBox12)
        Me.Panel5.Controls.Add(Me.GroupBox10)
        Me.Panel5.Controls.Add(Me.oyang)
        Me.Panel5.Controls.Add(Me.oyin)
        Me.Panel5.Controls.Add(Me.otamais)
        Me.Panel5.Controls.Add(Me.otamenos)
        Me.Panel5.Controls.Add(Me.opcmais)
        Me.Panel5.Controls.Add(Me.opcmenos)
        Me.Panel5.Controls.Add(Me.obmais)
        Me.Panel5.Controls.Add(Me.obmenos)
        Me.Panel5.Controls.Add(Me.ormais)
        Me.Panel5.Controls.Add(Me.ormenos)
        Me.Panel5.Controls.Add(Me.ovbmais)
        Me.Panel5.Controls.Add(Me.ovbmenos)
        Me.Panel5.Controls.Add(Me.ofmais)
        Me.Panel5.Controls.Add(Me.ofmenos)
        Me.Panel5.Controls.Add(Me.oigmais)
        Me.Panel5.Controls.Add(Me.oigmenos)
        Me.Panel5.Controls.Add(Me.opmais)
        Me.Panel5.Controls.Add(Me.opmenos)
        Me.Panel5.Controls.Add(Me.oemais)
        Me.Panel5.Controls.Add(Me.oemenos)
        Me.Panel5.Controls.Add(Me.obpmais)
        Me.Panel5.Controls.Add(Me.obpmenos)
        Me.Panel5.Controls.Add(Me.ocmais)
        Me.Panel5.Controls.Add(Me.ocmenos)
        Me.Panel5.Controls.Add(Me.oidmais)
        Me.Panel5.Controls.Add(Me.oidmenos)
        Me.Panel5.Controls.Add(Me.PictureBox9)
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(975, 519)
        Me.Panel5.TabIndex = 1
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label177)
        Me.GroupBox12.Controls.Add(Me.Label180)
        Me.GroupBox12.Location = New System.Drawing.Point(794, 184)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(165, 63)
        Me.GroupBox12.TabIndex = 249
        Me.GroupBox12.TabStop = false
        '
        'Label177
        '
        Me.Label177.AutoSize = true
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label177.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label177.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label177.Location = New System.Drawing.Point(7, 16)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(151, 16)
        Me.Label177.TabIndex = 190
        Me.Label177.Text = "+ = Excesso de yang"
        '
        'Label180
        '
        Me.Label180.AutoSize = true
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label180.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label180.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label180.Location = New System.Drawing.Point(7, 38)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(134, 16)
        Me.Label180.TabIndex = 191
        Me.Label180.Text = "- = Excesso de yin"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.objeyinyang)
        Me.GroupBox10.Controls.Add(Me.obje2)
        Me.GroupBox10.Controls.Add(Me.obje1)
        Me.GroupBox10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox10.Location = New System.Drawing.Point(15, 321)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(944, 185)
        Me.GroupBox10.TabIndex = 248
        Me.GroupBox10.TabStop = false
        Me.GroupBox10.Text = " Objetivo "
        '
        'objeyinyang
        '
        Me.objeyinyang.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.objeyinyang.Location = New System.Drawing.Point(8, 133)
        Me.objeyinyang.Multiline = true
        Me.objeyinyang.Name = "objeyinyang"
        Me.objeyinyang.Size = New System.Drawing.Size(928, 46)
        Me.objeyinyang.TabIndex = 2
        '
        'obje2
        '
        Me.obje2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.obje2.Location = New System.Drawing.Point(8, 78)
        Me.obje2.Multiline = true
        Me.obje2.Name = "obje2"
        Me.obje2.Size = New System.Drawing.Size(928, 53)
        Me.obje2.TabIndex = 1
        '
        'obje1
        '
        Me.obje1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.obje1.Location = New System.Drawing.Point(8, 23)
        Me.obje1.Multiline = true
        Me.obje1.Name = "obje1"
        Me.obje1.Size = New System.Drawing.Size(928, 53)
        Me.obje1.TabIndex = 0
        '
        'oyang
        '
        Me.oyang.BackColor = System.Drawing.Color.White
        Me.oyang.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oyang.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.oyang.ForeColor = System.Drawing.Color.Black
        Me.oyang.Location = New System.Drawing.Point(519, 112)
        Me.oyang.Name = "oyang"
        Me.oyang.ReadOnly = true
        Me.oyang.Size = New System.Drawing.Size(285, 15)
        Me.oyang.TabIndex = 275
        '
        'oyin
        '
        Me.oyin.BackColor = System.Drawing.Color.White
        Me.oyin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oyin.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.oyin.Location = New System.Drawing.Point(168, 209)
        Me.oyin.Name = "oyin"
        Me.oyin.ReadOnly = true
        Me.oyin.Size = New System.Drawing.Size(285, 20)
        Me.oyin.TabIndex = 274
        Me.oyin.Text = " "
        Me.oyin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'otamais
        '
        Me.otamais.BackColor = System.Drawing.Color.White
        Me.otamais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.otamais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.otamais.Location = New System.Drawing.Point(166, 67)
        Me.otamais.Name = "otamais"
        Me.otamais.ReadOnly = true
        Me.otamais.Size = New System.Drawing.Size(285, 10)
        Me.otamais.TabIndex = 273
        Me.otamais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'otamenos
        '
        Me.otamenos.BackColor = System.Drawing.Color.White
        Me.otamenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.otamenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.otamenos.Location = New System.Drawing.Point(166, 79)
        Me.otamenos.Name = "otamenos"
        Me.otamenos.ReadOnly = true
        Me.otamenos.Size = New System.Drawing.Size(285, 14)
        Me.otamenos.TabIndex = 272
        Me.otamenos.Text = " "
        Me.otamenos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'opcmais
        '
        Me.opcmais.BackColor = System.Drawing.Color.White
        Me.opcmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.opcmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.opcmais.Location = New System.Drawing.Point(166, 34)
        Me.opcmais.Name = "opcmais"
        Me.opcmais.ReadOnly = true
        Me.opcmais.Size = New System.Drawing.Size(285, 10)
        Me.opcmais.TabIndex = 271
        Me.opcmais.Text = " "
        Me.opcmais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'opcmenos
        '
        Me.opcmenos.BackColor = System.Drawing.Color.White
        Me.opcmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.opcmenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.opcmenos.Location = New System.Drawing.Point(166, 46)
        Me.opcmenos.Name = "opcmenos"
        Me.opcmenos.ReadOnly = true
        Me.opcmenos.Size = New System.Drawing.Size(285, 14)
        Me.opcmenos.TabIndex = 270
        Me.opcmenos.Text = " "
        Me.opcmenos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'obmais
        '
        Me.obmais.BackColor = System.Drawing.Color.White
        Me.obmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.obmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.obmais.Location = New System.Drawing.Point(92, 281)
        Me.obmais.Name = "obmais"
        Me.obmais.ReadOnly = true
        Me.obmais.Size = New System.Drawing.Size(285, 10)
        Me.obmais.TabIndex = 269
        Me.obmais.Text = " "
        Me.obmais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'obmenos
        '
        Me.obmenos.BackColor = System.Drawing.Color.White
        Me.obmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.obmenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.obmenos.Location = New System.Drawing.Point(92, 293)
        Me.obmenos.Name = "obmenos"
        Me.obmenos.ReadOnly = true
        Me.obmenos.Size = New System.Drawing.Size(285, 14)
        Me.obmenos.TabIndex = 268
        Me.obmenos.Text = " "
        Me.obmenos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ormais
        '
        Me.ormais.BackColor = System.Drawing.Color.White
        Me.ormais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ormais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.ormais.Location = New System.Drawing.Point(92, 248)
        Me.ormais.Name = "ormais"
        Me.ormais.ReadOnly = true
        Me.ormais.Size = New System.Drawing.Size(285, 10)
        Me.ormais.TabIndex = 267
        Me.ormais.Text = " "
        Me.ormais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ormenos
        '
        Me.ormenos.BackColor = System.Drawing.Color.White
        Me.ormenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ormenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ormenos.Location = New System.Drawing.Point(92, 260)
        Me.ormenos.Name = "ormenos"
        Me.ormenos.ReadOnly = true
        Me.ormenos.Size = New System.Drawing.Size(285, 14)
        Me.ormenos.TabIndex = 266
        Me.ormenos.Text = " "
        Me.ormenos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ovbmais
        '
        Me.ovbmais.BackColor = System.Drawing.Color.White
        Me.ovbmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ovbmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.ovbmais.Location = New System.Drawing.Point(56, 172)
        Me.ovbmais.Name = "ovbmais"
        Me.ovbmais.ReadOnly = true
        Me.ovbmais.Size = New System.Drawing.Size(285, 10)
        Me.ovbmais.TabIndex = 265
        Me.ovbmais.Text = " "
        Me.ovbmais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ovbmenos
        '
        Me.ovbmenos.BackColor = System.Drawing.Color.White
        Me.ovbmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ovbmenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ovbmenos.Location = New System.Drawing.Point(56, 184)
        Me.ovbmenos.Name = "ovbmenos"
        Me.ovbmenos.ReadOnly = true
        Me.ovbmenos.Size = New System.Drawing.Size(285, 14)
        Me.ovbmenos.TabIndex = 264
        Me.ovbmenos.Text = " "
        Me.ovbmenos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ofmais
        '
        Me.ofmais.BackColor = System.Drawing.Color.White
        Me.ofmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ofmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.ofmais.Location = New System.Drawing.Point(56, 142)
        Me.ofmais.Name = "ofmais"
        Me.ofmais.ReadOnly = true
        Me.ofmais.Size = New System.Drawing.Size(285, 10)
        Me.ofmais.TabIndex = 263
        Me.ofmais.Text = " "
        Me.ofmais.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ofmenos
        '
        Me.ofmenos.BackColor = System.Drawing.Color.White
        Me.ofmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ofmenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ofmenos.Location = New System.Drawing.Point(56, 154)
        Me.ofmenos.Name = "ofmenos"
        Me.ofmenos.ReadOnly = true
        Me.ofmenos.Size = New System.Drawing.Size(285, 14)
        Me.ofmenos.TabIndex = 262
        Me.ofmenos.Text = " "
        Me.ofmenos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'oigmais
        '
        Me.oigmais.BackColor = System.Drawing.Color.White
        Me.oigmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oigmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.oigmais.Location = New System.Drawing.Point(603, 281)
        Me.oigmais.Name = "oigmais"
        Me.oigmais.ReadOnly = true
        Me.oigmais.Size = New System.Drawing.Size(285, 10)
        Me.oigmais.TabIndex = 261
        '
        'oigmenos
        '
        Me.oigmenos.BackColor = System.Drawing.Color.White
        Me.oigmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oigmenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.oigmenos.Location = New System.Drawing.Point(603, 293)
        Me.oigmenos.Name = "oigmenos"
        Me.oigmenos.ReadOnly = true
        Me.oigmenos.Size = New System.Drawing.Size(285, 14)
        Me.oigmenos.TabIndex = 260
        '
        'opmais
        '
        Me.opmais.BackColor = System.Drawing.Color.White
        Me.opmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.opmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.opmais.Location = New System.Drawing.Point(603, 248)
        Me.opmais.Name = "opmais"
        Me.opmais.ReadOnly = true
        Me.opmais.Size = New System.Drawing.Size(285, 10)
        Me.opmais.TabIndex = 259
        '
        'opmenos
        '
        Me.opmenos.BackColor = System.Drawing.Color.White
        Me.opmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.opmenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.opmenos.Location = New System.Drawing.Point(603, 260)
        Me.opmenos.Name = "opmenos"
        Me.opmenos.ReadOnly = true
        Me.opmenos.Size = New System.Drawing.Size(285, 14)
        Me.opmenos.TabIndex = 258
        '
        'oemais
        '
        Me.oemais.BackColor = System.Drawing.Color.White
        Me.oemais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oemais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.oemais.ForeColor = System.Drawing.Color.Black
        Me.oemais.Location = New System.Drawing.Point(633, 172)
        Me.oemais.Name = "oemais"
        Me.oemais.ReadOnly = true
        Me.oemais.Size = New System.Drawing.Size(285, 10)
        Me.oemais.TabIndex = 257
        '
        'oemenos
        '
        Me.oemenos.BackColor = System.Drawing.Color.White
        Me.oemenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.oemenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.oemenos.ForeColor = System.Drawing.Color.Black
        Me.oemenos.Location = New System.Drawing.Point(633, 184)
        Me.oemenos.Name = "oemenos"
        Me.oemenos.ReadOnly = true
        Me.oemenos.Size = New System.Drawing.Size(285, 14)
        Me.oemenos.TabIndex = 256
        '
        'obpmais
        '
        Me.obpmais.BackColor = System.Drawing.Color.White
        Me.obpmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.obpmais.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.obpmais.Location = New System.Drawing.Point(633, 142)
        Me.obpmais.Name = "obpmais"
        Me.obpmais.ReadOnly = true
        Me.obpmais.Size = New System.Drawing.Size(285, 10)
        Me.obpmais.TabIndex = 255
        '
        'obpmenos
        '
        Me.obpmenos.BackColor = System.Drawing.Color.White
        Me.obpmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.obpmenos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.obpmenos.Location = New System.Drawing.Point(633, 154)
        Me.obpmenos.Name = "obpmenos"
        Me.obpmenos.ReadOnly = true
        Me.obpmenos.Size = New System.Drawing.Size(285, 14)
        Me.obpmenos.TabIndex = 254
        '
        'ocmais
        '
        Me.ocmais.BackColor = System.Drawing.Color.White
        Me.ocmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ocmais.Font = New System.Drawing.Font("Verdana", 6.0!)
    End Sub
    
End Class
End Namespace
