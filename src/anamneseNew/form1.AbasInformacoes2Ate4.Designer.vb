Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        '
        'ComboBox21
        '
        Me.ComboBox21.Items.AddRange(New Object() {"Normal", "Amargo", "Doce", "Ácido", "Picante", "Salgado"})
        Me.ComboBox21.Location = New System.Drawing.Point(226, 464)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(274, 24)
        Me.ComboBox21.TabIndex = 445
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label150.Location = New System.Drawing.Point(10, 463)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(252, 25)
        Me.Label150.TabIndex = 444
        Me.Label150.Text = "Qual o seu sabor preferido?"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox19
        '
        Me.ComboBox19.Enabled = False
        Me.ComboBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox19.ForeColor = System.Drawing.Color.Black
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox19.Location = New System.Drawing.Point(337, 53)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox19.TabIndex = 443
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label145.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label145.Location = New System.Drawing.Point(10, 48)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(326, 25)
        Me.Label145.TabIndex = 423
        Me.Label145.Text = "Há o equilíbrio relativo entre o yin e o yang?"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.White
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Primavera", "Verão", "Final de verão", "Outono", "Inverno"})
        Me.ComboBox5.Location = New System.Drawing.Point(346, 396)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(239, 24)
        Me.ComboBox5.TabIndex = 442
        '
        'Label195
        '
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label195.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label195.Location = New System.Drawing.Point(10, 149)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(116, 25)
        Me.Label195.TabIndex = 427
        Me.Label195.Text = "Houve lesão?"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label157.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label157.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label157.Location = New System.Drawing.Point(10, 395)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(345, 25)
        Me.Label157.TabIndex = 441
        Me.Label157.Text = "5. Qual a época do ano que você mais gosta?"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label193.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label193.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label193.Location = New System.Drawing.Point(10, 81)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(142, 25)
        Me.Label193.TabIndex = 424
        Me.Label193.Text = "Afetou o humor?"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Normal", "Amargo", "Doce", "Ácido e pútrido", "Ausência de paladar", "Picante"})
        Me.ComboBox2.Location = New System.Drawing.Point(261, 430)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(274, 24)
        Me.ComboBox2.TabIndex = 440
        '
        'Label194
        '
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label194.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label194.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label194.Location = New System.Drawing.Point(10, 114)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(142, 25)
        Me.Label194.TabIndex = 426
        Me.Label194.Text = "Afetou a função?"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label200.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label200.Location = New System.Drawing.Point(10, 429)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(252, 25)
        Me.Label200.TabIndex = 439
        Me.Label200.Text = "6. Sente gosto estranho na boca?"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'houvele
        '
        Me.houvele.BackColor = System.Drawing.Color.White
        Me.houvele.Enabled = False
        Me.houvele.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.houvele.ForeColor = System.Drawing.Color.Black
        Me.houvele.FormattingEnabled = True
        Me.houvele.Items.AddRange(New Object() {"Sim", "Não"})
        Me.houvele.Location = New System.Drawing.Point(144, 154)
        Me.houvele.Name = "houvele"
        Me.houvele.Size = New System.Drawing.Size(92, 24)
        Me.houvele.TabIndex = 449
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox13.ForeColor = System.Drawing.Color.Black
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Sim", "Não"})
        Me.ComboBox13.Location = New System.Drawing.Point(209, 263)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox13.TabIndex = 438
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox12.ForeColor = System.Drawing.Color.Black
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Frio", "Calor"})
        Me.ComboBox12.Location = New System.Drawing.Point(198, 229)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox12.TabIndex = 437
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label199.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label199.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label199.Location = New System.Drawing.Point(10, 258)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(188, 25)
        Me.Label199.TabIndex = 429
        Me.Label199.Text = "Alternância de frio e calor"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'estadodegeneracao
        '
        Me.estadodegeneracao.Enabled = False
        Me.estadodegeneracao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.estadodegeneracao.ForeColor = System.Drawing.Color.Black
        Me.estadodegeneracao.FormattingEnabled = True
        Me.estadodegeneracao.Items.AddRange(New Object() {"Sim", "Não"})
        Me.estadodegeneracao.Location = New System.Drawing.Point(268, 192)
        Me.estadodegeneracao.Name = "estadodegeneracao"
        Me.estadodegeneracao.Size = New System.Drawing.Size(92, 24)
        Me.estadodegeneracao.TabIndex = 436
        '
        'ComboBox4
        '
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Verde", "Azul", "Vermelho", "Amarelo", "Branco", "Preto"})
        Me.ComboBox4.Location = New System.Drawing.Point(139, 364)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(239, 24)
        Me.ComboBox4.TabIndex = 435
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label144.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label144.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label144.Location = New System.Drawing.Point(10, 363)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(121, 25)
        Me.Label144.TabIndex = 434
        Me.Label144.Text = "4. Cor preferida"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox3
        '
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Esverdeado", "Avermelhado", "Amarelado", "Pálido", "Enegrecido"})
        Me.ComboBox3.Location = New System.Drawing.Point(133, 330)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(239, 24)
        Me.ComboBox3.TabIndex = 433
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label146.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label146.Location = New System.Drawing.Point(10, 329)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(121, 25)
        Me.Label146.TabIndex = 432
        Me.Label146.Text = "3. Cor do rosto"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label198.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label198.Location = New System.Drawing.Point(10, 224)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(177, 25)
        Me.Label198.TabIndex = 428
        Me.Label198.Text = "O que te incomoda mais"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'emoco
        '
        Me.emoco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.emoco.ForeColor = System.Drawing.Color.Black
        Me.emoco.FormattingEnabled = True
        Me.emoco.Items.AddRange(New Object() {"Raiva", "Alegria", "Preocupação", "Tristeza", "Medo"})
        Me.emoco.Location = New System.Drawing.Point(113, 296)
        Me.emoco.Name = "emoco"
        Me.emoco.Size = New System.Drawing.Size(239, 24)
        Me.emoco.TabIndex = 431
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label201.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label201.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label201.Location = New System.Drawing.Point(10, 295)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(121, 25)
        Me.Label201.TabIndex = 430
        Me.Label201.Text = "2. Emoções"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label196.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label196.Location = New System.Drawing.Point(10, 187)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(249, 25)
        Me.Label196.TabIndex = 425
        Me.Label196.Text = "Está em estágio de degeneração?"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'QTabPage16
        '
        Me.QTabPage16.ButtonOrder = 2
        Me.QTabPage16.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage16.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage16.Controls.Add(Me.Panel9)
        Me.QTabPage16.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage16.Name = "QTabPage16"
        Me.QTabPage16.PersistGuid = New System.Guid("2470f6b5-750e-47db-8f8a-2bf39b1e0603")
        Me.QTabPage16.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage16.Text = "Inf. 3"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label160)
        Me.Panel9.Controls.Add(Me.CloudStartMenuButton1)
        Me.Panel9.Controls.Add(Me.ComboBox1)
        Me.Panel9.Controls.Add(Me.dorpaciente)
        Me.Panel9.Controls.Add(Me.RichTextBox4)
        Me.Panel9.Controls.Add(Me.Label147)
        Me.Panel9.Controls.Add(Me.dortodas)
        Me.Panel9.Controls.Add(Me.Label148)
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1006, 507)
        Me.Panel9.TabIndex = 3
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Blue
        Me.Label160.Location = New System.Drawing.Point(499, 17)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(98, 31)
        Me.Label160.TabIndex = 428
        Me.Label160.Text = "DEMO"
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(617, 33)
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(253, 38)
        Me.CloudStartMenuButton1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CloudStartMenuButton1.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton1.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.TabIndex = 443
        Me.CloudStartMenuButton1.Text = "Apagar item selecionado"
        Me.CloudStartMenuButton1.Values.ExtraText = ""
        Me.CloudStartMenuButton1.Values.Image = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton1.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton1.Values.Text = "Apagar item selecionado"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Items.AddRange(New Object() {"Cabeça", "Tórax", "Abdominal", "Membros", "Coluna vertebral", "Outras dores"})
        Me.ComboBox1.Location = New System.Drawing.Point(48, 47)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(428, 22)
        Me.ComboBox1.TabIndex = 442
        '
        'dorpaciente
        '
        Me.dorpaciente.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.dorpaciente.BackColor = System.Drawing.Color.White
        Me.dorpaciente.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22})
        Me.dorpaciente.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dorpaciente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dorpaciente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dorpaciente.FullRowSelect = True
        Me.dorpaciente.GridLines = True
        Me.dorpaciente.HideSelection = False
        Me.dorpaciente.Location = New System.Drawing.Point(522, 77)
        Me.dorpaciente.Name = "dorpaciente"
        Me.dorpaciente.RightToLeftLayout = True
        Me.dorpaciente.Size = New System.Drawing.Size(428, 311)
        Me.dorpaciente.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.dorpaciente.TabIndex = 440
        Me.dorpaciente.UseCompatibleStateImageBehavior = False
        Me.dorpaciente.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Dores do cliente"
        Me.ColumnHeader5.Width = 700
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = ""
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = ""
        Me.ColumnHeader7.Width = 0
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = ""
        Me.ColumnHeader8.Width = 0
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Width = 0
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Width = 0
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Width = 0
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Width = 0
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Width = 0
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Width = 0
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = ""
        Me.ColumnHeader22.Width = 0
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox4.Location = New System.Drawing.Point(36, 419)
        Me.RichTextBox4.MaxLength = 253
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(934, 70)
        Me.RichTextBox4.TabIndex = 439
        Me.RichTextBox4.Text = ""
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label147.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label147.Location = New System.Drawing.Point(41, 400)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(585, 16)
        Me.Label147.TabIndex = 438
        Me.Label147.Text = "Em que situação a dor é mais intensa e incomoda mais e o onde se localiza  a dor?"
        '
        'dortodas
        '
        Me.dortodas.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.dortodas.BackColor = System.Drawing.Color.White
        Me.dortodas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.dortodas.Cursor = System.Windows.Forms.Cursors.Hand
        Me.dortodas.Enabled = False
        Me.dortodas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dortodas.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dortodas.FullRowSelect = True
        Me.dortodas.GridLines = True
        Me.dortodas.HideSelection = False
        Me.dortodas.Location = New System.Drawing.Point(48, 77)
        Me.dortodas.MultiSelect = False
        Me.dortodas.Name = "dortodas"
        Me.dortodas.RightToLeftLayout = True
        Me.dortodas.Size = New System.Drawing.Size(428, 311)
        Me.dortodas.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.dortodas.TabIndex = 437
        Me.dortodas.UseCompatibleStateImageBehavior = False
        Me.dortodas.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Dor"
        Me.ColumnHeader2.Width = 700
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = ""
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Width = 0
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Width = 0
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Width = 0
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Width = 0
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label148.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label148.Location = New System.Drawing.Point(46, 17)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(181, 25)
        Me.Label148.TabIndex = 436
        Me.Label148.Text = "7. Região da dor"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'QTabPage17
        '
        Me.QTabPage17.ButtonOrder = 3
        Me.QTabPage17.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage17.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage17.Controls.Add(Me.Panel10)
        Me.QTabPage17.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage17.Name = "QTabPage17"
        Me.QTabPage17.PersistGuid = New System.Guid("4e8a41af-911f-4441-a186-6c303ab98c11")
        Me.QTabPage17.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage17.Text = "Inf. 4"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label161)
        Me.Panel10.Controls.Add(Me.CheckBox250)
        Me.Panel10.Controls.Add(Me.CheckBox248)
        Me.Panel10.Controls.Add(Me.CheckBox175)
        Me.Panel10.Controls.Add(Me.CheckBox174)
        Me.Panel10.Controls.Add(Me.CheckBox176)
        Me.Panel10.Controls.Add(Me.trism)
        Me.Panel10.Controls.Add(Me.CheckBox177)
        Me.Panel10.Controls.Add(Me.Label204)
        Me.Panel10.Controls.Add(Me.CheckBox157)
        Me.Panel10.Controls.Add(Me.Label206)
        Me.Panel10.Controls.Add(Me.CheckBox156)
        Me.Panel10.Controls.Add(Me.Label203)
        Me.Panel10.Controls.Add(Me.CheckBox155)
        Me.Panel10.Controls.Add(Me.CheckBox154)
        Me.Panel10.Controls.Add(Me.CheckBox140)
        Me.Panel10.Controls.Add(Me.CheckBox141)
        Me.Panel10.Controls.Add(Me.CheckBox142)
        Me.Panel10.Controls.Add(Me.CheckBox143)
        Me.Panel10.Controls.Add(Me.CheckBox144)
        Me.Panel10.Controls.Add(Me.CheckBox145)
        Me.Panel10.Controls.Add(Me.CheckBox153)
        Me.Panel10.Controls.Add(Me.Label202)
        Me.Panel10.Controls.Add(Me.CheckBox139)
        Me.Panel10.Controls.Add(Me.CheckBox138)
        Me.Panel10.Controls.Add(Me.CheckBox134)
        Me.Panel10.Controls.Add(Me.CheckBox118)
        Me.Panel10.Controls.Add(Me.CheckBox119)
        Me.Panel10.Controls.Add(Me.CheckBox120)
        Me.Panel10.Controls.Add(Me.CheckBox121)
        Me.Panel10.Controls.Add(Me.Label60)
        Me.Panel10.Controls.Add(Me.CheckBox114)
        Me.Panel10.Controls.Add(Me.CheckBox115)
        Me.Panel10.Controls.Add(Me.CheckBox116)
        Me.Panel10.Controls.Add(Me.CheckBox117)
        Me.Panel10.Controls.Add(Me.Label159)
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1006, 507)
        Me.Panel10.TabIndex = 3
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Blue
        Me.Label161.Location = New System.Drawing.Point(747, 162)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(98, 31)
        Me.Label161.TabIndex = 428
        Me.Label161.Text = "DEMO"
        '
        'CheckBox250
        '
        Me.CheckBox250.Enabled = False
        Me.CheckBox250.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox250.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox250.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox250.Location = New System.Drawing.Point(265, 428)
        Me.CheckBox250.Name = "CheckBox250"
        Me.CheckBox250.Size = New System.Drawing.Size(257, 24)
        Me.CheckBox250.TabIndex = 443
        Me.CheckBox250.Text = "Movimento das asas do nariz "
        Me.CheckBox250.UseVisualStyleBackColor = True
        '
        'CheckBox248
        '
        Me.CheckBox248.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox248.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox248.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox248.Location = New System.Drawing.Point(30, 428)
        Me.CheckBox248.Name = "CheckBox248"
        Me.CheckBox248.Size = New System.Drawing.Size(150, 24)
        Me.CheckBox248.TabIndex = 442
        Me.CheckBox248.Text = "Sinusite"
        Me.CheckBox248.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        Me.CheckBox175.Enabled = False
        Me.CheckBox175.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox175.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox175.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox175.Location = New System.Drawing.Point(585, 408)
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.Size = New System.Drawing.Size(350, 24)
        Me.CheckBox175.TabIndex = 438
        Me.CheckBox175.Text = "Ponta do nariz congestionada ou com erupção "
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckBox174
        '
        Me.CheckBox174.Enabled = False
        Me.CheckBox174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox174.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox174.Location = New System.Drawing.Point(585, 347)
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.Size = New System.Drawing.Size(131, 24)
        Me.CheckBox174.TabIndex = 437
        Me.CheckBox174.Text = "Hélice rosada "
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox176
        '
        Me.CheckBox176.Enabled = False
        Me.CheckBox176.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox176.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox176.Location = New System.Drawing.Point(265, 408)
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.Size = New System.Drawing.Size(274, 24)
        Me.CheckBox176.TabIndex = 436
        Me.CheckBox176.Text = "Secreção constante com mal cheiro "
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'trism
        '
        Me.trism.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.trism.ForeColor = System.Drawing.Color.Black
        Me.trism.FormattingEnabled = True
        Me.trism.Items.AddRange(New Object() {"Sim", "Não"})
        Me.trism.Location = New System.Drawing.Point(224, 462)
        Me.trism.Name = "trism"
        Me.trism.Size = New System.Drawing.Size(92, 24)
        Me.trism.TabIndex = 441
        '
        'CheckBox177
        '
        Me.CheckBox177.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox177.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox177.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox177.Location = New System.Drawing.Point(30, 408)
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.Size = New System.Drawing.Size(150, 24)
        Me.CheckBox177.TabIndex = 434
        Me.CheckBox177.Text = "Secreção aquosa "
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'Label204
        '
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label204.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label204.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label204.Location = New System.Drawing.Point(9, 380)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(88, 25)
        Me.Label204.TabIndex = 409
        Me.Label204.Text = "12. Nariz"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox157
        '
        Me.CheckBox157.Enabled = False
        Me.CheckBox157.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox157.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox157.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox157.Location = New System.Drawing.Point(265, 347)
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.Size = New System.Drawing.Size(287, 24)
        Me.CheckBox157.TabIndex = 439
        Me.CheckBox157.Text = "Secreção purulenta do ouvido interno "
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'Label206
        '
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label206.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label206.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label206.Location = New System.Drawing.Point(9, 461)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(204, 25)
        Me.Label206.TabIndex = 440
        Me.Label206.Text = "13. Tem trismo ou bruxismo?"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox156
        '
        Me.CheckBox156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox156.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox156.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox156.Location = New System.Drawing.Point(30, 347)
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.Size = New System.Drawing.Size(183, 24)
        Me.CheckBox156.TabIndex = 435
        Me.CheckBox156.Text = "Hélice flácida e negra"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label203.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label203.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label203.Location = New System.Drawing.Point(9, 319)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(88, 25)
        Me.Label203.TabIndex = 410
        Me.Label203.Text = "11. Orelhas"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'CheckBox155
        '
        Me.CheckBox155.AutoSize = True
        Me.CheckBox155.Enabled = False
        Me.CheckBox155.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox155.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox155.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox155.Location = New System.Drawing.Point(409, 271)
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.Size = New System.Drawing.Size(526, 20)
        Me.CheckBox155.TabIndex = 433
        Me.CheckBox155.Text = "Olhos que se desvia para cima e a vista desviada para os lados ou reta"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        Me.CheckBox154.AutoSize = True
        Me.CheckBox154.Enabled = False
        Me.CheckBox154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox154.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox154.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox154.Location = New System.Drawing.Point(409, 252)
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.Size = New System.Drawing.Size(251, 20)
        Me.CheckBox154.TabIndex = 432
        Me.CheckBox154.Text = "Olhos fechados e se nega a ver "
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        Me.CheckBox140.AutoSize = True
        Me.CheckBox140.Enabled = False
        Me.CheckBox140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox140.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox140.Location = New System.Drawing.Point(409, 233)
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.Size = New System.Drawing.Size(368, 20)
        Me.CheckBox140.TabIndex = 431
        Me.CheckBox140.Text = "Olhos excessivamente abertos e com ansiedade "
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        Me.CheckBox141.AutoSize = True
        Me.CheckBox141.Enabled = False
        Me.CheckBox141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox141.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox141.Location = New System.Drawing.Point(409, 214)
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.Size = New System.Drawing.Size(174, 20)
        Me.CheckBox141.TabIndex = 430
        Me.CheckBox141.Text = "Olhos avermelhados "
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        Me.CheckBox142.AutoSize = True
        Me.CheckBox142.Enabled = False
        Me.CheckBox142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox142.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox142.Location = New System.Drawing.Point(30, 290)
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.Size = New System.Drawing.Size(233, 20)
        Me.CheckBox142.TabIndex = 429
        Me.CheckBox142.Text = "Olhos entreabertos ao dormir "
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        Me.CheckBox143.AutoSize = True
        Me.CheckBox143.Enabled = False
        Me.CheckBox143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox143.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox143.Location = New System.Drawing.Point(30, 271)
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.Size = New System.Drawing.Size(347, 20)
        Me.CheckBox143.TabIndex = 428
        Me.CheckBox143.Text = "Cantos dos olhos avermelhados e com úlcera "
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        Me.CheckBox144.AutoSize = True
        Me.CheckBox144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox144.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox144.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox144.Location = New System.Drawing.Point(30, 252)
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.Size = New System.Drawing.Size(121, 20)
        Me.CheckBox144.TabIndex = 427
        Me.CheckBox144.Text = "Olhos fundos "
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        Me.CheckBox145.AutoSize = True
        Me.CheckBox145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox145.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox145.Location = New System.Drawing.Point(30, 233)
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.Size = New System.Drawing.Size(148, 20)
        Me.CheckBox145.TabIndex = 426
        Me.CheckBox145.Text = "Órbitas inchadas "
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        Me.CheckBox153.AutoSize = True
        Me.CheckBox153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox153.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox153.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox153.Location = New System.Drawing.Point(30, 214)
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.Size = New System.Drawing.Size(286, 20)
        Me.CheckBox153.TabIndex = 425
        Me.CheckBox153.Text = "Pálpebras inchadas e avermelhadas "
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label202.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label202.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label202.Location = New System.Drawing.Point(9, 191)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(134, 25)
        Me.Label202.TabIndex = 424
        Me.Label202.Text = "10. Olhos"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox139
        '
        Me.CheckBox139.AutoSize = True
        Me.CheckBox139.Enabled = False
        Me.CheckBox139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox139.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox139.Location = New System.Drawing.Point(466, 143)
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox139.TabIndex = 423
        Me.CheckBox139.Text = "Caspa"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        Me.CheckBox138.AutoSize = True
        Me.CheckBox138.Enabled = False
        Me.CheckBox138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox138.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox138.Location = New System.Drawing.Point(466, 124)
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.Size = New System.Drawing.Size(235, 20)
        Me.CheckBox138.TabIndex = 422
        Me.CheckBox138.Text = "Cabelos secos e quebradiços"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        Me.CheckBox134.AutoSize = True
        Me.CheckBox134.Enabled = False
        Me.CheckBox134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox134.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox134.Location = New System.Drawing.Point(466, 105)
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.Size = New System.Drawing.Size(155, 20)
        Me.CheckBox134.TabIndex = 421
        Me.CheckBox134.Text = "Queda de cabelos"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Enabled = False
        Me.CheckBox118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox118.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox118.Location = New System.Drawing.Point(30, 162)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(145, 20)
        Me.CheckBox118.TabIndex = 420
        Me.CheckBox118.Text = "Cabelos brancos"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox119.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox119.Location = New System.Drawing.Point(30, 143)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(230, 20)
        Me.CheckBox119.TabIndex = 419
        Me.CheckBox119.Text = "Queda de cabelos em jovens"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox120.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox120.Location = New System.Drawing.Point(30, 124)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(224, 20)
        Me.CheckBox120.TabIndex = 418
        Me.CheckBox120.Text = "Queda de cabelos repentina"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox121.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox121.Location = New System.Drawing.Point(30, 105)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(389, 20)
        Me.CheckBox121.TabIndex = 417
        Me.CheckBox121.Text = "Poucos cabelos e sem brilho que cai com facilidade"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label60.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label60.Location = New System.Drawing.Point(9, 82)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(134, 25)
        Me.Label60.TabIndex = 416
        Me.Label60.Text = "9. Cabelos"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox114
        '
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Enabled = False
        Me.CheckBox114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox114.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox114.Location = New System.Drawing.Point(466, 53)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(428, 20)
        Me.CheckBox114.TabIndex = 415
        Me.CheckBox114.Text = "Movimento involuntário da cabeça em crianças ou adultos"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Enabled = False
        Me.CheckBox115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)

    End Sub

End Class
End Namespace
