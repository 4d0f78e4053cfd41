Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.CheckBox123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox123.Location = New System.Drawing.Point(389, 247)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(143, 20)
        Me.CheckBox123.TabIndex = 418
        Me.CheckBox123.Text = "Enurese noturna "
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Enabled = False
        Me.CheckBox124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox124.Location = New System.Drawing.Point(389, 228)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(191, 20)
        Me.CheckBox124.TabIndex = 417
        Me.CheckBox124.Text = "Com  sangue /retenção "
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Enabled = False
        Me.CheckBox125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox125.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox125.Location = New System.Drawing.Point(389, 209)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(161, 20)
        Me.CheckBox125.TabIndex = 416
        Me.CheckBox125.Text = "Incontinência/solta "
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Enabled = False
        Me.CheckBox126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox126.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox126.Location = New System.Drawing.Point(30, 247)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(109, 20)
        Me.CheckBox126.TabIndex = 415
        Me.CheckBox126.Text = "Pouca urina"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Enabled = False
        Me.CheckBox127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox127.Location = New System.Drawing.Point(30, 228)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(102, 20)
        Me.CheckBox127.TabIndex = 414
        Me.CheckBox127.Text = "Muita urina"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox128.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox128.Location = New System.Drawing.Point(30, 209)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(154, 20)
        Me.CheckBox128.TabIndex = 413
        Me.CheckBox128.Text = "Clara e abundante"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        Me.CheckBox129.AutoSize = True
        Me.CheckBox129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox129.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox129.Location = New System.Drawing.Point(30, 190)
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.Size = New System.Drawing.Size(75, 20)
        Me.CheckBox129.TabIndex = 412
        Me.CheckBox129.Text = "Escura"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label129.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(9, 168)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(121, 25)
        Me.Label129.TabIndex = 411
        Me.Label129.Text = "27. Urina"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox106
        '
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Enabled = False
        Me.CheckBox106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox106.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox106.Location = New System.Drawing.Point(389, 90)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(309, 20)
        Me.CheckBox106.TabIndex = 410
        Me.CheckBox106.Text = "Fezes seguida de sangue de cor escura "
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Enabled = False
        Me.CheckBox107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox107.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox107.Location = New System.Drawing.Point(30, 128)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(171, 20)
        Me.CheckBox107.TabIndex = 409
        Me.CheckBox107.Text = "Fezes secas e duras"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Enabled = False
        Me.CheckBox108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox108.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox108.Location = New System.Drawing.Point(30, 109)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(147, 20)
        Me.CheckBox108.TabIndex = 408
        Me.CheckBox108.Text = "Fezes com muco "
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Enabled = False
        Me.CheckBox109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox109.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox109.Location = New System.Drawing.Point(30, 90)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(182, 20)
        Me.CheckBox109.TabIndex = 407
        Me.CheckBox109.Text = "Fezes finas com água "
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox110.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox110.Location = New System.Drawing.Point(30, 71)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(121, 20)
        Me.CheckBox110.TabIndex = 406
        Me.CheckBox110.Text = "Fezes retidas"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox111.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox111.Location = New System.Drawing.Point(30, 52)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(291, 20)
        Me.CheckBox111.TabIndex = 405
        Me.CheckBox111.Text = "Diarréia com alimentos não digeridos "
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label130.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(9, 11)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(121, 25)
        Me.Label130.TabIndex = 404
        Me.Label130.Text = "26. Fezes"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QTabPage22
        '
        Me.QTabPage22.ButtonOrder = 8
        Me.QTabPage22.ColorScheme.TabPageBackground1.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage22.ColorScheme.TabPageBackground2.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage22.Controls.Add(Me.Panel15)
        Me.QTabPage22.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage22.Name = "QTabPage22"
        Me.QTabPage22.PersistGuid = New System.Guid("b2cdb58b-2c33-44bd-8b66-f0b5748c532c")
        Me.QTabPage22.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage22.Text = "Inf. 9"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.CheckBox251)
        Me.Panel15.Controls.Add(Me.CheckBox204)
        Me.Panel15.Controls.Add(Me.ComboBox31)
        Me.Panel15.Controls.Add(Me.CheckBox244)
        Me.Panel15.Controls.Add(Me.CheckBox243)
        Me.Panel15.Controls.Add(Me.Label190)
        Me.Panel15.Controls.Add(Me.CheckBox242)
        Me.Panel15.Controls.Add(Me.CheckBox245)
        Me.Panel15.Controls.Add(Me.Label131)
        Me.Panel15.Controls.Add(Me.CheckBox236)
        Me.Panel15.Controls.Add(Me.CheckBox237)
        Me.Panel15.Controls.Add(Me.CheckBox238)
        Me.Panel15.Controls.Add(Me.CheckBox239)
        Me.Panel15.Controls.Add(Me.CheckBox240)
        Me.Panel15.Controls.Add(Me.CheckBox241)
        Me.Panel15.Controls.Add(Me.Label132)
        Me.Panel15.Controls.Add(Me.CheckBox217)
        Me.Panel15.Controls.Add(Me.CheckBox233)
        Me.Panel15.Controls.Add(Me.CheckBox234)
        Me.Panel15.Controls.Add(Me.CheckBox235)
        Me.Panel15.Controls.Add(Me.CheckBox216)
        Me.Panel15.Controls.Add(Me.CheckBox229)
        Me.Panel15.Controls.Add(Me.CheckBox230)
        Me.Panel15.Controls.Add(Me.CheckBox231)
        Me.Panel15.Controls.Add(Me.CheckBox232)
        Me.Panel15.Controls.Add(Me.Label133)
        Me.Panel15.Controls.Add(Me.CheckBox228)
        Me.Panel15.Controls.Add(Me.CheckBox131)
        Me.Panel15.Controls.Add(Me.CheckBox222)
        Me.Panel15.Controls.Add(Me.CheckBox226)
        Me.Panel15.Controls.Add(Me.CheckBox227)
        Me.Panel15.Controls.Add(Me.Label134)
        Me.Panel15.Controls.Add(Me.TextBox20)
        Me.Panel15.Controls.Add(Me.Label191)
        Me.Panel15.Location = New System.Drawing.Point(0, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1006, 507)
        Me.Panel15.TabIndex = 3
        '
        'CheckBox251
        '
        Me.CheckBox251.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox251.Enabled = False
        Me.CheckBox251.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox251.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox251.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox251.Location = New System.Drawing.Point(416, 438)
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.Size = New System.Drawing.Size(319, 21)
        Me.CheckBox251.TabIndex = 455
        Me.CheckBox251.Text = "Tontura aguda e forte com inicio súbito"
        Me.CheckBox251.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox251.UseVisualStyleBackColor = True
        '
        'CheckBox204
        '
        Me.CheckBox204.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox204.Enabled = False
        Me.CheckBox204.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox204.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox204.Location = New System.Drawing.Point(30, 438)
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.Size = New System.Drawing.Size(303, 21)
        Me.CheckBox204.TabIndex = 454
        Me.CheckBox204.Text = "Tontura crônica com inicio gradual"
        Me.CheckBox204.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'ComboBox31
        '
        Me.ComboBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox31.ForeColor = System.Drawing.Color.Black
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox31.Location = New System.Drawing.Point(143, 465)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox31.TabIndex = 453
        '
        'CheckBox244
        '
        Me.CheckBox244.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox244.Enabled = False
        Me.CheckBox244.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox244.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox244.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox244.Location = New System.Drawing.Point(416, 386)
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.Size = New System.Drawing.Size(524, 36)
        Me.CheckBox244.TabIndex = 452
        Me.CheckBox244.Text = "Vertigens acompanhada com cabeça pesada, muitas mucosidades, peito oprimido e náus" & _
            "eas "
        Me.CheckBox244.UseVisualStyleBackColor = True
        '
        'CheckBox243
        '
        Me.CheckBox243.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox243.Enabled = False
        Me.CheckBox243.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox243.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox243.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox243.Location = New System.Drawing.Point(416, 332)
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.Size = New System.Drawing.Size(524, 36)
        Me.CheckBox243.TabIndex = 451
        Me.CheckBox243.Text = "Vertigens acompanhada de agitação, irrascibilidade, insônia, abundância de sonhos" & _
            ", boca amarga "
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label190.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label190.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label190.Location = New System.Drawing.Point(9, 460)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(134, 25)
        Me.Label190.TabIndex = 422
        Me.Label190.Text = "33. Está grávida?"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox242
        '
        Me.CheckBox242.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox242.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox242.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox242.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox242.Location = New System.Drawing.Point(30, 386)
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.Size = New System.Drawing.Size(363, 53)
        Me.CheckBox242.TabIndex = 450
        Me.CheckBox242.Text = "Vertigens acompanhada com palpitações, insônia, astenia, inapetência, rosto lívido" & _
            ", lábios pálidos"
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'CheckBox245
        '
        Me.CheckBox245.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox245.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox245.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox245.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox245.Location = New System.Drawing.Point(30, 332)
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.Size = New System.Drawing.Size(363, 53)
        Me.CheckBox245.TabIndex = 449
        Me.CheckBox245.Text = "Vertigens acompanhada com ofuscações da vista, apatia, cansaço entre os lombos e " & _
            "os joelhos, espermatorréia, zumbidos de ouvido"
        Me.CheckBox245.UseVisualStyleBackColor = True
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label131.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label131.Location = New System.Drawing.Point(9, 309)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(226, 25)
        Me.Label131.TabIndex = 448
        Me.Label131.Text = "32. Vertigem / tontura"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox236
        '
        Me.CheckBox236.AutoSize = True
        Me.CheckBox236.Enabled = False
        Me.CheckBox236.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox236.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox236.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox236.Location = New System.Drawing.Point(416, 287)
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.Size = New System.Drawing.Size(289, 20)
        Me.CheckBox236.TabIndex = 447
        Me.CheckBox236.Text = "Catarro com sangue com cheiro fétido"
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'CheckBox237
        '
        Me.CheckBox237.AutoSize = True
        Me.CheckBox237.Enabled = False
        Me.CheckBox237.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox237.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox237.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox237.Location = New System.Drawing.Point(416, 268)
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox237.TabIndex = 446
        Me.CheckBox237.Text = "Flatulência fétida "
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'CheckBox238
        '
        Me.CheckBox238.AutoSize = True
        Me.CheckBox238.Enabled = False
        Me.CheckBox238.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox238.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox238.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox238.Location = New System.Drawing.Point(416, 249)
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.Size = New System.Drawing.Size(442, 20)
        Me.CheckBox238.TabIndex = 445
        Me.CheckBox238.Text = "Cheiro fétido proveniente de qualquer secreção e excreção "
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'CheckBox239
        '
        Me.CheckBox239.AutoSize = True
        Me.CheckBox239.Enabled = False
        Me.CheckBox239.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox239.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox239.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox239.Location = New System.Drawing.Point(30, 287)
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.Size = New System.Drawing.Size(140, 20)
        Me.CheckBox239.TabIndex = 444
        Me.CheckBox239.Text = "Cheiro de peixe "
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'CheckBox240
        '
        Me.CheckBox240.AutoSize = True
        Me.CheckBox240.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox240.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox240.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox240.Location = New System.Drawing.Point(30, 268)
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.Size = New System.Drawing.Size(115, 20)
        Me.CheckBox240.TabIndex = 443
        Me.CheckBox240.Text = "Hálito ácido "
        Me.CheckBox240.UseVisualStyleBackColor = True
        '
        'CheckBox241
        '
        Me.CheckBox241.AutoSize = True
        Me.CheckBox241.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox241.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox241.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox241.Location = New System.Drawing.Point(30, 249)
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.Size = New System.Drawing.Size(171, 20)
        Me.CheckBox241.TabIndex = 442
        Me.CheckBox241.Text = "Hálito fétido na boca"
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label132.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(9, 226)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(226, 25)
        Me.Label132.TabIndex = 441
        Me.Label132.Text = "31. Olfação"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox217
        '
        Me.CheckBox217.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox217.Enabled = False
        Me.CheckBox217.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox217.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox217.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox217.Location = New System.Drawing.Point(416, 171)
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.Size = New System.Drawing.Size(495, 37)
        Me.CheckBox217.TabIndex = 440
        Me.CheckBox217.Text = "Vômito de sangue fresco ou vermelho escuro com alimentos não digeridos "
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'CheckBox233
        '
        Me.CheckBox233.AutoSize = True
        Me.CheckBox233.Enabled = False
        Me.CheckBox233.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox233.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox233.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox233.Location = New System.Drawing.Point(416, 152)
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.Size = New System.Drawing.Size(178, 20)
        Me.CheckBox233.TabIndex = 439
        Me.CheckBox233.Text = "Vômito ácido e fétido "
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'CheckBox234
        '
        Me.CheckBox234.AutoSize = True
        Me.CheckBox234.Enabled = False
        Me.CheckBox234.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox234.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox234.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox234.Location = New System.Drawing.Point(416, 133)
        Me.CheckBox234.Name = "CheckBox234"
        Me.CheckBox234.Size = New System.Drawing.Size(263, 20)
        Me.CheckBox234.TabIndex = 438
        Me.CheckBox234.Text = "Vômito amarelo de sabor amargo "
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'CheckBox235
        '
        Me.CheckBox235.AutoSize = True
        Me.CheckBox235.Enabled = False
        Me.CheckBox235.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox235.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox235.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox235.Location = New System.Drawing.Point(416, 114)
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.Size = New System.Drawing.Size(495, 20)
        Me.CheckBox235.TabIndex = 437
        Me.CheckBox235.Text = "Vômito com alimentos não digeridos e sem cheiro ácido nem fétido "
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'CheckBox216
        '
        Me.CheckBox216.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox216.Enabled = False
        Me.CheckBox216.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox216.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox216.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox216.Location = New System.Drawing.Point(30, 190)
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.Size = New System.Drawing.Size(360, 36)
        Me.CheckBox216.TabIndex = 436
        Me.CheckBox216.Text = "Vômito constituído de catarros e de saliva claro e diluídos "
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox229
        '
        Me.CheckBox229.AutoSize = True
        Me.CheckBox229.Enabled = False
        Me.CheckBox229.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox229.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox229.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox229.Location = New System.Drawing.Point(30, 171)
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.Size = New System.Drawing.Size(169, 20)
        Me.CheckBox229.TabIndex = 435
        Me.CheckBox229.Text = "Arroto com som alto "
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckBox230
        '
        Me.CheckBox230.AutoSize = True
        Me.CheckBox230.Enabled = False
        Me.CheckBox230.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox230.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox230.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox230.Location = New System.Drawing.Point(30, 152)
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.Size = New System.Drawing.Size(196, 20)
        Me.CheckBox230.TabIndex = 434
        Me.CheckBox230.Text = "Arroto com cheiro ácido "
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        Me.CheckBox231.AutoSize = True
        Me.CheckBox231.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox231.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox231.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox231.Location = New System.Drawing.Point(30, 133)
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.Size = New System.Drawing.Size(261, 20)
        Me.CheckBox231.TabIndex = 433
        Me.CheckBox231.Text = "Soluço baixo, fraco e prolongado "
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'CheckBox232
        '
        Me.CheckBox232.AutoSize = True
        Me.CheckBox232.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox232.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox232.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox232.Location = New System.Drawing.Point(30, 114)
        Me.CheckBox232.Name = "CheckBox232"
        Me.CheckBox232.Size = New System.Drawing.Size(183, 20)
        Me.CheckBox232.TabIndex = 432
        Me.CheckBox232.Text = "Soluço ruidoso e forte "
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label133.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label133.Location = New System.Drawing.Point(9, 91)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(226, 25)
        Me.Label133.TabIndex = 431
        Me.Label133.Text = "30. Soluço, arroto e vômito"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox228
        '
        Me.CheckBox228.AutoSize = True
        Me.CheckBox228.Enabled = False
        Me.CheckBox228.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox228.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox228.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox228.Location = New System.Drawing.Point(30, 72)
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.Size = New System.Drawing.Size(363, 20)
        Me.CheckBox228.TabIndex = 430
        Me.CheckBox228.Text = "Leucorréia amarela, pegajosa com cheiro fétido "
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        Me.CheckBox131.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.CheckBox131.Enabled = False
        Me.CheckBox131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox131.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox131.Location = New System.Drawing.Point(416, 53)
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.Size = New System.Drawing.Size(503, 39)
        Me.CheckBox131.TabIndex = 429
        Me.CheckBox131.Text = "Leucorréia aquosa e opaca, acompanhada de dor e frio no abdome e região lombar "
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        Me.CheckBox222.AutoSize = True
        Me.CheckBox222.Enabled = False
        Me.CheckBox222.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox222.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox222.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox222.Location = New System.Drawing.Point(416, 34)
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.Size = New System.Drawing.Size(445, 20)
        Me.CheckBox222.TabIndex = 428
        Me.CheckBox222.Text = "Secreção constante de leucorréia rosada com pouco cheiro "
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        Me.CheckBox226.AutoSize = True
        Me.CheckBox226.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox226.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox226.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox226.Location = New System.Drawing.Point(30, 53)
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.Size = New System.Drawing.Size(293, 20)
        Me.CheckBox226.TabIndex = 427
        Me.CheckBox226.Text = "Leucorréia abundante aquosa e fluida "
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        Me.CheckBox227.AutoSize = True
        Me.CheckBox227.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox227.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox227.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox227.Location = New System.Drawing.Point(30, 34)
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.Size = New System.Drawing.Size(303, 20)
        Me.CheckBox227.TabIndex = 426
        Me.CheckBox227.Text = "Leucorréia abundante aquosa e branca "
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label134.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label134.Location = New System.Drawing.Point(9, 11)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(134, 25)
        Me.Label134.TabIndex = 425
        Me.Label134.Text = "29. Leucorréia"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.TextBox20.Location = New System.Drawing.Point(416, 463)
        Me.TextBox20.MaxLength = 30
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(383, 22)
        Me.TextBox20.TabIndex = 424
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label191.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label191.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label191.Location = New System.Drawing.Point(289, 460)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(140, 25)
        Me.Label191.TabIndex = 423
        Me.Label191.Text = "Quanto tempo?"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'QTabPage23
        '
        Me.QTabPage23.ButtonOrder = 9
        Me.QTabPage23.ColorScheme.TabPageBackground1.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage23.ColorScheme.TabPageBackground2.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage23.Controls.Add(Me.Panel16)
        Me.QTabPage23.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage23.Name = "QTabPage23"
        Me.QTabPage23.PersistGuid = New System.Guid("da3d19b9-098c-4518-80c7-877519d41af7")
        Me.QTabPage23.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage23.Text = "Outros sintomas"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label238)
        Me.Panel16.Controls.Add(Me.CloudStartMenuButton2)
        Me.Panel16.Controls.Add(Me.sintomaspaciente)
        Me.Panel16.Controls.Add(Me.sintoma)
        Me.Panel16.Controls.Add(Me.Label245)
        Me.Panel16.Controls.Add(Me.ComboBox6)
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1006, 507)
        Me.Panel16.TabIndex = 3
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.Blue
        Me.Label238.Location = New System.Drawing.Point(485, 33)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(98, 31)
        Me.Label238.TabIndex = 428
        Me.Label238.Text = "DEMO"
        '
        'CloudStartMenuButton2
        '
        Me.CloudStartMenuButton2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton2.Location = New System.Drawing.Point(617, 33)
        Me.CloudStartMenuButton2.Name = "CloudStartMenuButton2"
        Me.CloudStartMenuButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.CloudStartMenuButton2.Size = New System.Drawing.Size(253, 38)
        Me.CloudStartMenuButton2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CloudStartMenuButton2.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton2.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton2.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton2.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton2.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton2.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton2.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton2.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton2.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton2.TabIndex = 444
        Me.CloudStartMenuButton2.Text = "Apagar item selecionado"
        Me.CloudStartMenuButton2.Values.ExtraText = ""
        Me.CloudStartMenuButton2.Values.Image = Nothing
        Me.CloudStartMenuButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton2.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton2.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton2.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton2.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton2.Values.Text = "Apagar item selecionado"
        '
        'sintomaspaciente
        '
        Me.sintomaspaciente.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.sintomaspaciente.BackColor = System.Drawing.Color.White
        Me.sintomaspaciente.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader47})
        Me.sintomaspaciente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sintomaspaciente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sintomaspaciente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sintomaspaciente.FullRowSelect = True
        Me.sintomaspaciente.GridLines = True
        Me.sintomaspaciente.HideSelection = False
        Me.sintomaspaciente.Location = New System.Drawing.Point(522, 77)
        Me.sintomaspaciente.Name = "sintomaspaciente"
        Me.sintomaspaciente.RightToLeftLayout = True
        Me.sintomaspaciente.Size = New System.Drawing.Size(428, 425)
        Me.sintomaspaciente.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.sintomaspaciente.TabIndex = 439
        Me.sintomaspaciente.UseCompatibleStateImageBehavior = False
        Me.sintomaspaciente.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "Sintoma do cliente"
        Me.ColumnHeader26.Width = 700
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = ""
        Me.ColumnHeader27.Width = 0
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = ""
        Me.ColumnHeader28.Width = 0
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = ""
        Me.ColumnHeader29.Width = 200
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Width = 0
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Width = 0
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Width = 200
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Width = 0
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Width = 0
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Width = 200
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Width = 0
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader47.Width = 0
        '
        'sintoma
        '
        Me.sintoma.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.sintoma.BackColor = System.Drawing.Color.White
        Me.sintoma.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46})
        Me.sintoma.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sintoma.Enabled = False
        Me.sintoma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.sintoma.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sintoma.FullRowSelect = True
        Me.sintoma.GridLines = True
        Me.sintoma.HideSelection = False
        Me.sintoma.Location = New System.Drawing.Point(48, 77)
        Me.sintoma.MultiSelect = False
        Me.sintoma.Name = "sintoma"
        Me.sintoma.RightToLeftLayout = True
        Me.sintoma.Size = New System.Drawing.Size(428, 425)
        Me.sintoma.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.sintoma.TabIndex = 438
        Me.sintoma.UseCompatibleStateImageBehavior = False
        Me.sintoma.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "Sintoma"
        Me.ColumnHeader37.Width = 700
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = ""
        Me.ColumnHeader38.Width = 0
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = ""
        Me.ColumnHeader39.Width = 0
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = ""
        Me.ColumnHeader40.Width = 0
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Width = 0
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Width = 0
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Width = 0
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Width = 0
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Width = 0
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Width = 0
        '
        'Label245
        '
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label245.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label245.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label245.Location = New System.Drawing.Point(46, 17)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(181, 25)
        Me.Label245.TabIndex = 437
        Me.Label245.Text = "34. Outros sintomas"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Boca, garganta e lábios", "Cardiovascular", "Emocional", "Face", "Fala", "Gastrintestinal", "Ginecológicas", "Hepático", "Hormonal", "Local dos sintomas", "Membros", "Nariz", "Neurológico", "Olhos", "Outros", "Pele, músculos, nervos e ossos", "Respiratório", "Sono", "Transpiração", "Urina", "Urológico ou genital masculino"})
        Me.ComboBox6.Location = New System.Drawing.Point(48, 47)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(428, 24)
        Me.ComboBox6.Sorted = True
        Me.ComboBox6.TabIndex = 436
        '
        'QTabPage2
        '
        Me.QTabPage2.ButtonOrder = 1
        Me.QTabPage2.ColorScheme.TabPageBackground1.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage2.ColorScheme.TabPageBackground2.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage2.Controls.Add(Me.fundu1)
        Me.QTabPage2.Location = New System.Drawing.Point(0, 51)
        Me.QTabPage2.Name = "QTabPage2"
        Me.QTabPage2.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage2.Size = New System.Drawing.Size(1017, 547)
        Me.QTabPage2.Text = "Língua"
        '
        'fundu1
        '
        Me.fundu1.BackColor = System.Drawing.Color.White
        Me.fundu1.Controls.Add(Me.Label235)
        Me.fundu1.Controls.Add(Me.QTabControl2)
        Me.fundu1.Controls.Add(Me.PictureBox8)
        Me.fundu1.Controls.Add(Me.PictureBox3)
        Me.fundu1.Location = New System.Drawing.Point(0, 0)
        Me.fundu1.Name = "fundu1"
        Me.fundu1.Size = New System.Drawing.Size(1013, 548)
        Me.fundu1.TabIndex = 201
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.Blue
        Me.Label235.Location = New System.Drawing.Point(256, 51)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(98, 31)
        Me.Label235.TabIndex = 429
        Me.Label235.Text = "DEMO"
        '
        'QTabControl2
        '
        Me.QTabControl2.ActiveTabPage = Me.QTabPage24
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", Global.System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground1.SetColor("VistaBlack", Global.System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground2.SetColor("VistaBlack", Global.System.Drawing.Color.White, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", Global.System.Drawing.Color.Red, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBorder.SetColor("VistaBlack", Global.System.Drawing.Color.Red, False)
        Me.QTabControl2.ColorScheme.TabButtonHotBackground1.SetColor("VistaBlack", Global.System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(78, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonHotBackground2.SetColor("VistaBlack", Global.System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(142, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonHotBorder.SetColor("VistaBlack", Global.System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(142, Byte), Integer)), False)
        Me.QTabControl2.Controls.Add(Me.QTabPage24)
        Me.QTabControl2.Controls.Add(Me.QTabPage25)
        Me.QTabControl2.Controls.Add(Me.QTabPage26)
        Me.QTabControl2.Location = New System.Drawing.Point(435, 3)
        Me.QTabControl2.Name = "QTabControl2"
        Me.QTabControl2.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl2.Size = New System.Drawing.Size(542, 536)
        Me.QTabControl2.TabIndex = 219
        Me.QTabControl2.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl2.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.Full
        Me.QTabControl2.Text = "QTabControl2"
        Me.QTabControl2.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage24
        '
        Me.QTabPage24.ButtonOrder = 0
        Me.QTabPage24.ColorScheme.TabPageBackground1.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage24.ColorScheme.TabPageBackground2.SetColor("LunaBlue", Global.System.Drawing.Color.White, False)
        Me.QTabPage24.Controls.Add(Me.Panel17)
    End Sub

End Class
End Namespace
