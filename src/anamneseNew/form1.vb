Namespace anamneseNew
Partial Public Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel39.Controls.Add(Me.RadioButton70, 2, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label62, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.RadioButton71, 3, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.LinkLabel7, 1, 0)
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(50, 316)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 1
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(373, 38)
        Me.TableLayoutPanel39.TabIndex = 165
        '
        'RadioButton70
        '
        Me.RadioButton70.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton70.Enabled = False
        Me.RadioButton70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton70.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton70.TabIndex = 23
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label62.Location = New System.Drawing.Point(6, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(93, 32)
        Me.Label62.TabIndex = 17
        Me.Label62.Text = "Triplo aquecedor"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton71
        '
        Me.RadioButton71.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton71.Enabled = False
        Me.RadioButton71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton71.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton71.TabIndex = 24
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'LinkLabel7
        '
        Me.LinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel7.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel7.TabIndex = 22
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "B22"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel46.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel46.ColumnCount = 4
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel46.Controls.Add(Me.RadioButton84, 2, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label69, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.RadioButton85, 3, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.LinkLabel8, 1, 0)
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(50, 351)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 1
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel46.TabIndex = 166
        '
        'RadioButton84
        '
        Me.RadioButton84.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton84.Enabled = False
        Me.RadioButton84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton84.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton84.TabIndex = 26
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label69.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(6, 3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(93, 29)
        Me.Label69.TabIndex = 17
        Me.Label69.Text = "Int. delgado"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton85
        '
        Me.RadioButton85.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton85.Enabled = False
        Me.RadioButton85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton85.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton85.TabIndex = 27
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'LinkLabel8
        '
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel8.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel8.TabIndex = 25
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "B27"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel45.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel45.ColumnCount = 4
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel45.Controls.Add(Me.RadioButton82, 2, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label68, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.LinkLabel9, 1, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.RadioButton83, 3, 0)
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(50, 386)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 1
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel45.TabIndex = 167
        '
        'RadioButton82
        '
        Me.RadioButton82.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton82.Enabled = False
        Me.RadioButton82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton82.Location = New System.Drawing.Point(174, 6)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton82.TabIndex = 29
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label68.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(6, 3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(93, 29)
        Me.Label68.TabIndex = 17
        Me.Label68.Text = "Estômago"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel9
        '
        Me.LinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel9.Location = New System.Drawing.Point(109, 3)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel9.TabIndex = 28
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "B21"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton83
        '
        Me.RadioButton83.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton83.Enabled = False
        Me.RadioButton83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton83.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton83.TabIndex = 30
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel44.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel44.ColumnCount = 4
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel44.Controls.Add(Me.RadioButton80, 2, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.LinkLabel10, 1, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label67, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.RadioButton81, 3, 0)
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(50, 421)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 1
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(373, 38)
        Me.TableLayoutPanel44.TabIndex = 168
        '
        'RadioButton80
        '
        Me.RadioButton80.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton80.Enabled = False
        Me.RadioButton80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton80.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton80.TabIndex = 32
        Me.RadioButton80.TabStop = True
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'LinkLabel10
        '
        Me.LinkLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel10.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel10.TabIndex = 31
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "B19"
        Me.LinkLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label67.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(6, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(93, 32)
        Me.Label67.TabIndex = 17
        Me.Label67.Text = "Vesícula biliar"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton81
        '
        Me.RadioButton81.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton81.Enabled = False
        Me.RadioButton81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton81.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton81.TabIndex = 33
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel43.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel43.ColumnCount = 4
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.LinkLabel11, 1, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.RadioButton78, 2, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label66, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.RadioButton79, 3, 0)
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(50, 456)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 1
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel43.TabIndex = 169
        '
        'LinkLabel11
        '
        Me.LinkLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel11.ForeColor = System.Drawing.Color.White
        Me.LinkLabel11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel11.LinkColor = System.Drawing.Color.White
        Me.LinkLabel11.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel11.TabIndex = 34
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "B28"
        Me.LinkLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton78
        '
        Me.RadioButton78.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton78.Enabled = False
        Me.RadioButton78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton78.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton78.TabIndex = 35
        Me.RadioButton78.TabStop = True
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(6, 3)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(93, 29)
        Me.Label66.TabIndex = 17
        Me.Label66.Text = "Bexiga"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton79
        '
        Me.RadioButton79.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton79.Enabled = False
        Me.RadioButton79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton79.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton79.TabIndex = 36
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'QTabPage10
        '
        Me.QTabPage10.ButtonOrder = 2
        Me.QTabPage10.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage10.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage10.Controls.Add(Me.Panel3)
        Me.QTabPage10.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage10.Name = "QTabPage10"
        Me.QTabPage10.PersistGuid = New System.Guid("2470f6b5-750e-47db-8f8a-2bf39b1e0603")
        Me.QTabPage10.Size = New System.Drawing.Size(542, 509)
        Me.QTabPage10.Text = "Pontos Mo"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label96)
        Me.Panel3.Controls.Add(Me.Button40)
        Me.Panel3.Controls.Add(Me.Button41)
        Me.Panel3.Controls.Add(Me.Button42)
        Me.Panel3.Controls.Add(Me.Button43)
        Me.Panel3.Controls.Add(Me.Button44)
        Me.Panel3.Controls.Add(Me.Button45)
        Me.Panel3.Controls.Add(Me.Button46)
        Me.Panel3.Controls.Add(Me.Button47)
        Me.Panel3.Controls.Add(Me.Button48)
        Me.Panel3.Controls.Add(Me.Button49)
        Me.Panel3.Controls.Add(Me.Button50)
        Me.Panel3.Controls.Add(Me.Button51)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel69)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel70)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel71)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel72)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel82)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel83)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel84)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel85)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel86)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel87)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel88)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel89)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel90)
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(540, 507)
        Me.Panel3.TabIndex = 1
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label96.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(223, 13)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(94, 20)
        Me.Label96.TabIndex = 207
        Me.Label96.Text = "Pontos Mo"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Tomato
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.Enabled = False
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button40.Location = New System.Drawing.Point(429, 464)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(61, 26)
        Me.Button40.TabIndex = 206
        Me.Button40.Text = "Limpar"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Tomato
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button41.Enabled = False
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button41.Location = New System.Drawing.Point(429, 429)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(61, 26)
        Me.Button41.TabIndex = 205
        Me.Button41.Text = "Limpar"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Tomato
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.Enabled = False
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button42.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button42.Location = New System.Drawing.Point(429, 393)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(61, 26)
        Me.Button42.TabIndex = 204
        Me.Button42.Text = "Limpar"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Tomato
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button43.Enabled = False
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(429, 359)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(61, 26)
        Me.Button43.TabIndex = 203
        Me.Button43.Text = "Limpar"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Tomato
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.Enabled = False
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button44.Location = New System.Drawing.Point(429, 324)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(61, 26)
        Me.Button44.TabIndex = 202
        Me.Button44.Text = "Limpar"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Tomato
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.Enabled = False
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button45.Location = New System.Drawing.Point(429, 288)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(61, 26)
        Me.Button45.TabIndex = 201
        Me.Button45.Text = "Limpar"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Tomato
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button46.Enabled = False
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button46.Location = New System.Drawing.Point(429, 251)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(61, 26)
        Me.Button46.TabIndex = 200
        Me.Button46.Text = "Limpar"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Tomato
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button47.Enabled = False
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button47.Location = New System.Drawing.Point(429, 216)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(61, 26)
        Me.Button47.TabIndex = 199
        Me.Button47.Text = "Limpar"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Tomato
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button48.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button48.Location = New System.Drawing.Point(429, 184)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(61, 26)
        Me.Button48.TabIndex = 198
        Me.Button48.Text = "Limpar"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Tomato
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button49.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button49.Location = New System.Drawing.Point(429, 150)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(61, 26)
        Me.Button49.TabIndex = 197
        Me.Button49.Text = "Limpar"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Tomato
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button50.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button50.Location = New System.Drawing.Point(429, 114)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(61, 26)
        Me.Button50.TabIndex = 196
        Me.Button50.Text = "Limpar"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Tomato
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button51.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button51.Location = New System.Drawing.Point(429, 79)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(61, 26)
        Me.Button51.TabIndex = 195
        Me.Button51.Text = "Limpar"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel69
        '
        Me.TableLayoutPanel69.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel69.ColumnCount = 3
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel69.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel69.Controls.Add(Me.Label97, 2, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Label98, 1, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Label99, 0, 0)
        Me.TableLayoutPanel69.Location = New System.Drawing.Point(50, 36)
        Me.TableLayoutPanel69.Name = "TableLayoutPanel69"
        Me.TableLayoutPanel69.RowCount = 1
        Me.TableLayoutPanel69.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel69.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel69.TabIndex = 182
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label97.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(281, 3)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(86, 32)
        Me.Label97.TabIndex = 18
        Me.Label97.Text = "Profundo"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label98.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label98.Location = New System.Drawing.Point(175, 3)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(94, 32)
        Me.Label98.TabIndex = 17
        Me.Label98.Text = "Superficial"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label99.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(6, 3)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(83, 32)
        Me.Label99.TabIndex = 16
        Me.Label99.Text = "Zang Fu"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel70
        '
        Me.TableLayoutPanel70.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel70.ColumnCount = 4
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel70.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel70.Controls.Add(Me.RadioButton128, 2, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.Label100, 0, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.RadioButton129, 3, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.LinkLabel22, 1, 0)
        Me.TableLayoutPanel70.Location = New System.Drawing.Point(50, 71)
        Me.TableLayoutPanel70.Name = "TableLayoutPanel70"
        Me.TableLayoutPanel70.RowCount = 1
        Me.TableLayoutPanel70.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel70.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel70.TabIndex = 183
        '
        'RadioButton128
        '
        Me.RadioButton128.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton128.Location = New System.Drawing.Point(174, 6)
        Me.RadioButton128.Name = "RadioButton128"
        Me.RadioButton128.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton128.TabIndex = 2
        Me.RadioButton128.TabStop = True
        Me.RadioButton128.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(6, 3)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(93, 29)
        Me.Label100.TabIndex = 17
        Me.Label100.Text = "Pulmão"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton129
        '
        Me.RadioButton129.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton129.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton129.Name = "RadioButton129"
        Me.RadioButton129.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton129.TabIndex = 3
        Me.RadioButton129.TabStop = True
        Me.RadioButton129.UseVisualStyleBackColor = True
        '
        'LinkLabel22
        '
        Me.LinkLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel22.Location = New System.Drawing.Point(109, 3)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel22.TabIndex = 1
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "P1"
        Me.LinkLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel71
        '
        Me.TableLayoutPanel71.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel71.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel71.ColumnCount = 4
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel71.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel71.Controls.Add(Me.RadioButton130, 2, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.Label101, 0, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.RadioButton131, 3, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.LinkLabel23, 1, 0)
        Me.TableLayoutPanel71.Location = New System.Drawing.Point(50, 106)
        Me.TableLayoutPanel71.Name = "TableLayoutPanel71"
        Me.TableLayoutPanel71.RowCount = 1
        Me.TableLayoutPanel71.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel71.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel71.TabIndex = 184
        '
        'RadioButton130
        '
        Me.RadioButton130.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton130.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton130.Name = "RadioButton130"
        Me.RadioButton130.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton130.TabIndex = 5
        Me.RadioButton130.TabStop = True
        Me.RadioButton130.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label101.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(6, 3)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(93, 29)
        Me.Label101.TabIndex = 17
        Me.Label101.Text = "Pericárdio"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton131
        '
        Me.RadioButton131.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton131.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton131.Name = "RadioButton131"
        Me.RadioButton131.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton131.TabIndex = 6
        Me.RadioButton131.TabStop = True
        Me.RadioButton131.UseVisualStyleBackColor = True
        '
        'LinkLabel23
        '
        Me.LinkLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel23.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel23.TabIndex = 4
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "VC17"
        Me.LinkLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel72
        '
        Me.TableLayoutPanel72.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel72.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel72.ColumnCount = 4
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel72.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel72.Controls.Add(Me.RadioButton132, 2, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.Label102, 0, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.RadioButton133, 3, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.LinkLabel24, 1, 0)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel73, 0, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel74, 0, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel75, 0, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel76, 0, 1)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel77, 0, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel78, 0, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel79, 0, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel80, 0, 2)
        Me.TableLayoutPanel72.Controls.Add(Me.TableLayoutPanel81, 0, 3)
        Me.TableLayoutPanel72.Location = New System.Drawing.Point(50, 141)
        Me.TableLayoutPanel72.Name = "TableLayoutPanel72"
        Me.TableLayoutPanel72.RowCount = 4
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel72.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel72.TabIndex = 185
        '
        'RadioButton132
        '
        Me.RadioButton132.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton132.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton132.Name = "RadioButton132"
        Me.RadioButton132.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton132.TabIndex = 8
        Me.RadioButton132.TabStop = True
        Me.RadioButton132.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label102.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(6, 3)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(93, 29)
        Me.Label102.TabIndex = 17
        Me.Label102.Text = "Coração"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton133
        '
        Me.RadioButton133.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton133.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton133.Name = "RadioButton133"
        Me.RadioButton133.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton133.TabIndex = 9
        Me.RadioButton133.TabStop = True
        Me.RadioButton133.UseVisualStyleBackColor = True
        '
        'LinkLabel24
        '
        Me.LinkLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel24.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel24.TabIndex = 7
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "VC14"
        Me.LinkLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel73
        '
        Me.TableLayoutPanel73.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel73.ColumnCount = 4
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel73.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel73.Controls.Add(Me.RadioButton134, 2, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.Label103, 0, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.RadioButton135, 3, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.LinkLabel37, 1, 0)
        Me.TableLayoutPanel73.Location = New System.Drawing.Point(6, 64)
        Me.TableLayoutPanel73.Name = "TableLayoutPanel73"
        Me.TableLayoutPanel73.RowCount = 1
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel73.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel73.Size = New System.Drawing.Size(95, 37)
        Me.TableLayoutPanel73.TabIndex = 134
        '
        'RadioButton134
        '
        Me.RadioButton134.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton134.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton134.Name = "RadioButton134"
        Me.RadioButton134.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton134.TabIndex = 15
        Me.RadioButton134.TabStop = True
        Me.RadioButton134.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label103.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(6, 3)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(93, 32)
        Me.Label103.TabIndex = 17
        Me.Label103.Text = "Baço Pâncreas"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton135
        '
        Me.RadioButton135.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton135.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton135.Name = "RadioButton135"
        Me.RadioButton135.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton135.TabIndex = 16
        Me.RadioButton135.TabStop = True
        Me.RadioButton135.UseVisualStyleBackColor = True
        '
        'LinkLabel37
        '
        Me.LinkLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel37.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel37.TabIndex = 27
        Me.LinkLabel37.TabStop = True
        Me.LinkLabel37.Text = "BP8"
        Me.LinkLabel37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel74
        '
        Me.TableLayoutPanel74.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel74.ColumnCount = 4
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel74.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel74.Controls.Add(Me.LinkLabel38, 1, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.RadioButton136, 2, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.Label104, 0, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.RadioButton137, 3, 0)
        Me.TableLayoutPanel74.Location = New System.Drawing.Point(110, 64)
        Me.TableLayoutPanel74.Name = "TableLayoutPanel74"
        Me.TableLayoutPanel74.RowCount = 1
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel74.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel74.Size = New System.Drawing.Size(56, 37)
        Me.TableLayoutPanel74.TabIndex = 142
        '
        'LinkLabel38
        '
        Me.LinkLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel38.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(56, 22)
        Me.LinkLabel38.TabIndex = 34
        Me.LinkLabel38.TabStop = True
        Me.LinkLabel38.Text = "B63"
        Me.LinkLabel38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RadioButton136
        '
        Me.RadioButton136.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton136.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton136.Name = "RadioButton136"
        Me.RadioButton136.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton136.TabIndex = 15
        Me.RadioButton136.TabStop = True
        Me.RadioButton136.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label104.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(6, 3)
        Me.Label104.Name = "Label104"
    End Sub

End Class
End Namespace
