Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        '
        'QTabPage24
        '
        Me.QTabPage24.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QTabPage24.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage24.Name = "QTabPage24"
        Me.QTabPage24.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage24.Size = New System.Drawing.Size(542, 509)
        Me.QTabPage24.Text = "Cor"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.Label168)
        Me.Panel17.Controls.Add(Me.CheckBox62)
        Me.Panel17.Controls.Add(Me.CheckBox34)
        Me.Panel17.Controls.Add(Me.CheckBox35)
        Me.Panel17.Controls.Add(Me.CheckBox30)
        Me.Panel17.Controls.Add(Me.CheckBox31)
        Me.Panel17.Controls.Add(Me.CheckBox32)
        Me.Panel17.Controls.Add(Me.CheckBox33)
        Me.Panel17.Controls.Add(Me.CheckBox26)
        Me.Panel17.Controls.Add(Me.CheckBox27)
        Me.Panel17.Controls.Add(Me.CheckBox28)
        Me.Panel17.Controls.Add(Me.CheckBox29)
        Me.Panel17.Controls.Add(Me.CheckBox22)
        Me.Panel17.Controls.Add(Me.CheckBox23)
        Me.Panel17.Controls.Add(Me.CheckBox24)
        Me.Panel17.Controls.Add(Me.CheckBox25)
        Me.Panel17.Controls.Add(Me.CheckBox20)
        Me.Panel17.Controls.Add(Me.CheckBox21)
        Me.Panel17.Controls.Add(Me.CheckBox3)
        Me.Panel17.Controls.Add(Me.CheckBox4)
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(540, 507)
        Me.Panel17.TabIndex = 0
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(327, 159)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(98, 31)
        Me.Label168.TabIndex = 428
        Me.Label168.Text = "DEMO"
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Enabled = False
        Me.CheckBox62.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox62.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox62.Location = New System.Drawing.Point(5, 225)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(275, 26)
        Me.CheckBox62.TabIndex = 220
        Me.CheckBox62.Text = "Tumefação na ponta da língua"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Enabled = False
        Me.CheckBox34.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox34.Location = New System.Drawing.Point(5, 268)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(346, 26)
        Me.CheckBox34.TabIndex = 223
        Me.CheckBox34.Text = "Região do pulmão arroxeado ou pálido"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Enabled = False
        Me.CheckBox35.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox35.Location = New System.Drawing.Point(5, 159)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(257, 26)
        Me.CheckBox35.TabIndex = 222
        Me.CheckBox35.Text = "Região do pulmão vermelha"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Enabled = False
        Me.CheckBox30.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox30.Location = New System.Drawing.Point(5, 401)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(288, 26)
        Me.CheckBox30.TabIndex = 233
        Me.CheckBox30.Text = "Laterais da língua roxo-azulada"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Enabled = False
        Me.CheckBox31.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox31.Location = New System.Drawing.Point(5, 247)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(277, 26)
        Me.CheckBox31.TabIndex = 226
        Me.CheckBox31.Text = "Centro da língua roxo-azulada"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Enabled = False
        Me.CheckBox32.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox32.Location = New System.Drawing.Point(5, 136)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(268, 26)
        Me.CheckBox32.TabIndex = 219
        Me.CheckBox32.Text = "Ponta da língua roxo-azulada"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        Me.CheckBox33.AutoSize = True
        Me.CheckBox33.Enabled = False
        Me.CheckBox33.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox33.Location = New System.Drawing.Point(5, 290)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(396, 26)
        Me.CheckBox33.TabIndex = 221
        Me.CheckBox33.Text = "Espículas entre a ponta e ou centro da língua"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Enabled = False
        Me.CheckBox26.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox26.Location = New System.Drawing.Point(5, 379)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(420, 26)
        Me.CheckBox26.TabIndex = 232
        Me.CheckBox26.Text = "Laterais da língua com cor ou pontos vermelhos"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Enabled = False
        Me.CheckBox27.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox27.Location = New System.Drawing.Point(5, 357)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(329, 26)
        Me.CheckBox27.TabIndex = 231
        Me.CheckBox27.Text = "Raiz da língua com mácula vermelha"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Enabled = False
        Me.CheckBox28.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox28.Location = New System.Drawing.Point(5, 335)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(438, 26)
        Me.CheckBox28.TabIndex = 230
        Me.CheckBox28.Text = "Raiz da língua com pontos vermelhos sem saburra"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Enabled = False
        Me.CheckBox29.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox29.Location = New System.Drawing.Point(5, 313)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(487, 26)
        Me.CheckBox29.TabIndex = 229
        Me.CheckBox29.Text = "Raiz da língua com pontos vermelhos e saburra amarela"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Enabled = False
        Me.CheckBox22.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox22.Location = New System.Drawing.Point(5, 181)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(257, 26)
        Me.CheckBox22.TabIndex = 228
        Me.CheckBox22.Text = "Raiz da língua roxo-azulada"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Enabled = False
        Me.CheckBox23.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox23.Location = New System.Drawing.Point(5, 71)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(226, 26)
        Me.CheckBox23.TabIndex = 227
        Me.CheckBox23.Text = "Raiz da língua vermelha"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Enabled = False
        Me.CheckBox24.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox24.Location = New System.Drawing.Point(5, 114)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(255, 26)
        Me.CheckBox24.TabIndex = 225
        Me.CheckBox24.Text = "Centro da língua arroxeado"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Enabled = False
        Me.CheckBox25.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox25.Location = New System.Drawing.Point(5, 203)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(246, 26)
        Me.CheckBox25.TabIndex = 224
        Me.CheckBox25.Text = "Centro da língua vermelho"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Enabled = False
        Me.CheckBox20.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox20.Location = New System.Drawing.Point(5, 92)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(246, 26)
        Me.CheckBox20.TabIndex = 218
        Me.CheckBox20.Text = "Ponta da língua arroxeada"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox21.Location = New System.Drawing.Point(5, 49)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(237, 26)
        Me.CheckBox21.TabIndex = 217
        Me.CheckBox21.Text = "Ponta da língua vermelha"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox3.Location = New System.Drawing.Point(5, 27)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(136, 26)
        Me.CheckBox3.TabIndex = 216
        Me.CheckBox3.Text = "Pálida e seca"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox4.Location = New System.Drawing.Point(5, 5)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(150, 26)
        Me.CheckBox4.TabIndex = 215
        Me.CheckBox4.Text = "Pálida e úmida"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'QTabPage25
        '
        Me.QTabPage25.ButtonOrder = 1
        Me.QTabPage25.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage25.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage25.Controls.Add(Me.Panel18)
        Me.QTabPage25.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage25.Name = "QTabPage25"
        Me.QTabPage25.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage25.Size = New System.Drawing.Size(542, 509)
        Me.QTabPage25.Text = "Saburra"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Controls.Add(Me.CheckBox36)
        Me.Panel18.Controls.Add(Me.CheckBox37)
        Me.Panel18.Controls.Add(Me.CheckBox39)
        Me.Panel18.Controls.Add(Me.CheckBox40)
        Me.Panel18.Controls.Add(Me.CheckBox41)
        Me.Panel18.Controls.Add(Me.CheckBox46)
        Me.Panel18.Controls.Add(Me.CheckBox47)
        Me.Panel18.Controls.Add(Me.CheckBox48)
        Me.Panel18.Controls.Add(Me.CheckBox49)
        Me.Panel18.Controls.Add(Me.CheckBox50)
        Me.Panel18.Controls.Add(Me.CheckBox51)
        Me.Panel18.Controls.Add(Me.CheckBox52)
        Me.Panel18.Controls.Add(Me.CheckBox53)
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(540, 507)
        Me.Panel18.TabIndex = 1
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Enabled = False
        Me.CheckBox36.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox36.Location = New System.Drawing.Point(5, 82)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(264, 26)
        Me.CheckBox36.TabIndex = 234
        Me.CheckBox36.Text = "Saburra amarela ou marrom"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Enabled = False
        Me.CheckBox37.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox37.Location = New System.Drawing.Point(5, 157)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(322, 26)
        Me.CheckBox37.TabIndex = 233
        Me.CheckBox37.Text = "Saburra branca, espessa e pegajosa"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Enabled = False
        Me.CheckBox39.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox39.Location = New System.Drawing.Point(5, 257)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(315, 26)
        Me.CheckBox39.TabIndex = 237
        Me.CheckBox39.Text = "Saburra negra, seca e com fissuras"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Enabled = False
        Me.CheckBox40.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox40.Location = New System.Drawing.Point(5, 207)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(350, 26)
        Me.CheckBox40.TabIndex = 231
        Me.CheckBox40.Text = "Língua descascada, sem saburra e seca"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Enabled = False
        Me.CheckBox41.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox41.Location = New System.Drawing.Point(5, 132)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(309, 26)
        Me.CheckBox41.TabIndex = 232
        Me.CheckBox41.Text = "Saburra bolorentas ou gordurosas"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        Me.CheckBox46.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox46.Enabled = False
        Me.CheckBox46.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox46.Location = New System.Drawing.Point(5, 312)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(446, 48)
        Me.CheckBox46.TabIndex = 239
        Me.CheckBox46.Text = "Saburra metade branca, metade amarela (longitudinalmente)"
        Me.CheckBox46.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Enabled = False
        Me.CheckBox47.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox47.Location = New System.Drawing.Point(5, 282)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(333, 26)
        Me.CheckBox47.TabIndex = 238
        Me.CheckBox47.Text = "Saburra negra e gordurosa no centro"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Enabled = False
        Me.CheckBox48.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox48.Location = New System.Drawing.Point(5, 232)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(405, 26)
        Me.CheckBox48.TabIndex = 236
        Me.CheckBox48.Text = "Saburra negra no centro e branca nas laterais"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox49.Location = New System.Drawing.Point(5, 5)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(143, 26)
        Me.CheckBox49.TabIndex = 235
        Me.CheckBox49.Text = "Saburra cinza"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox50.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox50.Location = New System.Drawing.Point(5, 30)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(223, 26)
        Me.CheckBox50.TabIndex = 230
        Me.CheckBox50.Text = "Saburra seca e amarela"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox51.Location = New System.Drawing.Point(5, 56)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(245, 26)
        Me.CheckBox51.TabIndex = 229
        Me.CheckBox51.Text = "Saburra espessa no centro"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Enabled = False
        Me.CheckBox52.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox52.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox52.Location = New System.Drawing.Point(5, 107)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(267, 26)
        Me.CheckBox52.TabIndex = 228
        Me.CheckBox52.Text = "Saburra mais espessa na raiz"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        Me.CheckBox53.AutoSize = True
        Me.CheckBox53.Enabled = False
        Me.CheckBox53.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox53.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox53.Location = New System.Drawing.Point(5, 182)
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.Size = New System.Drawing.Size(278, 26)
        Me.CheckBox53.TabIndex = 227
        Me.CheckBox53.Text = "Saburra irregular (geográfica)"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'QTabPage26
        '
        Me.QTabPage26.ButtonOrder = 2
        Me.QTabPage26.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage26.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage26.Controls.Add(Me.Panel19)
        Me.QTabPage26.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage26.Name = "QTabPage26"
        Me.QTabPage26.PersistGuid = New System.Guid("2470f6b5-750e-47db-8f8a-2bf39b1e0603")
        Me.QTabPage26.Size = New System.Drawing.Size(542, 509)
        Me.QTabPage26.Text = "Formato"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.Controls.Add(Me.Label167)
        Me.Panel19.Controls.Add(Me.CheckBox63)
        Me.Panel19.Controls.Add(Me.CheckBox64)
        Me.Panel19.Controls.Add(Me.CheckBox38)
        Me.Panel19.Controls.Add(Me.CheckBox42)
        Me.Panel19.Controls.Add(Me.CheckBox43)
        Me.Panel19.Controls.Add(Me.CheckBox44)
        Me.Panel19.Controls.Add(Me.CheckBox45)
        Me.Panel19.Controls.Add(Me.CheckBox54)
        Me.Panel19.Controls.Add(Me.CheckBox55)
        Me.Panel19.Controls.Add(Me.CheckBox56)
        Me.Panel19.Controls.Add(Me.CheckBox57)
        Me.Panel19.Controls.Add(Me.CheckBox58)
        Me.Panel19.Controls.Add(Me.CheckBox59)
        Me.Panel19.Controls.Add(Me.CheckBox60)
        Me.Panel19.Controls.Add(Me.CheckBox61)
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(540, 507)
        Me.Panel19.TabIndex = 1
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Blue
        Me.Label167.Location = New System.Drawing.Point(407, 129)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(98, 31)
        Me.Label167.TabIndex = 428
        Me.Label167.Text = "DEMO"
        '
        'CheckBox63
        '
        Me.CheckBox63.AutoSize = True
        Me.CheckBox63.Enabled = False
        Me.CheckBox63.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox63.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox63.Location = New System.Drawing.Point(5, 357)
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.Size = New System.Drawing.Size(190, 26)
        Me.CheckBox63.TabIndex = 266
        Me.CheckBox63.Text = "Coberta por feridas"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        Me.CheckBox64.AutoSize = True
        Me.CheckBox64.Enabled = False
        Me.CheckBox64.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox64.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox64.Location = New System.Drawing.Point(5, 331)
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.Size = New System.Drawing.Size(307, 26)
        Me.CheckBox64.TabIndex = 265
        Me.CheckBox64.Text = "Úlceras abaixo do corpo da língua"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Enabled = False
        Me.CheckBox38.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox38.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox38.Location = New System.Drawing.Point(5, 129)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(139, 26)
        Me.CheckBox38.TabIndex = 259
        Me.CheckBox38.Text = "Língua rígida"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        Me.CheckBox42.AutoSize = True
        Me.CheckBox42.Enabled = False
        Me.CheckBox42.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox42.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox42.Location = New System.Drawing.Point(5, 154)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(184, 26)
        Me.CheckBox42.TabIndex = 258
        Me.CheckBox42.Text = "Lateral aumentada"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        Me.CheckBox43.AutoSize = True
        Me.CheckBox43.Enabled = False
        Me.CheckBox43.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox43.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox43.Location = New System.Drawing.Point(5, 254)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(230, 26)
        Me.CheckBox43.TabIndex = 262
        Me.CheckBox43.Text = "Língua longa e vermelha"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        Me.CheckBox44.AutoSize = True
        Me.CheckBox44.Enabled = False
        Me.CheckBox44.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox44.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox44.Location = New System.Drawing.Point(5, 104)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(154, 26)
        Me.CheckBox44.TabIndex = 256
        Me.CheckBox44.Text = "Língua trêmula"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Enabled = False
        Me.CheckBox45.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox45.Location = New System.Drawing.Point(5, 280)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(271, 26)
        Me.CheckBox45.TabIndex = 257
        Me.CheckBox45.Text = "Língua com marcas de dentes"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        Me.CheckBox54.AutoSize = True
        Me.CheckBox54.Enabled = False
        Me.CheckBox54.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox54.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox54.Location = New System.Drawing.Point(5, 305)
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.Size = New System.Drawing.Size(162, 26)
        Me.CheckBox54.TabIndex = 264
        Me.CheckBox54.Text = "Língua ulcerada"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Enabled = False
        Me.CheckBox55.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox55.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox55.Location = New System.Drawing.Point(5, 55)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(163, 26)
        Me.CheckBox55.TabIndex = 263
        Me.CheckBox55.Text = "Língua enrolada"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Enabled = False
        Me.CheckBox56.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox56.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox56.Location = New System.Drawing.Point(5, 229)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(440, 26)
        Me.CheckBox56.TabIndex = 261
        Me.CheckBox56.Text = "Língua aumentada e vermelha de aparência fresca"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Enabled = False
        Me.CheckBox57.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox57.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox57.Location = New System.Drawing.Point(5, 204)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(250, 26)
        Me.CheckBox57.TabIndex = 260
        Me.CheckBox57.Text = "Língua aumentada e pálida"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Enabled = False
        Me.CheckBox58.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox58.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox58.Location = New System.Drawing.Point(5, 80)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(162, 26)
        Me.CheckBox58.TabIndex = 255
        Me.CheckBox58.Text = "Língua desviada"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Enabled = False
        Me.CheckBox59.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox59.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox59.Location = New System.Drawing.Point(5, 179)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(273, 26)
        Me.CheckBox59.TabIndex = 254
        Me.CheckBox59.Text = "Fissuras na área do estômago"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        Me.CheckBox60.AutoSize = True
        Me.CheckBox60.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox60.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox60.Location = New System.Drawing.Point(5, 30)
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.Size = New System.Drawing.Size(193, 26)
        Me.CheckBox60.TabIndex = 253
        Me.CheckBox60.Text = "Fissuras irregulares"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox61.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox61.Location = New System.Drawing.Point(5, 5)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(193, 26)
        Me.CheckBox61.TabIndex = 252
        Me.CheckBox61.Text = "Fissuras horizontais"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        Me.PictureBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox8.Location = New System.Drawing.Point(12, 233)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(401, 302)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 217
        Me.PictureBox8.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox3.Location = New System.Drawing.Point(71, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(283, 228)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 218
        Me.PictureBox3.TabStop = False
        '
        'QTabPage3
        '
        Me.QTabPage3.ButtonOrder = 2
        Me.QTabPage3.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.Controls.Add(Me.fundu2)
        Me.QTabPage3.Location = New System.Drawing.Point(0, 51)
        Me.QTabPage3.Name = "QTabPage3"
        Me.QTabPage3.PersistGuid = New System.Guid("9c3e5a41-6b2d-4f87-a1d9-3e70c8b45f12")
        Me.QTabPage3.Size = New System.Drawing.Size(1017, 547)
        Me.QTabPage3.Text = "Fisiognomonia"
        '
        'fundu2
        '
        Me.fundu2.BackColor = System.Drawing.Color.White
        Me.fundu2.Controls.Add(Me.Label166)
        Me.fundu2.Controls.Add(Me.CheckBox256)
        Me.fundu2.Controls.Add(Me.CheckBox255)
        Me.fundu2.Controls.Add(Me.CheckBox254)
        Me.fundu2.Controls.Add(Me.CheckBox253)
        Me.fundu2.Controls.Add(Me.CheckBox85)
        Me.fundu2.Controls.Add(Me.CheckBox86)
        Me.fundu2.Controls.Add(Me.CheckBox80)
        Me.fundu2.Controls.Add(Me.CheckBox81)
        Me.fundu2.Controls.Add(Me.CheckBox82)
        Me.fundu2.Controls.Add(Me.CheckBox83)
        Me.fundu2.Controls.Add(Me.CheckBox84)
        Me.fundu2.Controls.Add(Me.CheckBox77)
        Me.fundu2.Controls.Add(Me.CheckBox78)
        Me.fundu2.Controls.Add(Me.CheckBox79)
        Me.fundu2.Controls.Add(Me.CheckBox74)
        Me.fundu2.Controls.Add(Me.CheckBox75)
        Me.fundu2.Controls.Add(Me.CheckBox76)
        Me.fundu2.Controls.Add(Me.CheckBox71)
        Me.fundu2.Controls.Add(Me.CheckBox72)
        Me.fundu2.Controls.Add(Me.CheckBox73)
        Me.fundu2.Controls.Add(Me.CheckBox68)
        Me.fundu2.Controls.Add(Me.CheckBox69)
        Me.fundu2.Controls.Add(Me.CheckBox70)
        Me.fundu2.Controls.Add(Me.CheckBox65)
        Me.fundu2.Controls.Add(Me.CheckBox66)
        Me.fundu2.Controls.Add(Me.CheckBox67)
        Me.fundu2.Controls.Add(Me.GroupBox1)
        Me.fundu2.Location = New System.Drawing.Point(0, 0)
        Me.fundu2.Name = "fundu2"
        Me.fundu2.Size = New System.Drawing.Size(1012, 548)
        Me.fundu2.TabIndex = 1
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Blue
        Me.Label166.Location = New System.Drawing.Point(718, 226)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(98, 31)
        Me.Label166.TabIndex = 428
        Me.Label166.Text = "DEMO"
        '
        'CheckBox256
        '
        Me.CheckBox256.AutoSize = True
        Me.CheckBox256.Enabled = False
        Me.CheckBox256.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox256.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox256.Location = New System.Drawing.Point(342, 187)
        Me.CheckBox256.Name = "CheckBox256"
        Me.CheckBox256.Size = New System.Drawing.Size(192, 26)
        Me.CheckBox256.TabIndex = 270
        Me.CheckBox256.Text = "Região 5 com rugas"
        Me.CheckBox256.UseVisualStyleBackColor = True
        '
        'CheckBox255
        '
        Me.CheckBox255.AutoSize = True
        Me.CheckBox255.Enabled = False
        Me.CheckBox255.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox255.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox255.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox255.Location = New System.Drawing.Point(342, 164)
        Me.CheckBox255.Name = "CheckBox255"
        Me.CheckBox255.Size = New System.Drawing.Size(210, 26)
        Me.CheckBox255.TabIndex = 269
        Me.CheckBox255.Text = "Sobrancelhas (4) finas"
        Me.CheckBox255.UseVisualStyleBackColor = True
        '
        'CheckBox254
        '
        Me.CheckBox254.AutoSize = True
        Me.CheckBox254.Enabled = False
        Me.CheckBox254.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox254.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox254.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox254.Location = New System.Drawing.Point(342, 141)
        Me.CheckBox254.Name = "CheckBox254"
        Me.CheckBox254.Size = New System.Drawing.Size(233, 26)
        Me.CheckBox254.TabIndex = 268
        Me.CheckBox254.Text = "Sobrancelhas (4) grossas"
        Me.CheckBox254.UseVisualStyleBackColor = True
        '
        'CheckBox253
        '
        Me.CheckBox253.AutoSize = True
        Me.CheckBox253.Enabled = False
        Me.CheckBox253.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox253.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox253.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox253.Location = New System.Drawing.Point(342, 118)
        Me.CheckBox253.Name = "CheckBox253"
        Me.CheckBox253.Size = New System.Drawing.Size(279, 26)
        Me.CheckBox253.TabIndex = 267
        Me.CheckBox253.Text = "Região 3 com rugas profundas"
        Me.CheckBox253.UseVisualStyleBackColor = True
        '
        'CheckBox85
        '
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox85.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox85.Location = New System.Drawing.Point(691, 95)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(157, 26)
        Me.CheckBox85.TabIndex = 266
        Me.CheckBox85.Text = "Orelhas pálidas"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox86.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox86.Location = New System.Drawing.Point(691, 72)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(182, 26)
        Me.CheckBox86.TabIndex = 265
        Me.CheckBox86.Text = "Orelhas vermelhas"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        Me.CheckBox80.AutoSize = True
        Me.CheckBox80.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox80.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox80.Location = New System.Drawing.Point(691, 49)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(258, 26)
        Me.CheckBox80.TabIndex = 264
        Me.CheckBox80.Text = "Batimento das asas do nariz"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        Me.CheckBox81.AutoSize = True
        Me.CheckBox81.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox81.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox81.Location = New System.Drawing.Point(691, 26)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(280, 26)
        Me.CheckBox81.TabIndex = 263
        Me.CheckBox81.Text = "Região 10 com vasos dilatados"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        Me.CheckBox82.AutoSize = True
        Me.CheckBox82.Enabled = False
        Me.CheckBox82.FlatAppearance.BorderSize = 3
        Me.CheckBox82.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox82.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox82.Location = New System.Drawing.Point(342, 509)
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.Size = New System.Drawing.Size(157, 26)
        Me.CheckBox82.TabIndex = 262
        Me.CheckBox82.Text = "Região 9 pálida"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Enabled = False
        Me.CheckBox83.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox83.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox83.Location = New System.Drawing.Point(342, 485)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(182, 26)
        Me.CheckBox83.TabIndex = 261
        Me.CheckBox83.Text = "Região 9 vermelha"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Enabled = False
        Me.CheckBox84.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox84.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox84.Location = New System.Drawing.Point(342, 461)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(284, 26)
        Me.CheckBox84.TabIndex = 260
        Me.CheckBox84.Text = "Região 8 pálida ou acinzentada"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        Me.CheckBox77.AutoSize = True
        Me.CheckBox77.Enabled = False
        Me.CheckBox77.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox77.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox77.Location = New System.Drawing.Point(342, 438)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(182, 26)
        Me.CheckBox77.TabIndex = 259
        Me.CheckBox77.Text = "Região 8 vermelha"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        Me.CheckBox78.AutoSize = True
        Me.CheckBox78.Enabled = False
        Me.CheckBox78.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox78.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox78.Location = New System.Drawing.Point(342, 415)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(188, 26)
        Me.CheckBox78.TabIndex = 258
        Me.CheckBox78.Text = "Região 7 ressecada"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        Me.CheckBox79.AutoSize = True
        Me.CheckBox79.Enabled = False
        Me.CheckBox79.FlatAppearance.BorderSize = 3
    End Sub

End Class
End Namespace
