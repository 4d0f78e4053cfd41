Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'comodorm
        '
        Me.comodorm.Size = New System.Drawing.Size(790, 24)
        Me.comodorm.TabIndex = 434
        '
        'dormerapid
        '
        Me.dormerapid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.dormerapid.ForeColor = System.Drawing.Color.Black
        Me.dormerapid.FormattingEnabled = True
        Me.dormerapid.Items.AddRange(New Object() {"Sim", "Não"})
        Me.dormerapid.Location = New System.Drawing.Point(174, 48)
        Me.dormerapid.Name = "dormerapid"
        Me.dormerapid.Size = New System.Drawing.Size(92, 24)
        Me.dormerapid.TabIndex = 433
        '
        'Label171
        '
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label171.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label171.Location = New System.Drawing.Point(9, 43)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(178, 25)
        Me.Label171.TabIndex = 429
        Me.Label171.Text = "Dorme rapidamente?"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label172
        '
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label172.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label172.Location = New System.Drawing.Point(9, 75)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(166, 25)
        Me.Label172.TabIndex = 432
        Me.Label172.Text = "Como é teu sono?"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox6.Location = New System.Drawing.Point(270, 16)
        Me.TextBox6.MaxLength = 6
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 22)
        Me.TextBox6.TabIndex = 430
        '
        'Label182
        '
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label182.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label182.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label182.Location = New System.Drawing.Point(9, 11)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(251, 25)
        Me.Label182.TabIndex = 431
        Me.Label182.Text = "18. A que horas costuma se deitar?"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'QTabPage20
        '
        Me.QTabPage20.ButtonOrder = 6
        Me.QTabPage20.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage20.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage20.Controls.Add(Me.Panel13)
        Me.QTabPage20.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage20.Name = "QTabPage20"
        Me.QTabPage20.PersistGuid = New System.Guid("a889753e-f8cb-469d-aea3-54440d3c1d2a")
        Me.QTabPage20.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage20.Text = "Inf. 7"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label240)
        Me.Panel13.Controls.Add(Me.CheckBox207)
        Me.Panel13.Controls.Add(Me.CheckBox208)
        Me.Panel13.Controls.Add(Me.CheckBox205)
        Me.Panel13.Controls.Add(Me.CheckBox206)
        Me.Panel13.Controls.Add(Me.CheckBox146)
        Me.Panel13.Controls.Add(Me.CheckBox147)
        Me.Panel13.Controls.Add(Me.CheckBox148)
        Me.Panel13.Controls.Add(Me.CheckBox149)
        Me.Panel13.Controls.Add(Me.CheckBox150)
        Me.Panel13.Controls.Add(Me.CheckBox151)
        Me.Panel13.Controls.Add(Me.CheckBox97)
        Me.Panel13.Controls.Add(Me.CheckBox98)
        Me.Panel13.Controls.Add(Me.CheckBox92)
        Me.Panel13.Controls.Add(Me.CheckBox93)
        Me.Panel13.Controls.Add(Me.CheckBox94)
        Me.Panel13.Controls.Add(Me.CheckBox95)
        Me.Panel13.Controls.Add(Me.CheckBox96)
        Me.Panel13.Controls.Add(Me.Label125)
        Me.Panel13.Controls.Add(Me.CheckBox101)
        Me.Panel13.Controls.Add(Me.CheckBox102)
        Me.Panel13.Controls.Add(Me.CheckBox105)
        Me.Panel13.Controls.Add(Me.CheckBox100)
        Me.Panel13.Controls.Add(Me.CheckBox99)
        Me.Panel13.Controls.Add(Me.CheckBox91)
        Me.Panel13.Controls.Add(Me.CheckBox89)
        Me.Panel13.Controls.Add(Me.CheckBox90)
        Me.Panel13.Controls.Add(Me.CheckBox88)
        Me.Panel13.Controls.Add(Me.CheckBox87)
        Me.Panel13.Controls.Add(Me.Label126)
        Me.Panel13.Controls.Add(Me.sentenosolhos)
        Me.Panel13.Controls.Add(Me.algoolhos)
        Me.Panel13.Controls.Add(Me.ComboBox25)
        Me.Panel13.Controls.Add(Me.Label185)
        Me.Panel13.Controls.Add(Me.Label189)
        Me.Panel13.Controls.Add(Me.Label184)
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1006, 507)
        Me.Panel13.TabIndex = 3
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Blue
        Me.Label240.Location = New System.Drawing.Point(308, 185)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(98, 31)
        Me.Label240.TabIndex = 428
        Me.Label240.Text = "DEMO"
        '
        'CheckBox207
        '
        Me.CheckBox207.AutoSize = True
        Me.CheckBox207.Enabled = False
        Me.CheckBox207.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox207.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox207.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox207.Location = New System.Drawing.Point(371, 337)
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.Size = New System.Drawing.Size(148, 20)
        Me.CheckBox207.TabIndex = 494
        Me.CheckBox207.Text = "Bronquite crônica"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        Me.CheckBox208.AutoSize = True
        Me.CheckBox208.Enabled = False
        Me.CheckBox208.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox208.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox208.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox208.Location = New System.Drawing.Point(371, 318)
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.Size = New System.Drawing.Size(168, 20)
        Me.CheckBox208.TabIndex = 493
        Me.CheckBox208.Text = "Bronquite ""em crise"""
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        Me.CheckBox205.AutoSize = True
        Me.CheckBox205.Enabled = False
        Me.CheckBox205.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox205.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox205.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox205.Location = New System.Drawing.Point(30, 413)
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.Size = New System.Drawing.Size(541, 20)
        Me.CheckBox205.TabIndex = 492
        Me.CheckBox205.Text = "Asma com respiração estertorosa, ruidosa, que se alivia com a expiração "
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckBox206
        '
        Me.CheckBox206.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox206.Enabled = False
        Me.CheckBox206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox206.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox206.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox206.Location = New System.Drawing.Point(30, 432)
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.Size = New System.Drawing.Size(907, 40)
        Me.CheckBox206.TabIndex = 491
        Me.CheckBox206.Text = "Asma com sintomas de dispnéia, acompanhada de respiração rápida e com movimentos " & _
    "das asas do nariz ou respiração pela boca, ombros elevados e impossibilidade de " & _
    "deitar-se "
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Enabled = False
        Me.CheckBox146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox146.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox146.Location = New System.Drawing.Point(30, 375)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(619, 20)
        Me.CheckBox146.TabIndex = 490
        Me.CheckBox146.Text = "Asma com respiração fraca e superficial, expiração mais demorada que a inspiração " & _
    ""
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox147.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox147.Location = New System.Drawing.Point(30, 280)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(216, 20)
        Me.CheckBox147.TabIndex = 489
        Me.CheckBox147.Text = "Respiração forte e ruidosa "
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        Me.CheckBox148.AutoSize = True
        Me.CheckBox148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox148.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox148.Location = New System.Drawing.Point(30, 261)
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.Size = New System.Drawing.Size(168, 20)
        Me.CheckBox148.TabIndex = 488
        Me.CheckBox148.Text = "Respiração ruidosa "
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        Me.CheckBox149.AutoSize = True
        Me.CheckBox149.Enabled = False
        Me.CheckBox149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox149.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox149.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox149.Location = New System.Drawing.Point(371, 299)
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.Size = New System.Drawing.Size(265, 20)
        Me.CheckBox149.TabIndex = 487
        Me.CheckBox149.Text = "Tosse com secreção esverdeada "
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        Me.CheckBox150.AutoSize = True
        Me.CheckBox150.Enabled = False
        Me.CheckBox150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox150.Location = New System.Drawing.Point(371, 280)
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.Size = New System.Drawing.Size(311, 20)
        Me.CheckBox150.TabIndex = 486
        Me.CheckBox150.Text = "Tosse com secreção branca ou amarela "
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        Me.CheckBox151.AutoSize = True
        Me.CheckBox151.Enabled = False
        Me.CheckBox151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox151.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox151.Location = New System.Drawing.Point(371, 261)
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.Size = New System.Drawing.Size(219, 20)
        Me.CheckBox151.TabIndex = 485
        Me.CheckBox151.Text = "Tosse com secreção fluida "
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Enabled = False
        Me.CheckBox97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox97.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox97.Location = New System.Drawing.Point(30, 356)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(114, 20)
        Me.CheckBox97.TabIndex = 484
        Me.CheckBox97.Text = "Tosse clara "
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Enabled = False
        Me.CheckBox98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox98.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox98.Location = New System.Drawing.Point(30, 337)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(118, 20)
        Me.CheckBox98.TabIndex = 483
        Me.CheckBox98.Text = "Tosse rouca "
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Enabled = False
        Me.CheckBox92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox92.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox92.Location = New System.Drawing.Point(30, 394)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(317, 20)
        Me.CheckBox92.TabIndex = 482
        Me.CheckBox92.Text = "Asma com ruídos na garganta ao respirar "
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Enabled = False
        Me.CheckBox93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox93.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox93.Location = New System.Drawing.Point(30, 299)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(169, 20)
        Me.CheckBox93.TabIndex = 481
        Me.CheckBox93.Text = "Respiração forçada "
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Enabled = False
        Me.CheckBox94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox94.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox94.Location = New System.Drawing.Point(30, 318)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(113, 20)
        Me.CheckBox94.TabIndex = 480
        Me.CheckBox94.Text = "Tosse seca "
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Enabled = False
        Me.CheckBox95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox95.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox95.Location = New System.Drawing.Point(371, 242)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(106, 20)
        Me.CheckBox95.TabIndex = 479
        Me.CheckBox95.Text = "Falta de ar "
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox96.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox96.Location = New System.Drawing.Point(30, 242)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(147, 20)
        Me.CheckBox96.TabIndex = 478
        Me.CheckBox96.Text = "Respiração fraca"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label125.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label125.Location = New System.Drawing.Point(9, 219)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(121, 25)
        Me.Label125.TabIndex = 477
        Me.Label125.Text = "25. Respiração"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox101
        '
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Enabled = False
        Me.CheckBox101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox101.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox101.Location = New System.Drawing.Point(491, 196)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(446, 20)
        Me.CheckBox101.TabIndex = 476
        Me.CheckBox101.Text = "Distúrbios mentais depressivos com murmúrios e solilóquios"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Enabled = False
        Me.CheckBox102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox102.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox102.Location = New System.Drawing.Point(491, 177)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(224, 20)
        Me.CheckBox102.TabIndex = 475
        Me.CheckBox102.Text = "Delírio em voz baixa e fraca "
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Enabled = False
        Me.CheckBox105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox105.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox105.Location = New System.Drawing.Point(491, 158)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(208, 20)
        Me.CheckBox105.TabIndex = 474
        Me.CheckBox105.Text = "Delírio em voz alta e forte "
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Enabled = False
        Me.CheckBox100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox100.Location = New System.Drawing.Point(491, 139)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(213, 20)
        Me.CheckBox100.TabIndex = 473
        Me.CheckBox100.Text = "Fala pouco e em voz baixa"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Enabled = False
        Me.CheckBox99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox99.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox99.Location = New System.Drawing.Point(491, 120)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(199, 20)
        Me.CheckBox99.TabIndex = 472
        Me.CheckBox99.Text = "Fala muito e em voz alta "
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Enabled = False
        Me.CheckBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox91.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox91.Location = New System.Drawing.Point(30, 196)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(161, 20)
        Me.CheckBox91.TabIndex = 471
        Me.CheckBox91.Text = "Chorosa, gemência"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Enabled = False
        Me.CheckBox89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox89.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox89.Location = New System.Drawing.Point(30, 177)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(103, 20)
        Me.CheckBox89.TabIndex = 470
        Me.CheckBox89.Text = "Rouquidão"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox90.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox90.Location = New System.Drawing.Point(30, 158)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(117, 20)
        Me.CheckBox90.TabIndex = 469
        Me.CheckBox90.Text = "Afonia súbita"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox88.Location = New System.Drawing.Point(30, 139)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(405, 20)
        Me.CheckBox88.TabIndex = 468
        Me.CheckBox88.Text = "Cliente que solta imprecações e grosserias aos gritos "
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox87.Location = New System.Drawing.Point(30, 120)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(135, 20)
        Me.CheckBox87.TabIndex = 467
        Me.CheckBox87.Text = "Fala incoerente"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label126.Location = New System.Drawing.Point(9, 98)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(121, 25)
        Me.Label126.TabIndex = 466
        Me.Label126.Text = "24. Fala"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sentenosolhos
        '
        Me.sentenosolhos.BackColor = System.Drawing.Color.White
        Me.sentenosolhos.Enabled = False
        Me.sentenosolhos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sentenosolhos.ForeColor = System.Drawing.Color.Black
        Me.sentenosolhos.FormattingEnabled = True
        Me.sentenosolhos.Items.AddRange(New Object() {"Consultar em OUTROS SINTOMAS 10"})
        Me.sentenosolhos.Location = New System.Drawing.Point(192, 71)
        Me.sentenosolhos.Name = "sentenosolhos"
        Me.sentenosolhos.Size = New System.Drawing.Size(615, 24)
        Me.sentenosolhos.TabIndex = 465
        '
        'algoolhos
        '
        Me.algoolhos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.algoolhos.ForeColor = System.Drawing.Color.Black
        Me.algoolhos.FormattingEnabled = True
        Me.algoolhos.Items.AddRange(New Object() {"Sim", "Não"})
        Me.algoolhos.Location = New System.Drawing.Point(181, 41)
        Me.algoolhos.Name = "algoolhos"
        Me.algoolhos.Size = New System.Drawing.Size(92, 24)
        Me.algoolhos.TabIndex = 464
        '
        'ComboBox25
        '
        Me.ComboBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox25.ForeColor = System.Drawing.Color.Black
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox25.Location = New System.Drawing.Point(150, 11)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox25.TabIndex = 463
        '
        'Label185
        '
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label185.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label185.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label185.Location = New System.Drawing.Point(9, 36)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(188, 25)
        Me.Label185.TabIndex = 460
        Me.Label185.Text = "Sente algo nos olhos?"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label189.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label189.Location = New System.Drawing.Point(9, 6)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(134, 25)
        Me.Label189.TabIndex = 461
        Me.Label189.Text = "23. Enxerga bem?"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label184
        '
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label184.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label184.Location = New System.Drawing.Point(9, 66)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(178, 25)
        Me.Label184.TabIndex = 462
        Me.Label184.Text = "O que sente nos olhos?"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'QTabPage21
        '
        Me.QTabPage21.ButtonOrder = 7
        Me.QTabPage21.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage21.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage21.Controls.Add(Me.Panel14)
        Me.QTabPage21.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage21.Name = "QTabPage21"
        Me.QTabPage21.PersistGuid = New System.Guid("663fe7cd-af49-4fc5-9bd7-3c39ab657af9")
        Me.QTabPage21.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage21.Text = "Inf. 8"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label239)
        Me.Panel14.Controls.Add(Me.CheckBox249)
        Me.Panel14.Controls.Add(Me.CheckBox211)
        Me.Panel14.Controls.Add(Me.CheckBox225)
        Me.Panel14.Controls.Add(Me.CheckBox224)
        Me.Panel14.Controls.Add(Me.CheckBox223)
        Me.Panel14.Controls.Add(Me.CheckBox218)
        Me.Panel14.Controls.Add(Me.CheckBox219)
        Me.Panel14.Controls.Add(Me.CheckBox220)
        Me.Panel14.Controls.Add(Me.CheckBox221)
        Me.Panel14.Controls.Add(Me.TextBox2)
        Me.Panel14.Controls.Add(Me.Label127)
        Me.Panel14.Controls.Add(Me.CheckBox215)
        Me.Panel14.Controls.Add(Me.CheckBox113)
        Me.Panel14.Controls.Add(Me.CheckBox209)
        Me.Panel14.Controls.Add(Me.CheckBox210)
        Me.Panel14.Controls.Add(Me.CheckBox212)
        Me.Panel14.Controls.Add(Me.CheckBox213)
        Me.Panel14.Controls.Add(Me.CheckBox214)
        Me.Panel14.Controls.Add(Me.CheckBox130)
        Me.Panel14.Controls.Add(Me.CheckBox132)
        Me.Panel14.Controls.Add(Me.CheckBox133)
        Me.Panel14.Controls.Add(Me.CheckBox135)
        Me.Panel14.Controls.Add(Me.CheckBox136)
        Me.Panel14.Controls.Add(Me.CheckBox137)
        Me.Panel14.Controls.Add(Me.Label128)
        Me.Panel14.Controls.Add(Me.CheckBox122)
        Me.Panel14.Controls.Add(Me.CheckBox123)
        Me.Panel14.Controls.Add(Me.CheckBox124)
        Me.Panel14.Controls.Add(Me.CheckBox125)
        Me.Panel14.Controls.Add(Me.CheckBox126)
        Me.Panel14.Controls.Add(Me.CheckBox127)
        Me.Panel14.Controls.Add(Me.CheckBox128)
        Me.Panel14.Controls.Add(Me.CheckBox129)
        Me.Panel14.Controls.Add(Me.Label129)
        Me.Panel14.Controls.Add(Me.CheckBox106)
        Me.Panel14.Controls.Add(Me.CheckBox107)
        Me.Panel14.Controls.Add(Me.CheckBox108)
        Me.Panel14.Controls.Add(Me.CheckBox109)
        Me.Panel14.Controls.Add(Me.CheckBox110)
        Me.Panel14.Controls.Add(Me.CheckBox111)
        Me.Panel14.Controls.Add(Me.Label130)
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1006, 507)
        Me.Panel14.TabIndex = 3
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Blue
        Me.Label239.Location = New System.Drawing.Point(625, 137)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(98, 31)
        Me.Label239.TabIndex = 428
        Me.Label239.Text = "DEMO"
        '
        'CheckBox249
        '
        Me.CheckBox249.AutoSize = True
        Me.CheckBox249.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox249.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox249.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox249.Location = New System.Drawing.Point(30, 341)
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.Size = New System.Drawing.Size(237, 20)
        Me.CheckBox249.TabIndex = 444
        Me.CheckBox249.Text = "Se adiantar mais de 8 a 9 dias"
        Me.CheckBox249.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        Me.CheckBox211.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox211.Enabled = False
        Me.CheckBox211.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox211.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox211.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox211.Location = New System.Drawing.Point(412, 417)
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.Size = New System.Drawing.Size(528, 40)
        Me.CheckBox211.TabIndex = 443
        Me.CheckBox211.Text = "Dor surda no abdome com reflexo na região lombar durante ou após a menstruação "
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        Me.CheckBox225.AutoSize = True
        Me.CheckBox225.Enabled = False
        Me.CheckBox225.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox225.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox225.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox225.Location = New System.Drawing.Point(412, 398)
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.Size = New System.Drawing.Size(469, 20)
        Me.CheckBox225.TabIndex = 442
        Me.CheckBox225.Text = "Dor com sensação de frio no abdome que se alivia com o calor "
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckBox224
        '
        Me.CheckBox224.AutoSize = True
        Me.CheckBox224.Enabled = False
        Me.CheckBox224.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox224.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox224.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox224.Location = New System.Drawing.Point(412, 379)
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.Size = New System.Drawing.Size(391, 20)
        Me.CheckBox224.TabIndex = 441
        Me.CheckBox224.Text = "Dor abdominal e lombar que ocorre na menstruação "
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        Me.CheckBox223.AutoSize = True
        Me.CheckBox223.Enabled = False
        Me.CheckBox223.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox223.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox223.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox223.Location = New System.Drawing.Point(412, 360)
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.Size = New System.Drawing.Size(375, 20)
        Me.CheckBox223.TabIndex = 440
        Me.CheckBox223.Text = "Sangue menstrual vermelho escuro com coágulos "
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckBox218
        '
        Me.CheckBox218.AutoSize = True
        Me.CheckBox218.Enabled = False
        Me.CheckBox218.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox218.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox218.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox218.Location = New System.Drawing.Point(30, 418)
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.Size = New System.Drawing.Size(331, 20)
        Me.CheckBox218.TabIndex = 437
        Me.CheckBox218.Text = "Sangue menstrual vermelho claro e aquoso "
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox219
        '
        Me.CheckBox219.AutoSize = True
        Me.CheckBox219.Enabled = False
        Me.CheckBox219.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox219.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox219.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox219.Location = New System.Drawing.Point(412, 341)
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.Size = New System.Drawing.Size(423, 20)
        Me.CheckBox219.TabIndex = 439
        Me.CheckBox219.Text = "Sangue menstrual tem uma cor purpúrea e com coágulos "
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'CheckBox220
        '
        Me.CheckBox220.AutoSize = True
        Me.CheckBox220.Enabled = False
        Me.CheckBox220.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox220.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox220.Location = New System.Drawing.Point(412, 322)
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.Size = New System.Drawing.Size(387, 20)
        Me.CheckBox220.TabIndex = 438
        Me.CheckBox220.Text = "Sangue menstrual com cor acentuada e é pegajoso "
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'CheckBox221
        '
        Me.CheckBox221.AutoSize = True
        Me.CheckBox221.Enabled = False
        Me.CheckBox221.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox221.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox221.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox221.Location = New System.Drawing.Point(412, 303)
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.Size = New System.Drawing.Size(533, 20)
        Me.CheckBox221.TabIndex = 436
        Me.CheckBox221.Text = "Sangue menstrual vermelho nem pegajoso, nem aquoso e sem coágulos "
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox2.Location = New System.Drawing.Point(221, 468)
        Me.TextBox2.MaxLength = 15
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 22)
        Me.TextBox2.TabIndex = 434
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label127.Location = New System.Drawing.Point(9, 463)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(226, 25)
        Me.Label127.TabIndex = 435
        Me.Label127.Text = "Duração do ciclo menstrual"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox215
        '
        Me.CheckBox215.AutoSize = True
        Me.CheckBox215.Enabled = False
        Me.CheckBox215.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox215.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox215.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox215.Location = New System.Drawing.Point(661, 209)
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.Size = New System.Drawing.Size(98, 20)
        Me.CheckBox215.TabIndex = 433
        Me.CheckBox215.Text = "Hematúria"
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Enabled = False
        Me.CheckBox113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox113.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox113.Location = New System.Drawing.Point(389, 190)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(205, 20)
        Me.CheckBox113.TabIndex = 432
        Me.CheckBox113.Text = "Urina escassa e amarela "
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        Me.CheckBox209.AutoSize = True
        Me.CheckBox209.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox209.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox209.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox209.Location = New System.Drawing.Point(30, 33)
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.Size = New System.Drawing.Size(214, 20)
        Me.CheckBox209.TabIndex = 431
        Me.CheckBox209.Text = "Fezes finas e consistentes "
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        Me.CheckBox210.AutoSize = True
        Me.CheckBox210.Enabled = False
        Me.CheckBox210.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox210.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox210.Location = New System.Drawing.Point(389, 109)
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.Size = New System.Drawing.Size(145, 20)
        Me.CheckBox210.TabIndex = 430
        Me.CheckBox210.Text = "Fezes vermelhas"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        Me.CheckBox212.AutoSize = True
        Me.CheckBox212.Enabled = False
        Me.CheckBox212.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox212.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox212.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox212.Location = New System.Drawing.Point(389, 71)
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.Size = New System.Drawing.Size(253, 20)
        Me.CheckBox212.TabIndex = 429
        Me.CheckBox212.Text = "Fezes pegajosas como gelatina "
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        Me.CheckBox213.AutoSize = True
        Me.CheckBox213.Enabled = False
        Me.CheckBox213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox213.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox213.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox213.Location = New System.Drawing.Point(389, 52)
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.Size = New System.Drawing.Size(491, 20)
        Me.CheckBox213.TabIndex = 428
        Me.CheckBox213.Text = "Fezes moles e diluídas tal qual o quimo de cor amarela acentuada "
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckBox214
        '
        Me.CheckBox214.AutoSize = True
        Me.CheckBox214.Enabled = False
        Me.CheckBox214.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox214.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox214.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox214.Location = New System.Drawing.Point(389, 33)
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.Size = New System.Drawing.Size(325, 20)
        Me.CheckBox214.TabIndex = 427
        Me.CheckBox214.Text = "Fezes com sangue de cor vermelho-fresca "
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        Me.CheckBox130.AutoSize = True
        Me.CheckBox130.Enabled = False
        Me.CheckBox130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox130.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox130.Location = New System.Drawing.Point(30, 361)
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.Size = New System.Drawing.Size(130, 20)
        Me.CheckBox130.TabIndex = 424
        Me.CheckBox130.Text = "Hipomenorréia"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        Me.CheckBox132.AutoSize = True
        Me.CheckBox132.Enabled = False
        Me.CheckBox132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox132.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox132.Location = New System.Drawing.Point(30, 380)
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.Size = New System.Drawing.Size(111, 20)
        Me.CheckBox132.TabIndex = 425
        Me.CheckBox132.Text = "Amenorréia "
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        Me.CheckBox133.AutoSize = True
        Me.CheckBox133.Enabled = False
        Me.CheckBox133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox133.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox133.Location = New System.Drawing.Point(30, 399)
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox133.TabIndex = 426
        Me.CheckBox133.Text = "Dismenorréia ""cólicas"""
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        Me.CheckBox135.AutoSize = True
        Me.CheckBox135.Enabled = False
        Me.CheckBox135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox135.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox135.Location = New System.Drawing.Point(30, 437)
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.Size = New System.Drawing.Size(177, 20)
        Me.CheckBox135.TabIndex = 423
        Me.CheckBox135.Text = "Metrorragia, irregular "
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        Me.CheckBox136.AutoSize = True
        Me.CheckBox136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox136.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox136.Location = New System.Drawing.Point(30, 322)
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.Size = New System.Drawing.Size(233, 20)
        Me.CheckBox136.TabIndex = 422
        Me.CheckBox136.Text = "Se atrasar mais de 8 a 9 dias "
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        Me.CheckBox137.AutoSize = True
        Me.CheckBox137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox137.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox137.Location = New System.Drawing.Point(30, 303)
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.Size = New System.Drawing.Size(376, 20)
        Me.CheckBox137.TabIndex = 421
        Me.CheckBox137.Text = "Ciclo prolongado e escasso  com coloração clara "
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label128.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label128.Location = New System.Drawing.Point(9, 281)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(121, 25)
        Me.Label128.TabIndex = 420
        Me.Label128.Text = "28. Menstruação"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox122
        '
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Enabled = False
        Me.CheckBox122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox122.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox122.Location = New System.Drawing.Point(661, 190)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(85, 20)
        Me.CheckBox122.TabIndex = 419
        Me.CheckBox122.Text = "Noctúria"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Enabled = False
        Me.CheckBox123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
    End Sub

End Class
End Namespace
