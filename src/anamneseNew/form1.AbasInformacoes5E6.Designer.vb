Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'CheckBox115
        '
        Me.CheckBox115.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox115.Location = New System.Drawing.Point(466, 34)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(275, 20)
        Me.CheckBox115.TabIndex = 414
        Me.CheckBox115.Text = "Fontenela que se fecha tardiamente"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox116.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox116.Location = New System.Drawing.Point(30, 53)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(165, 20)
        Me.CheckBox116.TabIndex = 413
        Me.CheckBox116.Text = "Fontanela afundada"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox117.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox117.Location = New System.Drawing.Point(30, 34)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(103, 20)
        Me.CheckBox117.TabIndex = 412
        Me.CheckBox117.Text = "Oligofrenia"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label159.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label159.Location = New System.Drawing.Point(9, 11)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(134, 25)
        Me.Label159.TabIndex = 411
        Me.Label159.Text = "8. Cabeça"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QTabPage18
        '
        Me.QTabPage18.ButtonOrder = 4
        Me.QTabPage18.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage18.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage18.Controls.Add(Me.Panel11)
        Me.QTabPage18.LocalFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTabPage18.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage18.Name = "QTabPage18"
        Me.QTabPage18.PersistGuid = New System.Guid("c8643ae5-0644-4362-8c22-1b09c1f5b5bb")
        Me.QTabPage18.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage18.Text = "Inf. 5"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.CheckBox247)
        Me.Panel11.Controls.Add(Me.CheckBox246)
        Me.Panel11.Controls.Add(Me.CheckBox112)
        Me.Panel11.Controls.Add(Me.CheckBox103)
        Me.Panel11.Controls.Add(Me.CheckBox104)
        Me.Panel11.Controls.Add(Me.CheckBox192)
        Me.Panel11.Controls.Add(Me.CheckBox199)
        Me.Panel11.Controls.Add(Me.CheckBox200)
        Me.Panel11.Controls.Add(Me.CheckBox201)
        Me.Panel11.Controls.Add(Me.CheckBox202)
        Me.Panel11.Controls.Add(Me.CheckBox203)
        Me.Panel11.Controls.Add(Me.CheckBox193)
        Me.Panel11.Controls.Add(Me.CheckBox194)
        Me.Panel11.Controls.Add(Me.CheckBox195)
        Me.Panel11.Controls.Add(Me.CheckBox196)
        Me.Panel11.Controls.Add(Me.CheckBox197)
        Me.Panel11.Controls.Add(Me.CheckBox198)
        Me.Panel11.Controls.Add(Me.Label209)
        Me.Panel11.Controls.Add(Me.ComboBox7)
        Me.Panel11.Controls.Add(Me.Label208)
        Me.Panel11.Controls.Add(Me.CheckBox185)
        Me.Panel11.Controls.Add(Me.CheckBox186)
        Me.Panel11.Controls.Add(Me.CheckBox187)
        Me.Panel11.Controls.Add(Me.CheckBox188)
        Me.Panel11.Controls.Add(Me.CheckBox189)
        Me.Panel11.Controls.Add(Me.CheckBox190)
        Me.Panel11.Controls.Add(Me.CheckBox191)
        Me.Panel11.Controls.Add(Me.Label207)
        Me.Panel11.Controls.Add(Me.CheckBox178)
        Me.Panel11.Controls.Add(Me.CheckBox179)
        Me.Panel11.Controls.Add(Me.CheckBox180)
        Me.Panel11.Controls.Add(Me.CheckBox181)
        Me.Panel11.Controls.Add(Me.CheckBox182)
        Me.Panel11.Controls.Add(Me.CheckBox183)
        Me.Panel11.Controls.Add(Me.CheckBox184)
        Me.Panel11.Controls.Add(Me.Label205)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1006, 507)
        Me.Panel11.TabIndex = 3
        '
        'CheckBox247
        '
        Me.CheckBox247.AutoSize = True
        Me.CheckBox247.Enabled = False
        Me.CheckBox247.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox247.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox247.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox247.Location = New System.Drawing.Point(469, 236)
        Me.CheckBox247.Name = "CheckBox247"
        Me.CheckBox247.Size = New System.Drawing.Size(201, 20)
        Me.CheckBox247.TabIndex = 467
        Me.CheckBox247.Text = "Gengiva com hemorragia"
        Me.CheckBox247.UseVisualStyleBackColor = True
        '
        'CheckBox246
        '
        Me.CheckBox246.AutoSize = True
        Me.CheckBox246.Enabled = False
        Me.CheckBox246.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox246.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox246.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox246.Location = New System.Drawing.Point(30, 236)
        Me.CheckBox246.Name = "CheckBox246"
        Me.CheckBox246.Size = New System.Drawing.Size(93, 20)
        Me.CheckBox246.TabIndex = 466
        Me.CheckBox246.Text = "Gengivite"
        Me.CheckBox246.UseVisualStyleBackColor = True
        '
        'CheckBox112
        '
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Enabled = False
        Me.CheckBox112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox112.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox112.Location = New System.Drawing.Point(469, 217)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox112.TabIndex = 465
        Me.CheckBox112.Text = "Dor das gengivas"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Enabled = False
        Me.CheckBox103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox103.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox103.Location = New System.Drawing.Point(288, 464)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(141, 20)
        Me.CheckBox103.TabIndex = 464
        Me.CheckBox103.Text = "Transpira pouco"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Enabled = False
        Me.CheckBox104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox104.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox104.Location = New System.Drawing.Point(30, 464)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(121, 20)
        Me.CheckBox104.TabIndex = 457
        Me.CheckBox104.Text = "Não transpira"
        Me.CheckBox104.UseVisualStyleBackColor = True
        '
        'CheckBox192
        '
        Me.CheckBox192.AutoSize = True
        Me.CheckBox192.Enabled = False
        Me.CheckBox192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox192.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox192.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox192.Location = New System.Drawing.Point(288, 445)
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.Size = New System.Drawing.Size(340, 20)
        Me.CheckBox192.TabIndex = 463
        Me.CheckBox192.Text = "Transpiração na cabeça após doença grave "
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        Me.CheckBox199.AutoSize = True
        Me.CheckBox199.Enabled = False
        Me.CheckBox199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox199.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox199.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox199.Location = New System.Drawing.Point(288, 426)
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.Size = New System.Drawing.Size(366, 20)
        Me.CheckBox199.TabIndex = 462
        Me.CheckBox199.Text = "Transpiração abundante acompanhado de febre "
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'CheckBox200
        '
        Me.CheckBox200.AutoSize = True
        Me.CheckBox200.Enabled = False
        Me.CheckBox200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox200.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox200.Location = New System.Drawing.Point(288, 407)
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.Size = New System.Drawing.Size(601, 20)
        Me.CheckBox200.TabIndex = 461
        Me.CheckBox200.Text = "Transpiração abundante acompanhada de respiração curta, fadiga, membros frios "
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        Me.CheckBox201.AutoSize = True
        Me.CheckBox201.Enabled = False
        Me.CheckBox201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox201.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox201.Location = New System.Drawing.Point(288, 388)
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.Size = New System.Drawing.Size(668, 20)
        Me.CheckBox201.TabIndex = 460
        Me.CheckBox201.Text = "Transpiração abundante nas palmas das mãos acompanhada de secura na boca e gargant" & _
            "a"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox202
        '
        Me.CheckBox202.AutoSize = True
        Me.CheckBox202.Enabled = False
        Me.CheckBox202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox202.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox202.Location = New System.Drawing.Point(288, 369)
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.Size = New System.Drawing.Size(406, 20)
        Me.CheckBox202.TabIndex = 459
        Me.CheckBox202.Text = "Transpiração abundante na fronte numa doença grave "
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        Me.CheckBox203.AutoSize = True
        Me.CheckBox203.Enabled = False
        Me.CheckBox203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox203.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox203.Location = New System.Drawing.Point(288, 350)
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.Size = New System.Drawing.Size(503, 20)
        Me.CheckBox203.TabIndex = 458
        Me.CheckBox203.Text = "Transpiração na testa de idosos que aparece quando está ofegante "
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox193
        '
        Me.CheckBox193.AutoSize = True
        Me.CheckBox193.Enabled = False
        Me.CheckBox193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox193.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox193.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox193.Location = New System.Drawing.Point(30, 445)
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox193.TabIndex = 456
        Me.CheckBox193.Text = "Suor quente"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'CheckBox194
        '
        Me.CheckBox194.AutoSize = True
        Me.CheckBox194.Enabled = False
        Me.CheckBox194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox194.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox194.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox194.Location = New System.Drawing.Point(30, 426)
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.Size = New System.Drawing.Size(201, 20)
        Me.CheckBox194.TabIndex = 455
        Me.CheckBox194.Text = "Transpiração na cabeça "
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        Me.CheckBox195.AutoSize = True
        Me.CheckBox195.Enabled = False
        Me.CheckBox195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox195.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox195.Location = New System.Drawing.Point(30, 407)
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.Size = New System.Drawing.Size(257, 20)
        Me.CheckBox195.TabIndex = 454
        Me.CheckBox195.Text = "Transpiração excessiva no tórax "
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        Me.CheckBox196.AutoSize = True
        Me.CheckBox196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox196.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox196.Location = New System.Drawing.Point(30, 388)
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.Size = New System.Drawing.Size(85, 20)
        Me.CheckBox196.TabIndex = 453
        Me.CheckBox196.Text = "Suor frio"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        Me.CheckBox197.AutoSize = True
        Me.CheckBox197.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox197.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox197.Location = New System.Drawing.Point(30, 369)
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.Size = New System.Drawing.Size(179, 20)
        Me.CheckBox197.TabIndex = 452
        Me.CheckBox197.Text = "Transpiração noturna "
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckBox198
        '
        Me.CheckBox198.AutoSize = True
        Me.CheckBox198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox198.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox198.Location = New System.Drawing.Point(30, 350)
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.Size = New System.Drawing.Size(210, 20)
        Me.CheckBox198.TabIndex = 450
        Me.CheckBox198.Text = "Transpiração espontânea "
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'Label209
        '
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label209.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label209.Location = New System.Drawing.Point(9, 327)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(195, 25)
        Me.Label209.TabIndex = 451
        Me.Label209.Text = "17. Transpiração"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Garganta avermelhada, inchada e dolorida", "Garganta com úlcera e manchas avermelhadas ou brancas ", "Garganta com cor avermelhada, fresca e recente ", "Garganta de cor vermelha clara sem edema mas que não melhora rapidamente", "Dor de garganta ", "Garganta avermelhada", "Garganta com úlcera", "Amigdalite", "Manchas amarelas ou brancas", "Laringite", "Faringite"})
        Me.ComboBox7.Location = New System.Drawing.Point(111, 273)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(637, 24)
        Me.ComboBox7.TabIndex = 449
        '
        'Label208
        '
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label208.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label208.Location = New System.Drawing.Point(7, 272)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(121, 25)
        Me.Label208.TabIndex = 448
        Me.Label208.Text = "16. Garganta"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox185
        '
        Me.CheckBox185.AutoSize = True
        Me.CheckBox185.Enabled = False
        Me.CheckBox185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox185.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox185.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox185.Location = New System.Drawing.Point(469, 198)
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.Size = New System.Drawing.Size(372, 20)
        Me.CheckBox185.TabIndex = 447
        Me.CheckBox185.Text = "Gengiva avermelhada e inchada com hemorragia "
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'CheckBox186
        '
        Me.CheckBox186.AutoSize = True
        Me.CheckBox186.Enabled = False
        Me.CheckBox186.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox186.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox186.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox186.Location = New System.Drawing.Point(469, 179)
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.Size = New System.Drawing.Size(256, 20)
        Me.CheckBox186.TabIndex = 446
        Me.CheckBox186.Text = "Gengiva avermelhada e inchada "
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        Me.CheckBox187.AutoSize = True
        Me.CheckBox187.Enabled = False
        Me.CheckBox187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox187.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox187.Location = New System.Drawing.Point(469, 160)
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.Size = New System.Drawing.Size(137, 20)
        Me.CheckBox187.TabIndex = 445
        Me.CheckBox187.Text = "Gengiva pálida "
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        Me.CheckBox188.AutoSize = True
        Me.CheckBox188.Enabled = False
        Me.CheckBox188.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox188.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox188.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox188.Location = New System.Drawing.Point(30, 217)
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox188.TabIndex = 444
        Me.CheckBox188.Text = "Mastigar durante o sono "
        Me.CheckBox188.UseVisualStyleBackColor = True
        '
        'CheckBox189
        '
        Me.CheckBox189.AutoSize = True
        Me.CheckBox189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox189.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox189.Location = New System.Drawing.Point(30, 198)
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.Size = New System.Drawing.Size(398, 20)
        Me.CheckBox189.TabIndex = 443
        Me.CheckBox189.Text = "Dentes fracos, espaçados e com gengiva descoberta"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'CheckBox190
        '
        Me.CheckBox190.AutoSize = True
        Me.CheckBox190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox190.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox190.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox190.Location = New System.Drawing.Point(30, 179)
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.Size = New System.Drawing.Size(233, 20)
        Me.CheckBox190.TabIndex = 442
        Me.CheckBox190.Text = "Dente seco como osso morto "
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        Me.CheckBox191.AutoSize = True
        Me.CheckBox191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox191.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox191.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox191.Location = New System.Drawing.Point(30, 160)
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.Size = New System.Drawing.Size(126, 20)
        Me.CheckBox191.TabIndex = 441
        Me.CheckBox191.Text = "Dentes secos "
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'Label207
        '
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label207.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label207.Location = New System.Drawing.Point(9, 137)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(195, 25)
        Me.Label207.TabIndex = 440
        Me.Label207.Text = "15. Dentes e gengivas"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox178
        '
        Me.CheckBox178.AutoSize = True
        Me.CheckBox178.Enabled = False
        Me.CheckBox178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox178.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox178.Location = New System.Drawing.Point(469, 72)
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.Size = New System.Drawing.Size(253, 20)
        Me.CheckBox178.TabIndex = 439
        Me.CheckBox178.Text = "Contrações ou tiques nos lábios "
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        Me.CheckBox179.AutoSize = True
        Me.CheckBox179.Enabled = False
        Me.CheckBox179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox179.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox179.Location = New System.Drawing.Point(469, 53)
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.Size = New System.Drawing.Size(340, 20)
        Me.CheckBox179.TabIndex = 438
        Me.CheckBox179.Text = "Ulcerações na cavidade bucal ou nos lábios "
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        Me.CheckBox180.AutoSize = True
        Me.CheckBox180.Enabled = False
        Me.CheckBox180.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox180.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox180.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox180.Location = New System.Drawing.Point(469, 34)
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.Size = New System.Drawing.Size(95, 20)
        Me.CheckBox180.TabIndex = 437
        Me.CheckBox180.Text = "Sialorréia"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        Me.CheckBox181.AutoSize = True
        Me.CheckBox181.Enabled = False
        Me.CheckBox181.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox181.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox181.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox181.Location = New System.Drawing.Point(30, 91)
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.Size = New System.Drawing.Size(235, 20)
        Me.CheckBox181.TabIndex = 436
        Me.CheckBox181.Text = "Lábios secos com rachaduras"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckBox182
        '
        Me.CheckBox182.AutoSize = True
        Me.CheckBox182.Enabled = False
        Me.CheckBox182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox182.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox182.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox182.Location = New System.Drawing.Point(30, 72)
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.Size = New System.Drawing.Size(205, 20)
        Me.CheckBox182.TabIndex = 435
        Me.CheckBox182.Text = "Lábios vermelho escuros "
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        Me.CheckBox183.AutoSize = True
        Me.CheckBox183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox183.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox183.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox183.Location = New System.Drawing.Point(30, 53)
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.Size = New System.Drawing.Size(152, 20)
        Me.CheckBox183.TabIndex = 434
        Me.CheckBox183.Text = "Lábios purpúreos "
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckBox184
        '
        Me.CheckBox184.AutoSize = True
        Me.CheckBox184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox184.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox184.Location = New System.Drawing.Point(30, 34)
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.Size = New System.Drawing.Size(134, 20)
        Me.CheckBox184.TabIndex = 433
        Me.CheckBox184.Text = "Lábios pálidos "
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'Label205
        '
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label205.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label205.Location = New System.Drawing.Point(9, 11)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(134, 25)
        Me.Label205.TabIndex = 432
        Me.Label205.Text = "14. Lábios"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QTabPage19
        '
        Me.QTabPage19.ButtonOrder = 5
        Me.QTabPage19.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage19.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage19.Controls.Add(Me.Panel12)
        Me.QTabPage19.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage19.Name = "QTabPage19"
        Me.QTabPage19.PersistGuid = New System.Guid("24b82430-3041-43f9-866b-ff59dfb099c6")
        Me.QTabPage19.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage19.Text = "Inf. 6"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.quesenteouvidos)
        Me.Panel12.Controls.Add(Me.Label178)
        Me.Panel12.Controls.Add(Me.senteouvidu)
        Me.Panel12.Controls.Add(Me.Label179)
        Me.Panel12.Controls.Add(Me.ComboBox22)
        Me.Panel12.Controls.Add(Me.Label183)
        Me.Panel12.Controls.Add(Me.TextBox10)
        Me.Panel12.Controls.Add(Me.Label156)
        Me.Panel12.Controls.Add(Me.ComboBox20)
        Me.Panel12.Controls.Add(Me.Label151)
        Me.Panel12.Controls.Add(Me.ComboBox18)
        Me.Panel12.Controls.Add(Me.Label154)
        Me.Panel12.Controls.Add(Me.ComboBox17)
        Me.Panel12.Controls.Add(Me.Label155)
        Me.Panel12.Controls.Add(Me.ComboBox16)
        Me.Panel12.Controls.Add(Me.Label153)
        Me.Panel12.Controls.Add(Me.ComboBox15)
        Me.Panel12.Controls.Add(Me.ComboBox14)
        Me.Panel12.Controls.Add(Me.Label152)
        Me.Panel12.Controls.Add(Me.Label169)
        Me.Panel12.Controls.Add(Me.comosaosonhos)
        Me.Panel12.Controls.Add(Me.Label211)
        Me.Panel12.Controls.Add(Me.sonh)
        Me.Panel12.Controls.Add(Me.Label170)
        Me.Panel12.Controls.Add(Me.comodorm)
        Me.Panel12.Controls.Add(Me.dormerapid)
        Me.Panel12.Controls.Add(Me.Label171)
        Me.Panel12.Controls.Add(Me.Label172)
        Me.Panel12.Controls.Add(Me.TextBox6)
        Me.Panel12.Controls.Add(Me.Label182)
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1006, 507)
        Me.Panel12.TabIndex = 3
        '
        'quesenteouvidos
        '
        Me.quesenteouvidos.Enabled = False
        Me.quesenteouvidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.quesenteouvidos.ForeColor = System.Drawing.Color.Black
        Me.quesenteouvidos.FormattingEnabled = True
        Me.quesenteouvidos.Items.AddRange(New Object() {"Surdez crônica", "Zumbido com início gradual", "Ruído baixo e agudo como água corrente", "Zumbido", "Surdez", "Tinidos", "Acúfenos", "Diminuição da audição", "Zumbido que diminui com pressão sobre a orelha", "Zumbido de aparecimento brutal", "Ouve mas não entende"})
        Me.quesenteouvidos.Location = New System.Drawing.Point(208, 464)
        Me.quesenteouvidos.Name = "quesenteouvidos"
        Me.quesenteouvidos.Size = New System.Drawing.Size(452, 24)
        Me.quesenteouvidos.TabIndex = 458
        '
        'Label178
        '
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label178.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label178.Location = New System.Drawing.Point(9, 459)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(196, 25)
        Me.Label178.TabIndex = 457
        Me.Label178.Text = "O que sente nos ouvidos?"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'senteouvidu
        '
        Me.senteouvidu.Enabled = False
        Me.senteouvidu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.senteouvidu.ForeColor = System.Drawing.Color.Black
        Me.senteouvidu.FormattingEnabled = True
        Me.senteouvidu.Items.AddRange(New Object() {"Sim", "Não"})
        Me.senteouvidu.Location = New System.Drawing.Point(199, 432)
        Me.senteouvidu.Name = "senteouvidu"
        Me.senteouvidu.Size = New System.Drawing.Size(92, 24)
        Me.senteouvidu.TabIndex = 456
        '
        'Label179
        '
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label179.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label179.Location = New System.Drawing.Point(9, 427)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(185, 25)
        Me.Label179.TabIndex = 455
        Me.Label179.Text = "Sente algo nos ouvidos?"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox22
        '
        Me.ComboBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox22.ForeColor = System.Drawing.Color.Black
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox22.Location = New System.Drawing.Point(128, 400)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox22.TabIndex = 454
        '
        'Label183
        '
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label183.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label183.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label183.Location = New System.Drawing.Point(9, 395)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(113, 25)
        Me.Label183.TabIndex = 453
        Me.Label183.Text = "22. Ouve bem?"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox10.Location = New System.Drawing.Point(228, 368)
        Me.TextBox10.MaxLength = 60
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(680, 22)
        Me.TextBox10.TabIndex = 452
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label156.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label156.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label156.Location = New System.Drawing.Point(9, 363)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(250, 25)
        Me.Label156.TabIndex = 451
        Me.Label156.Text = "O que bebe com frequencia?"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox20
        '
        Me.ComboBox20.Enabled = False
        Me.ComboBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox20.ForeColor = System.Drawing.Color.Black
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"Normal", "Muita sede com desejo de beber água fria", "Sede, mas sem muito desejo de tomar água", "Sede com desejo de molhar a boca, mas sem desejo de engolir a água ", "Muita sede com desejos de tomar muita água e acompanhada de abundância de urina"})
        Me.ComboBox20.Location = New System.Drawing.Point(125, 336)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(665, 24)
        Me.ComboBox20.TabIndex = 450
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label151.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label151.Location = New System.Drawing.Point(9, 331)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(118, 25)
        Me.Label151.TabIndex = 449
        Me.Label151.Text = "Sobre a sede"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox18.ForeColor = System.Drawing.Color.Black
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox18.Location = New System.Drawing.Point(166, 304)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox18.TabIndex = 448
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label154.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label154.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label154.Location = New System.Drawing.Point(9, 299)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(171, 25)
        Me.Label154.TabIndex = 447
        Me.Label154.Text = "Bebe muito líquido?"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox17.ForeColor = System.Drawing.Color.Black
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox17.Location = New System.Drawing.Point(180, 272)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox17.TabIndex = 446
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label155.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label155.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label155.Location = New System.Drawing.Point(9, 267)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(165, 25)
        Me.Label155.TabIndex = 445
        Me.Label155.Text = "21. Sente muita sede?"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox16
        '
        Me.ComboBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox16.ForeColor = System.Drawing.Color.Black
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"Normal", "Aversão à comida pelas grávidas ", "Aversão às comidas gordurosas e oleosas", "Apetite voraz ou sensação de fome que se manifesta logo após comer", "Sensação de vazio no estômago mas sem apetite", "Sensação de vazio no estômago mas com pouco apetite", "Muita fome e muita ingestão de alimentos, mas acompanhada de diarréia e de inde" & _
                    "gestão", "Costume de comer arroz cru, terra e outras coisas estranhas", "No decorrer da doença ocorrer à diminuição da quantidade do alimento", "Numa doença prolongada, o cliente que já não come, de repente passa a comer exagera" & _
                    "damente"})
        Me.ComboBox16.Location = New System.Drawing.Point(194, 240)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(748, 24)
        Me.ComboBox16.TabIndex = 444
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label153.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label153.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label153.Location = New System.Drawing.Point(9, 235)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(209, 25)
        Me.Label153.TabIndex = 443
        Me.Label153.Text = "Sobre apetite e digestão"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox15.ForeColor = System.Drawing.Color.Black
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox15.Location = New System.Drawing.Point(115, 208)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox15.TabIndex = 442
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox14.ForeColor = System.Drawing.Color.Black
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox14.Location = New System.Drawing.Point(200, 176)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox14.TabIndex = 441
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label152.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label152.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label152.Location = New System.Drawing.Point(9, 203)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(126, 25)
        Me.Label152.TabIndex = 440
        Me.Label152.Text = "Come muito?"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label169
        '
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label169.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label169.Location = New System.Drawing.Point(9, 171)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(183, 25)
        Me.Label169.TabIndex = 439
        Me.Label169.Text = "20. Tem um bom apetite?"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'comosaosonhos
        '
        Me.comosaosonhos.Enabled = False
        Me.comosaosonhos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.comosaosonhos.ForeColor = System.Drawing.Color.Black
        Me.comosaosonhos.FormattingEnabled = True
        Me.comosaosonhos.Items.AddRange(New Object() {"Não se lembra", "Sonho no qual se atravessa uma pavorosa extensão de água e sonhos e que se cai", "Sonho com incêndio e sonhos em que se levanta vôo", "Sonho que mata um ao outro", "Sonhar que se faz uma dádiva", "Sonho de raiva", "Sonho com assassinato", "Sonho com campo aberto", "Sonhos de odor de cogumelo e plantas secas", "Na primavera sonha-se está que escondendo debaixo de uma árvore sem ousar se leva" & _
                    "ntar", "Sonho de luto", "Sonho com cigarros", "Sonho com erupção de vulcões", "Sonhos assustadores que o despertam", "Sonhos excessivos", "Sonho com choro ou choroso", "Sonho com construção de casa", "Sonho que está faminto", "Sonho com abismos nas montanhas", "Sonhos com pântanos", "Sonho que está cantando e sentindo muito peso", "Sonhos com coisas brancas e ferimentos sangrentos", "Sonhos de multidão aglomerada", "Sonhos de combates", "Sonhos com água ou que está nadando ou de afogamento", "Sonhos de navegação e de afogamento", "Sonhos de insuficiência de alimento", "Sonhos de que se constrói casas", "Sonho com julgamentos (acusações)", "Sonho com suicídio", "Sonho agitado", "Sonho com suor e temor ao vento", "Sonho com florestas e montanhas", "Sonhos com odor de cogumelo e plantas frescas", "Sonho com angustia", "Sonho que está tendo uma longa refeição", "Sonhos com risos", "Sonho com uma grande cidade"})
        Me.comosaosonhos.Location = New System.Drawing.Point(192, 144)
        Me.comosaosonhos.Name = "comosaosonhos"
        Me.comosaosonhos.Size = New System.Drawing.Size(667, 24)
        Me.comosaosonhos.TabIndex = 438
        '
        'Label211
        '
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label211.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label211.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label211.Location = New System.Drawing.Point(9, 139)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(179, 25)
        Me.Label211.TabIndex = 437
        Me.Label211.Text = "Como são seus sonhos?"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'sonh
        '
        Me.sonh.Enabled = False
        Me.sonh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sonh.ForeColor = System.Drawing.Color.Black
        Me.sonh.FormattingEnabled = True
        Me.sonh.Items.AddRange(New Object() {"Sim", "Não"})
        Me.sonh.Location = New System.Drawing.Point(96, 112)
        Me.sonh.Name = "sonh"
        Me.sonh.Size = New System.Drawing.Size(92, 24)
        Me.sonh.TabIndex = 436
        '
        'Label170
        '
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label170.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label170.Location = New System.Drawing.Point(9, 107)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(90, 25)
        Me.Label170.TabIndex = 435
        Me.Label170.Text = "19. Sonha?"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'comodorm
        '
        Me.comodorm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.comodorm.ForeColor = System.Drawing.Color.Black
        Me.comodorm.FormattingEnabled = True
        Me.comodorm.Items.AddRange(New Object() {"Normal", "Insônia", "Insônia com palpitações", "Insônia por acumulo de mucosidade ou estagnação de alimentos", "Hipersônia ou sonolência", "Sonolência ou hipersônia com fadiga que dorme-se ao fechar os olhos e desperta-se " & _
                    "ao ser chamado", "Hipersônia em doença aguda febril 'sono comatoso'"})
        Me.comodorm.Location = New System.Drawing.Point(152, 80)
        Me.comodorm.Name = "comodorm"
    End Sub

End Class
End Namespace
