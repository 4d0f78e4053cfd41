Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.TableLayoutPanel32.Controls.Add(Me.Label232, 6, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label227, 5, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label223, 4, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label220, 2, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label216, 1, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.Label48, 6, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label49, 5, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label50, 4, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label51, 2, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label52, 1, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.Label53, 0, 0)
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(8, 87)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 2
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 97.39149!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60851!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(391, 52)
        Me.TableLayoutPanel32.TabIndex = 108
        '
        'Label234
        '
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label234.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label234.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label234.Location = New System.Drawing.Point(6, 6)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(83, 41)
        Me.Label234.TabIndex = 11812
        Me.Label234.Text = "Zang"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label232
        '
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label232.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label232.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label232.Location = New System.Drawing.Point(349, 6)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(32, 41)
        Me.Label232.TabIndex = 11812
        Me.Label232.Text = "- 4"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label227
        '
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label227.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label227.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label227.Location = New System.Drawing.Point(290, 6)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(50, 41)
        Me.Label227.TabIndex = 11812
        Me.Label227.Text = "4 a 5"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label223.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label223.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label223.Location = New System.Drawing.Point(247, 6)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(34, 41)
        Me.Label223.TabIndex = 11812
        Me.Label223.Text = "+ 5"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label220.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label220.Location = New System.Drawing.Point(174, 6)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(59, 41)
        Me.Label220.TabIndex = 350
        Me.Label220.Text = "Fino e fraco"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label216
        '
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label216.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label216.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label216.Location = New System.Drawing.Point(98, 6)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(67, 41)
        Me.Label216.TabIndex = 349
        Me.Label216.Text = "Pleno e forte"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(349, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(32, 1)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "- 4"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(290, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 1)
        Me.Label49.TabIndex = 7
        Me.Label49.Text = "4 a 5"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(247, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(34, 1)
        Me.Label50.TabIndex = 6
        Me.Label50.Text = "+ 5"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label51.Location = New System.Drawing.Point(174, 3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(60, 1)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Fino e fraco"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label52.Location = New System.Drawing.Point(98, 3)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 1)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "Pleno e forte"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(6, 3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(83, 1)
        Me.Label53.TabIndex = 3
        Me.Label53.Text = "Zang"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(124, 9)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(222, 24)
        Me.Label42.TabIndex = 10
        Me.Label42.Text = "Pulso direito, profundo"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label163)
        Me.GroupBox19.Controls.Add(Me.Button7)
        Me.GroupBox19.Controls.Add(Me.Button8)
        Me.GroupBox19.Controls.Add(Me.Button9)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel17)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel18)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel19)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel20)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel21)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel22)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel23)
        Me.GroupBox19.Controls.Add(Me.TableLayoutPanel24)
        Me.GroupBox19.Controls.Add(Me.Label30)
        Me.GroupBox19.Location = New System.Drawing.Point(498, 12)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(471, 238)
        Me.GroupBox19.TabIndex = 349
        Me.GroupBox19.TabStop = False
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Blue
        Me.Label163.Location = New System.Drawing.Point(407, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(98, 31)
        Me.Label163.TabIndex = 428
        Me.Label163.Text = "DEMO"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Tomato
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(401, 200)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(61, 26)
        Me.Button7.TabIndex = 1181
        Me.Button7.Text = "Limpar"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Tomato
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(401, 169)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(61, 26)
        Me.Button8.TabIndex = 1171
        Me.Button8.Text = "Limpar"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Tomato
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(401, 137)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(61, 26)
        Me.Button9.TabIndex = 1161
        Me.Button9.Text = "Limpar"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton31, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton32, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton33, 1, 0)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(249, 197)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 845.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(150, 34)
        Me.TableLayoutPanel17.TabIndex = 114
        '
        'RadioButton31
        '
        Me.RadioButton31.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton31.Enabled = False
        Me.RadioButton31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton31.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton31.TabIndex = 58
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton32.Enabled = False
        Me.RadioButton32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton32.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton32.TabIndex = 57
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton33.Enabled = False
        Me.RadioButton33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton33.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton33.TabIndex = 57
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel18.ColumnCount = 3
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButton34, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButton35, 2, 0)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(8, 197)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel18.TabIndex = 113
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(6, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(83, 27)
        Me.Label31.TabIndex = 17111
        Me.Label31.Text = "TA"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton34
        '
        Me.RadioButton34.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton34.Enabled = False
        Me.RadioButton34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton34.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton34.TabIndex = 55
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton35.Enabled = False
        Me.RadioButton35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton35.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton35.TabIndex = 56
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel19.ColumnCount = 3
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton36, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton37, 2, 0)
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(8, 164)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 1
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel19.TabIndex = 112
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(6, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(83, 27)
        Me.Label32.TabIndex = 17111
        Me.Label32.Text = "E"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton36
        '
        Me.RadioButton36.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton36.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton36.TabIndex = 50
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton37.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton37.TabIndex = 51
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel20.ColumnCount = 3
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.RadioButton38, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.RadioButton39, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(8, 131)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel20.TabIndex = 111
        '
        'RadioButton38
        '
        Me.RadioButton38.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton38.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton38.TabIndex = 45
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton39.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton39.TabIndex = 46
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(6, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 27)
        Me.Label33.TabIndex = 8111
        Me.Label33.Text = "IG"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel21.ColumnCount = 3
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton40, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton41, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton42, 1, 0)
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(249, 165)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 848.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(150, 33)
        Me.TableLayoutPanel21.TabIndex = 115
        '
        'RadioButton40
        '
        Me.RadioButton40.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton40.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton40.TabIndex = 54
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton41.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton41.TabIndex = 52
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton42.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton42.TabIndex = 53
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel22.ColumnCount = 3
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 997.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.Label34, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label35, 0, 0)
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(100, 34)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(299, 54)
        Me.TableLayoutPanel22.TabIndex = 109
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(155, 3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(143, 48)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Quantidade de batidas por ciclo respiratório"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(6, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(136, 48)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "Força do pulso"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel23.ColumnCount = 3
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton43, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton44, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton45, 1, 0)
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(249, 131)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(150, 35)
        Me.TableLayoutPanel23.TabIndex = 110
        '
        'RadioButton43
        '
        Me.RadioButton43.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton43.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton43.TabIndex = 49
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton44.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton44.TabIndex = 47
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton45.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton45.TabIndex = 48
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel24.ColumnCount = 7
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 906.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.Label230, 6, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label226, 5, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label222, 4, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label218, 2, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label214, 3, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label188, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.Label36, 6, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label37, 5, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label38, 4, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label39, 2, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label40, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label41, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label210, 1, 1)
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(8, 87)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 2
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 97.39149!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60851!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(391, 52)
        Me.TableLayoutPanel24.TabIndex = 108
        '
        'Label230
        '
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label230.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label230.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label230.Location = New System.Drawing.Point(349, 6)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(32, 41)
        Me.Label230.TabIndex = 353
        Me.Label230.Text = "- 4"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label226
        '
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label226.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label226.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label226.Location = New System.Drawing.Point(290, 6)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(50, 41)
        Me.Label226.TabIndex = 1182
        Me.Label226.Text = "4 a 5"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label222
        '
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label222.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label222.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label222.Location = New System.Drawing.Point(247, 6)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(34, 41)
        Me.Label222.TabIndex = 351
        Me.Label222.Text = "+ 5"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label218
        '
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label218.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label218.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label218.Location = New System.Drawing.Point(174, 6)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(59, 41)
        Me.Label218.TabIndex = 350
        Me.Label218.Text = "Fino e fraco"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label214
        '
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label214.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label214.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label214.Location = New System.Drawing.Point(243, 3)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(1, 1)
        Me.Label214.TabIndex = 350
        Me.Label214.Text = "Pleno e forte"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label188.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label188.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label188.Location = New System.Drawing.Point(6, 6)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(83, 41)
        Me.Label188.TabIndex = 348
        Me.Label188.Text = "Fu"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(349, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 1)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "- 4"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(290, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 1)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "4 a 5"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(247, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 1)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "+ 5"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(174, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 1)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "Fino e fraco"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(98, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 1)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Pleno e forte"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(6, 3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 1)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "Fu"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label210
        '
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label210.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label210.Location = New System.Drawing.Point(98, 6)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(67, 41)
        Me.Label210.TabIndex = 349
        Me.Label210.Text = "Pleno e forte"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(119, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(233, 24)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "Pulso direito, superficial"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button13)
        Me.GroupBox18.Controls.Add(Me.Button14)
        Me.GroupBox18.Controls.Add(Me.Button15)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel10)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel11)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel12)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel13)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel14)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel15)
        Me.GroupBox18.Controls.Add(Me.TableLayoutPanel16)
        Me.GroupBox18.Controls.Add(Me.Label17)
        Me.GroupBox18.Enabled = False
        Me.GroupBox18.Location = New System.Drawing.Point(8, 299)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(471, 238)
        Me.GroupBox18.TabIndex = 348
        Me.GroupBox18.TabStop = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Tomato
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.Enabled = False
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(401, 201)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(61, 26)
        Me.Button13.TabIndex = 118
        Me.Button13.Text = "Limpar"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Tomato
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Enabled = False
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(401, 169)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(61, 26)
        Me.Button14.TabIndex = 117
        Me.Button14.Text = "Limpar"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Tomato
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Enabled = False
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(401, 137)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(61, 26)
        Me.Button15.TabIndex = 116
        Me.Button15.Text = "Limpar"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton16, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton17, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton18, 1, 0)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(249, 197)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 845.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(150, 34)
        Me.TableLayoutPanel9.TabIndex = 114
        '
        'RadioButton16
        '
        Me.RadioButton16.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton16.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton16.TabIndex = 44
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton17.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton17.TabIndex = 42
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton18.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton18.TabIndex = 43
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton19, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton20, 2, 0)
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(8, 197)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel10.TabIndex = 113
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(6, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 27)
        Me.Label18.TabIndex = 17222
        Me.Label18.Text = "R"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton19
        '
        Me.RadioButton19.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton19.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton19.TabIndex = 40
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton20.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton20.TabIndex = 41
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
    End Sub

End Class
End Namespace
