Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.CheckBox79.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox79.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox79.Location = New System.Drawing.Point(342, 392)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(239, 26)
        Me.CheckBox79.TabIndex = 257
        Me.CheckBox79.Text = "Região 7 com rachaduras"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        Me.CheckBox74.AutoSize = True
        Me.CheckBox74.Enabled = False
        Me.CheckBox74.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox74.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox74.Location = New System.Drawing.Point(342, 369)
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.Size = New System.Drawing.Size(157, 26)
        Me.CheckBox74.TabIndex = 256
        Me.CheckBox74.Text = "Região 7 pálida"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        Me.CheckBox75.AutoSize = True
        Me.CheckBox75.Enabled = False
        Me.CheckBox75.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox75.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox75.Location = New System.Drawing.Point(342, 346)
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.Size = New System.Drawing.Size(332, 26)
        Me.CheckBox75.TabIndex = 255
        Me.CheckBox75.Text = "Região 7 com pontos esbranquiçados"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        Me.CheckBox76.AutoSize = True
        Me.CheckBox76.Enabled = False
        Me.CheckBox76.FlatAppearance.BorderSize = 3
        Me.CheckBox76.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox76.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox76.Location = New System.Drawing.Point(342, 323)
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.Size = New System.Drawing.Size(304, 26)
        Me.CheckBox76.TabIndex = 254
        Me.CheckBox76.Text = "Região 7 com edema ou vermelha"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        Me.CheckBox71.AutoSize = True
        Me.CheckBox71.Enabled = False
        Me.CheckBox71.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox71.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox71.Location = New System.Drawing.Point(342, 300)
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.Size = New System.Drawing.Size(188, 26)
        Me.CheckBox71.TabIndex = 253
        Me.CheckBox71.Text = "Região 6 ressecada"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        Me.CheckBox72.AutoSize = True
        Me.CheckBox72.Enabled = False
        Me.CheckBox72.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox72.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox72.Location = New System.Drawing.Point(342, 277)
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.Size = New System.Drawing.Size(239, 26)
        Me.CheckBox72.TabIndex = 252
        Me.CheckBox72.Text = "Região 6 com rachaduras"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        Me.CheckBox73.AutoSize = True
        Me.CheckBox73.Enabled = False
        Me.CheckBox73.FlatAppearance.BorderSize = 3
        Me.CheckBox73.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox73.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox73.Location = New System.Drawing.Point(342, 254)
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.Size = New System.Drawing.Size(157, 26)
        Me.CheckBox73.TabIndex = 251
        Me.CheckBox73.Text = "Região 6 pálida"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        Me.CheckBox68.AutoSize = True
        Me.CheckBox68.Enabled = False
        Me.CheckBox68.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox68.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox68.Location = New System.Drawing.Point(342, 231)
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.Size = New System.Drawing.Size(332, 26)
        Me.CheckBox68.TabIndex = 250
        Me.CheckBox68.Text = "Região 6 com pontos esbranquiçados"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        Me.CheckBox69.AutoSize = True
        Me.CheckBox69.Enabled = False
        Me.CheckBox69.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox69.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox69.Location = New System.Drawing.Point(342, 208)
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.Size = New System.Drawing.Size(304, 26)
        Me.CheckBox69.TabIndex = 249
        Me.CheckBox69.Text = "Região 6 com edema ou vermelha"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        Me.CheckBox70.AutoSize = True
        Me.CheckBox70.FlatAppearance.BorderSize = 3
        Me.CheckBox70.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox70.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox70.Location = New System.Drawing.Point(342, 95)
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.Size = New System.Drawing.Size(272, 26)
        Me.CheckBox70.TabIndex = 248
        Me.CheckBox70.Text = "Região 2 com rugas ou sulcos"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        Me.CheckBox65.AutoSize = True
        Me.CheckBox65.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox65.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox65.Location = New System.Drawing.Point(342, 72)
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.Size = New System.Drawing.Size(304, 26)
        Me.CheckBox65.TabIndex = 247
        Me.CheckBox65.Text = "Região 2 com edema ou vermelha"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        Me.CheckBox66.AutoSize = True
        Me.CheckBox66.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox66.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox66.Location = New System.Drawing.Point(342, 49)
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.Size = New System.Drawing.Size(161, 26)
        Me.CheckBox66.TabIndex = 246
        Me.CheckBox66.Text = "Região 1 escura"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        Me.CheckBox67.AutoSize = True
        Me.CheckBox67.FlatAppearance.BorderSize = 3
        Me.CheckBox67.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox67.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox67.Location = New System.Drawing.Point(342, 26)
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.Size = New System.Drawing.Size(199, 26)
        Me.CheckBox67.TabIndex = 245
        Me.CheckBox67.Text = "Região 1 com edema"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label236)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 521)
        Me.GroupBox1.TabIndex = 244
        Me.GroupBox1.TabStop = False
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Blue
        Me.Label236.Location = New System.Drawing.Point(143, 74)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(98, 31)
        Me.Label236.TabIndex = 428
        Me.Label236.Text = "DEMO"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(6, 479)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 31)
        Me.Label1.TabIndex = 343
        Me.Label1.Text = "Região 11 - Órgãos sexuais, rins e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    sistema nervoso a" & _
            "utônomo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(6, 461)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(235, 15)
        Me.Label2.TabIndex = 342
        Me.Label2.Text = "Região 10 ""Asas do nariz"" - Pulmão"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(6, 443)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 15)
        Me.Label3.TabIndex = 341
        Me.Label3.Text = "Região 9 - Coração"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(6, 427)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 15)
        Me.Label4.TabIndex = 340
        Me.Label4.Text = "Região 8 - Pulmão"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(6, 409)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 15)
        Me.Label5.TabIndex = 339
        Me.Label5.Text = "Região 7 - Intestino grosso"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(6, 391)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 15)
        Me.Label6.TabIndex = 338
        Me.Label6.Text = "Região 6 - Estômago"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(6, 373)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(313, 15)
        Me.Label7.TabIndex = 337
        Me.Label7.Text = "Região 5 - Metabolismo dos hormônios sexuais"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(6, 355)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 15)
        Me.Label8.TabIndex = 336
        Me.Label8.Text = "Região 4 - Supra renal"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(6, 337)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(198, 15)
        Me.Label9.TabIndex = 335
        Me.Label9.Text = "Região 3 - Desgaste orgânico"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(6, 319)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 15)
        Me.Label11.TabIndex = 334
        Me.Label11.Text = "Região 2 - Fígado"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(6, 301)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 15)
        Me.Label12.TabIndex = 333
        Me.Label12.Text = "Região 1 - Rins"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = Global.FENLALOR.My.Resources.Resources.face
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(9, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(237, 283)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 332
        Me.PictureBox1.TabStop = False
        '
        'QTabPage4
        '
        Me.QTabPage4.ButtonOrder = 3
        Me.QTabPage4.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.Controls.Add(Me.fundu3)
        Me.QTabPage4.Location = New System.Drawing.Point(0, 51)
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("4e8a41af-911f-4441-a186-6c303ab98c11")
        Me.QTabPage4.Size = New System.Drawing.Size(1017, 547)
        Me.QTabPage4.Text = "Palpação"
        '
        'fundu3
        '
        Me.fundu3.Controls.Add(Me.Label165)
        Me.fundu3.Controls.Add(Me.QTabControl1)
        Me.fundu3.Location = New System.Drawing.Point(0, 0)
        Me.fundu3.Name = "fundu3"
        Me.fundu3.Size = New System.Drawing.Size(1013, 548)
        Me.fundu3.TabIndex = 1
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Blue
        Me.Label165.Location = New System.Drawing.Point(77, 76)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(98, 31)
        Me.Label165.TabIndex = 428
        Me.Label165.Text = "DEMO"
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.QTabPage8
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground2.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBorder.SetColor("VistaBlack", System.Drawing.Color.Red, False)
        Me.QTabControl1.ColorScheme.TabButtonHotBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(78, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabButtonHotBackground2.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(142, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabButtonHotBorder.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(157, Byte), Integer), CType(CType(169, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabControlBackground1.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabControl1.ColorScheme.TabControlBackground2.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabControl1.Controls.Add(Me.QTabPage8)
        Me.QTabControl1.Controls.Add(Me.QTabPage9)
        Me.QTabControl1.Controls.Add(Me.QTabPage10)
        Me.QTabControl1.Location = New System.Drawing.Point(217, 6)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl1.Size = New System.Drawing.Size(542, 536)
        Me.QTabControl1.TabIndex = 1
        Me.QTabControl1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = CType(14, Qios.DevSuite.Components.QTabStripSizeBehaviors)
        Me.QTabControl1.Text = "QTabControl1"
        Me.QTabControl1.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage8
        '
        Me.QTabPage8.ButtonOrder = 0
        Me.QTabPage8.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage8.ColorScheme.TabPageBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QTabPage8.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage8.ColorScheme.TabPageBackground2.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabPage8.Controls.Add(Me.Panel1)
        Me.QTabPage8.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QTabPage8.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage8.Name = "QTabPage8"
        Me.QTabPage8.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage8.Size = New System.Drawing.Size(542, 509)
        Me.QTabPage8.Text = "Pontos de alarme (Xi)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button38)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel47)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel48)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel49)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel50)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel51)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel52)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel53)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel54)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel55)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel56)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel57)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel58)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel59)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(540, 507)
        Me.Panel1.TabIndex = 0
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label85.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(180, 13)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(182, 20)
        Me.Label85.TabIndex = 181
        Me.Label85.Text = "Pontos de alarme (Xi)"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Tomato
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.Enabled = False
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button28.Location = New System.Drawing.Point(429, 464)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(61, 26)
        Me.Button28.TabIndex = 180
        Me.Button28.Text = "Limpar"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Tomato
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.Enabled = False
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(429, 429)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(61, 26)
        Me.Button29.TabIndex = 179
        Me.Button29.Text = "Limpar"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Tomato
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.Enabled = False
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button30.Location = New System.Drawing.Point(429, 393)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(61, 26)
        Me.Button30.TabIndex = 178
        Me.Button30.Text = "Limpar"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Tomato
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.Enabled = False
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(429, 359)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(61, 26)
        Me.Button31.TabIndex = 177
        Me.Button31.Text = "Limpar"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Tomato
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.Enabled = False
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(429, 324)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(61, 26)
        Me.Button32.TabIndex = 176
        Me.Button32.Text = "Limpar"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Tomato
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.Enabled = False
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button33.Location = New System.Drawing.Point(429, 288)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(61, 26)
        Me.Button33.TabIndex = 175
        Me.Button33.Text = "Limpar"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Tomato
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.Enabled = False
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button34.Location = New System.Drawing.Point(429, 251)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(61, 26)
        Me.Button34.TabIndex = 174
        Me.Button34.Text = "Limpar"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Tomato
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.Enabled = False
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button35.Location = New System.Drawing.Point(429, 216)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(61, 26)
        Me.Button35.TabIndex = 173
        Me.Button35.Text = "Limpar"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Tomato
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button36.Location = New System.Drawing.Point(429, 184)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(61, 26)
        Me.Button36.TabIndex = 172
        Me.Button36.Text = "Limpar"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Tomato
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button37.Location = New System.Drawing.Point(429, 150)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(61, 26)
        Me.Button37.TabIndex = 171
        Me.Button37.Text = "Limpar"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Tomato
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(429, 114)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(61, 26)
        Me.Button38.TabIndex = 170
        Me.Button38.Text = "Limpar"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Tomato
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button39.Location = New System.Drawing.Point(429, 79)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(61, 26)
        Me.Button39.TabIndex = 169
        Me.Button39.Text = "Limpar"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel47.ColumnCount = 3
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel47.Controls.Add(Me.Label70, 2, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label71, 1, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label72, 0, 0)
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(50, 36)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 1
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel47.TabIndex = 156
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label70.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(281, 3)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(86, 32)
        Me.Label70.TabIndex = 18
        Me.Label70.Text = "Profundo"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(175, 3)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(94, 32)
        Me.Label71.TabIndex = 17
        Me.Label71.Text = "Superficial"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(6, 3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(83, 32)
        Me.Label72.TabIndex = 16
        Me.Label72.Text = "Zang Fu"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel48
        '
        Me.TableLayoutPanel48.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel48.ColumnCount = 4
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel48.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel48.Controls.Add(Me.RadioButton86, 2, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label73, 0, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.RadioButton87, 3, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.LinkLabel32, 1, 0)
        Me.TableLayoutPanel48.Location = New System.Drawing.Point(50, 71)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        Me.TableLayoutPanel48.RowCount = 1
        Me.TableLayoutPanel48.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel48.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel48.TabIndex = 157
        '
        'RadioButton86
        '
        Me.RadioButton86.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton86.Location = New System.Drawing.Point(174, 6)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton86.TabIndex = 15
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(6, 3)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(93, 29)
        Me.Label73.TabIndex = 17
        Me.Label73.Text = "Pulmão"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton87
        '
        Me.RadioButton87.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton87.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton87.TabIndex = 16
        Me.RadioButton87.TabStop = True
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'LinkLabel32
        '
        Me.LinkLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel32.Location = New System.Drawing.Point(109, 3)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel32.TabIndex = 40
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "P6"
        Me.LinkLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel49.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel49.ColumnCount = 4
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel49.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel49.Controls.Add(Me.RadioButton88, 2, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.Label74, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.RadioButton89, 3, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.LinkLabel33, 1, 0)
        Me.TableLayoutPanel49.Location = New System.Drawing.Point(50, 106)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        Me.TableLayoutPanel49.RowCount = 1
        Me.TableLayoutPanel49.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel49.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel49.TabIndex = 158
        '
        'RadioButton88
        '
        Me.RadioButton88.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton88.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton88.TabIndex = 17
        Me.RadioButton88.TabStop = True
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(6, 3)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(93, 29)
        Me.Label74.TabIndex = 17
        Me.Label74.Text = "Pericárdio"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton89
        '
        Me.RadioButton89.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton89.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton89.TabIndex = 18
        Me.RadioButton89.TabStop = True
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'LinkLabel33
        '
        Me.LinkLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel33.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel33.TabIndex = 41
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "PC4"
        Me.LinkLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel50
        '
        Me.TableLayoutPanel50.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel50.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel50.ColumnCount = 4
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel50.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel50.Controls.Add(Me.RadioButton90, 2, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.Label75, 0, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.RadioButton91, 3, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.LinkLabel34, 1, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel68, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel60, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel61, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel62, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel63, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel64, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel65, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel66, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel67, 0, 3)
        Me.TableLayoutPanel50.Location = New System.Drawing.Point(50, 141)
        Me.TableLayoutPanel50.Name = "TableLayoutPanel50"
        Me.TableLayoutPanel50.RowCount = 4
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel50.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel50.TabIndex = 159
        '
        'RadioButton90
        '
        Me.RadioButton90.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton90.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton90.TabIndex = 19
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label75.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(6, 3)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(93, 29)
        Me.Label75.TabIndex = 17
        Me.Label75.Text = "Coração"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton91
        '
        Me.RadioButton91.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton91.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton91.TabIndex = 20
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'LinkLabel34
        '
        Me.LinkLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel34.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel34.TabIndex = 42
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "C6"
        Me.LinkLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel68
        '
        Me.TableLayoutPanel68.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel68.ColumnCount = 4
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel68.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel68.Controls.Add(Me.RadioButton126, 2, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.Label95, 0, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.RadioButton127, 3, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.LinkLabel21, 1, 0)
        Me.TableLayoutPanel68.Location = New System.Drawing.Point(6, 64)
        Me.TableLayoutPanel68.Name = "TableLayoutPanel68"
        Me.TableLayoutPanel68.RowCount = 1
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel68.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel68.Size = New System.Drawing.Size(95, 37)
        Me.TableLayoutPanel68.TabIndex = 134
        '
        'RadioButton126
        '
        Me.RadioButton126.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton126.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton126.Name = "RadioButton126"
        Me.RadioButton126.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton126.TabIndex = 15
        Me.RadioButton126.TabStop = True
        Me.RadioButton126.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label95.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(6, 3)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(93, 32)
        Me.Label95.TabIndex = 17
        Me.Label95.Text = "Baço Pâncreas"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton127
        '
        Me.RadioButton127.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton127.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton127.Name = "RadioButton127"
        Me.RadioButton127.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton127.TabIndex = 16
        Me.RadioButton127.TabStop = True
        Me.RadioButton127.UseVisualStyleBackColor = True
        '
        'LinkLabel21
        '
        Me.LinkLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel21.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub

End Class
End Namespace
