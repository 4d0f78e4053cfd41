Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'RadioButton165
        '
        Me.RadioButton165.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton165.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton165.Name = "RadioButton165"
        Me.RadioButton165.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton165.TabIndex = 30
        Me.RadioButton165.TabStop = True
        Me.RadioButton165.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel89
        '
        Me.TableLayoutPanel89.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel89.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel89.ColumnCount = 4
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel89.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel89.Controls.Add(Me.RadioButton166, 2, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.LinkLabel53, 1, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.Label119, 0, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.RadioButton167, 3, 0)
        Me.TableLayoutPanel89.Location = New System.Drawing.Point(50, 421)
        Me.TableLayoutPanel89.Name = "TableLayoutPanel89"
        Me.TableLayoutPanel89.RowCount = 1
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel89.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel89.Size = New System.Drawing.Size(373, 38)
        Me.TableLayoutPanel89.TabIndex = 193
        '
        'RadioButton166
        '
        Me.RadioButton166.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton166.Enabled = False
        Me.RadioButton166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton166.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton166.Name = "RadioButton166"
        Me.RadioButton166.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton166.TabIndex = 32
        Me.RadioButton166.TabStop = True
        Me.RadioButton166.UseVisualStyleBackColor = True
        '
        'LinkLabel53
        '
        Me.LinkLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel53.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel53.Name = "LinkLabel53"
        Me.LinkLabel53.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel53.TabIndex = 31
        Me.LinkLabel53.TabStop = True
        Me.LinkLabel53.Text = "VB24"
        Me.LinkLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label119.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(6, 3)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(93, 32)
        Me.Label119.TabIndex = 17
        Me.Label119.Text = "Vesícula biliar"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton167
        '
        Me.RadioButton167.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton167.Enabled = False
        Me.RadioButton167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton167.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton167.Name = "RadioButton167"
        Me.RadioButton167.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton167.TabIndex = 33
        Me.RadioButton167.TabStop = True
        Me.RadioButton167.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel90
        '
        Me.TableLayoutPanel90.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel90.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel90.ColumnCount = 4
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel90.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel90.Controls.Add(Me.LinkLabel54, 1, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.RadioButton168, 2, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.Label120, 0, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.RadioButton169, 3, 0)
        Me.TableLayoutPanel90.Location = New System.Drawing.Point(50, 456)
        Me.TableLayoutPanel90.Name = "TableLayoutPanel90"
        Me.TableLayoutPanel90.RowCount = 1
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel90.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel90.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel90.TabIndex = 194
        '
        'LinkLabel54
        '
        Me.LinkLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel54.LinkColor = System.Drawing.Color.White
        Me.LinkLabel54.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel54.Name = "LinkLabel54"
        Me.LinkLabel54.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel54.TabIndex = 34
        Me.LinkLabel54.TabStop = True
        Me.LinkLabel54.Text = "VC3"
        Me.LinkLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton168
        '
        Me.RadioButton168.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton168.Enabled = False
        Me.RadioButton168.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton168.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton168.Name = "RadioButton168"
        Me.RadioButton168.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton168.TabIndex = 35
        Me.RadioButton168.TabStop = True
        Me.RadioButton168.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(6, 3)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(93, 29)
        Me.Label120.TabIndex = 17
        Me.Label120.Text = "Bexiga"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton169
        '
        Me.RadioButton169.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton169.Enabled = False
        Me.RadioButton169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton169.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton169.Name = "RadioButton169"
        Me.RadioButton169.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton169.TabIndex = 36
        Me.RadioButton169.TabStop = True
        Me.RadioButton169.UseVisualStyleBackColor = True
        '
        'QTabPage5
        '
        Me.QTabPage5.ButtonOrder = 4
        Me.QTabPage5.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage5.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage5.Controls.Add(Me.fundu4)
        Me.QTabPage5.Location = New System.Drawing.Point(0, 51)
        Me.QTabPage5.Name = "QTabPage5"
        Me.QTabPage5.PersistGuid = New System.Guid("c8643ae5-0644-4362-8c22-1b09c1f5b5bb")
        Me.QTabPage5.Size = New System.Drawing.Size(1017, 547)
        Me.QTabPage5.Text = "Olho"
        '
        'fundu4
        '
        Me.fundu4.BackColor = System.Drawing.Color.White
        Me.fundu4.Controls.Add(Me.Label237)
        Me.fundu4.Controls.Add(Me.Label164)
        Me.fundu4.Controls.Add(Me.CheckBox257)
        Me.fundu4.Controls.Add(Me.CheckBox252)
        Me.fundu4.Controls.Add(Me.CheckBox19)
        Me.fundu4.Controls.Add(Me.CheckBox15)
        Me.fundu4.Controls.Add(Me.CheckBox16)
        Me.fundu4.Controls.Add(Me.CheckBox17)
        Me.fundu4.Controls.Add(Me.CheckBox18)
        Me.fundu4.Controls.Add(Me.CheckBox11)
        Me.fundu4.Controls.Add(Me.CheckBox12)
        Me.fundu4.Controls.Add(Me.CheckBox13)
        Me.fundu4.Controls.Add(Me.CheckBox14)
        Me.fundu4.Controls.Add(Me.CheckBox7)
        Me.fundu4.Controls.Add(Me.CheckBox8)
        Me.fundu4.Controls.Add(Me.CheckBox9)
        Me.fundu4.Controls.Add(Me.CheckBox10)
        Me.fundu4.Controls.Add(Me.CheckBox5)
        Me.fundu4.Controls.Add(Me.CheckBox6)
        Me.fundu4.Controls.Add(Me.CheckBox2)
        Me.fundu4.Controls.Add(Me.CheckBox1)
        Me.fundu4.Controls.Add(Me.Label13)
        Me.fundu4.Controls.Add(Me.PictureBox4)
        Me.fundu4.Location = New System.Drawing.Point(0, 0)
        Me.fundu4.Name = "fundu4"
        Me.fundu4.Size = New System.Drawing.Size(1013, 548)
        Me.fundu4.TabIndex = 1
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.Blue
        Me.Label237.Location = New System.Drawing.Point(162, 230)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(98, 31)
        Me.Label237.TabIndex = 428
        Me.Label237.Text = "DEMO"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Blue
        Me.Label164.Location = New System.Drawing.Point(800, 90)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(98, 31)
        Me.Label164.TabIndex = 428
        Me.Label164.Text = "DEMO"
        '
        'CheckBox257
        '
        Me.CheckBox257.AutoSize = True
        Me.CheckBox257.Enabled = False
        Me.CheckBox257.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox257.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox257.Location = New System.Drawing.Point(452, 487)
        Me.CheckBox257.Name = "CheckBox257"
        Me.CheckBox257.Size = New System.Drawing.Size(278, 26)
        Me.CheckBox257.TabIndex = 231
        Me.CheckBox257.Text = "Canto dos olhos avermelhados"
        Me.CheckBox257.UseVisualStyleBackColor = True
        '
        'CheckBox252
        '
        Me.CheckBox252.AutoSize = True
        Me.CheckBox252.Enabled = False
        Me.CheckBox252.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox252.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox252.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox252.Location = New System.Drawing.Point(452, 462)
        Me.CheckBox252.Name = "CheckBox252"
        Me.CheckBox252.Size = New System.Drawing.Size(347, 26)
        Me.CheckBox252.TabIndex = 230
        Me.CheckBox252.Text = "Palpebra superior pálida e intumescida"
        Me.CheckBox252.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Enabled = False
        Me.CheckBox19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox19.Location = New System.Drawing.Point(452, 437)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(254, 26)
        Me.CheckBox19.TabIndex = 229
        Me.CheckBox19.Text = "Secreção amarelo pegajosa"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Enabled = False
        Me.CheckBox15.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox15.Location = New System.Drawing.Point(452, 412)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(216, 26)
        Me.CheckBox15.TabIndex = 228
        Me.CheckBox15.Text = "Pálpebras esverdeadas"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Enabled = False
        Me.CheckBox16.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox16.Location = New System.Drawing.Point(452, 387)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(178, 26)
        Me.CheckBox16.TabIndex = 227
        Me.CheckBox16.Text = "Pálpebras escuras"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Enabled = False
        Me.CheckBox17.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold)
        Me.CheckBox17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox17.Location = New System.Drawing.Point(452, 362)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(521, 23)
        Me.CheckBox17.TabIndex = 226
        Me.CheckBox17.Text = "Pálpebras vermelhas, purunginosas, quentes e com lacrimejamento"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Enabled = False
        Me.CheckBox18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox18.Location = New System.Drawing.Point(452, 337)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(415, 26)
        Me.CheckBox18.TabIndex = 225
        Me.CheckBox18.Text = "Pálpebra inferior vermelha com bolhas de água"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Enabled = False
        Me.CheckBox11.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox11.Location = New System.Drawing.Point(452, 312)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(374, 26)
        Me.CheckBox11.TabIndex = 224
        Me.CheckBox11.Text = "Pálpebras superior e inferior intumescidas"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Enabled = False
        Me.CheckBox12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox12.Location = New System.Drawing.Point(452, 287)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(388, 26)
        Me.CheckBox12.TabIndex = 223
        Me.CheckBox12.Text = "Pálpebra superior vermelha ou  intumescida"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Enabled = False
        Me.CheckBox13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox13.Location = New System.Drawing.Point(452, 262)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(376, 26)
        Me.CheckBox13.TabIndex = 222
        Me.CheckBox13.Text = "Pálpebra inferior vermelha ou intumescida"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Enabled = False
        Me.CheckBox14.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox14.Location = New System.Drawing.Point(452, 237)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(217, 26)
        Me.CheckBox14.TabIndex = 221
        Me.CheckBox14.Text = "Globo ocular afundado"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox7.Location = New System.Drawing.Point(452, 211)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(210, 26)
        Me.CheckBox7.TabIndex = 220
        Me.CheckBox7.Text = "Globo ocular protaído"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox8.Location = New System.Drawing.Point(452, 186)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(446, 26)
        Me.CheckBox8.TabIndex = 219
        Me.CheckBox8.Text = "Esclera e pupila com manchas brancas e brilhantes"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox9.Location = New System.Drawing.Point(452, 161)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(422, 26)
        Me.CheckBox9.TabIndex = 218
        Me.CheckBox9.Text = "Esclera e pupila com manchas brancas e opacas"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox10.Location = New System.Drawing.Point(452, 136)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(150, 26)
        Me.CheckBox10.TabIndex = 217
        Me.CheckBox10.Text = "Esclera escura"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox5.Location = New System.Drawing.Point(452, 111)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(250, 26)
        Me.CheckBox5.TabIndex = 216
        Me.CheckBox5.Text = "Esclera esverdeada e fosca"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox6.Location = New System.Drawing.Point(452, 86)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(188, 26)
        Me.CheckBox6.TabIndex = 215
        Me.CheckBox6.Text = "Esclera esverdeada"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox2.Location = New System.Drawing.Point(452, 61)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(435, 26)
        Me.CheckBox2.TabIndex = 214
        Me.CheckBox2.Text = "Esclera vermelha particularmente nos dois cantos"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.FlatAppearance.BorderSize = 3
        Me.CheckBox1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.CheckBox1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CheckBox1.Location = New System.Drawing.Point(452, 36)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(337, 26)
        Me.CheckBox1.TabIndex = 213
        Me.CheckBox1.Text = "Esclera vermelha, injetada e dolorosa"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(79, 76)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 20)
        Me.Label13.TabIndex = 212
        Me.Label13.Text = "Mapa do olho segundo a MTC"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = Global.FENLALOR.My.Resources.Resources.iris_mtc2
        Me.PictureBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox4.Location = New System.Drawing.Point(33, 103)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(337, 370)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 211
        Me.PictureBox4.TabStop = False
        '
        'QTabPage6
        '
        Me.QTabPage6.ButtonOrder = 5
        Me.QTabPage6.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage6.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage6.Controls.Add(Me.fundu5)
        Me.QTabPage6.Location = New System.Drawing.Point(0, 51)
        Me.QTabPage6.Name = "QTabPage6"
        Me.QTabPage6.PersistGuid = New System.Guid("3d093531-81ff-4b6b-b3b1-4a9aad9dffba")
        Me.QTabPage6.Size = New System.Drawing.Size(1017, 547)
        Me.QTabPage6.Text = "Pulsologia"
        '
        'fundu5
        '
        Me.fundu5.Controls.Add(Me.rere)
        Me.fundu5.Controls.Add(Me.relogiu)
        Me.fundu5.Controls.Add(Me.GroupBox20)
        Me.fundu5.Controls.Add(Me.GroupBox19)
        Me.fundu5.Controls.Add(Me.GroupBox18)
        Me.fundu5.Controls.Add(Me.GroupBox17)
        Me.fundu5.Location = New System.Drawing.Point(0, 0)
        Me.fundu5.Name = "fundu5"
        Me.fundu5.Size = New System.Drawing.Size(1013, 548)
        Me.fundu5.TabIndex = 1
        '
        'rere
        '
        Me.rere.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rere.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold)
        Me.rere.Location = New System.Drawing.Point(78, 261)
        Me.rere.MaxLength = 6
        Me.rere.Name = "rere"
        Me.rere.Size = New System.Drawing.Size(820, 37)
        Me.rere.TabIndex = 352
        Me.rere.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'relogiu
        '
        Me.relogiu.AutoSize = True
        Me.relogiu.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.relogiu.ForeColor = System.Drawing.Color.MidnightBlue
        Me.relogiu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.relogiu.Location = New System.Drawing.Point(114, 263)
        Me.relogiu.Name = "relogiu"
        Me.relogiu.Size = New System.Drawing.Size(0, 24)
        Me.relogiu.TabIndex = 351
        Me.relogiu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button10)
        Me.GroupBox20.Controls.Add(Me.Button11)
        Me.GroupBox20.Controls.Add(Me.Button12)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel25)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel26)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel27)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel28)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel29)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel30)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel31)
        Me.GroupBox20.Controls.Add(Me.TableLayoutPanel32)
        Me.GroupBox20.Controls.Add(Me.Label42)
        Me.GroupBox20.Enabled = False
        Me.GroupBox20.Location = New System.Drawing.Point(498, 299)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(471, 238)
        Me.GroupBox20.TabIndex = 350
        Me.GroupBox20.TabStop = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Tomato
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(401, 201)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(61, 26)
        Me.Button10.TabIndex = 11811
        Me.Button10.Text = "Limpar"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Tomato
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button11.Enabled = False
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(401, 169)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(61, 26)
        Me.Button11.TabIndex = 11711
        Me.Button11.Text = "Limpar"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Tomato
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.Enabled = False
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(401, 137)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(61, 26)
        Me.Button12.TabIndex = 11611
        Me.Button12.Text = "Limpar"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel25.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel25.ColumnCount = 3
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton46, 2, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton47, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton48, 1, 0)
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(249, 197)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 1
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 845.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(150, 34)
        Me.TableLayoutPanel25.TabIndex = 114
        '
        'RadioButton46
        '
        Me.RadioButton46.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton46.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton46.TabIndex = 73
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton47.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton47.TabIndex = 71
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton48.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton48.TabIndex = 72
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel26.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel26.ColumnCount = 3
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.Label43, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButton49, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButton50, 2, 0)
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(8, 197)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel26.TabIndex = 113
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(6, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(83, 27)
        Me.Label43.TabIndex = 171111
        Me.Label43.Text = "PC"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton49
        '
        Me.RadioButton49.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton49.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton49.TabIndex = 69
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton50.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton50.TabIndex = 70
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel27.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel27.ColumnCount = 3
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.Label44, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.RadioButton51, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.RadioButton52, 2, 0)
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(8, 164)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 1
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel27.TabIndex = 112
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(6, 3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(83, 27)
        Me.Label44.TabIndex = 171111
        Me.Label44.Text = "BP"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton51
        '
        Me.RadioButton51.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton51.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton51.TabIndex = 64
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton52.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton52.TabIndex = 65
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel28.ColumnCount = 3
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.RadioButton53, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.RadioButton54, 2, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label45, 0, 0)
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(8, 131)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 1
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel28.TabIndex = 111
        '
        'RadioButton53
        '
        Me.RadioButton53.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton53.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton53.TabIndex = 59
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton54.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton54.TabIndex = 60
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label45.Location = New System.Drawing.Point(6, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(83, 27)
        Me.Label45.TabIndex = 8111
        Me.Label45.Text = "P"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel29.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel29.ColumnCount = 3
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton55, 2, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton56, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton57, 1, 0)
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(249, 165)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 1
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 848.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(150, 33)
        Me.TableLayoutPanel29.TabIndex = 115
        '
        'RadioButton55
        '
        Me.RadioButton55.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton55.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton55.TabIndex = 68
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton56.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton56.TabIndex = 66
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton57.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton57.TabIndex = 67
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel30.ColumnCount = 3
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 997.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.Label46, 2, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label47, 0, 0)
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(100, 34)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 1
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(299, 54)
        Me.TableLayoutPanel30.TabIndex = 109
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(155, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(143, 48)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "Quantidade de batidas por ciclo respiratório"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(6, 3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(136, 48)
        Me.Label47.TabIndex = 9
        Me.Label47.Text = "Força do pulso"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel31.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel31.ColumnCount = 3
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton58, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton59, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton60, 1, 0)
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(249, 131)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(150, 35)
        Me.TableLayoutPanel31.TabIndex = 110
        '
        'RadioButton58
        '
        Me.RadioButton58.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton58.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton58.TabIndex = 63
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton59.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton59.TabIndex = 61
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton60.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton60.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton60.TabIndex = 62
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel32.ColumnCount = 7
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 906.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.Label234, 0, 1)
    End Sub

End Class
End Namespace
