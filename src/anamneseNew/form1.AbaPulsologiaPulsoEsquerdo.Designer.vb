Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.



    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()

        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton21, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton22, 2, 0)
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(8, 164)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 1
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel11.TabIndex = 112
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(6, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 27)
        Me.Label19.TabIndex = 17222
        Me.Label19.Text = "F"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton21
        '
        Me.RadioButton21.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton21.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton21.TabIndex = 35
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton22.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton22.TabIndex = 36
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel12.ColumnCount = 3
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton23, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton24, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(8, 131)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel12.TabIndex = 111
        '
        'RadioButton23
        '
        Me.RadioButton23.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton23.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton23.TabIndex = 30
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton24.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton24.TabIndex = 31
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(6, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 27)
        Me.Label21.TabIndex = 8222
        Me.Label21.Text = "C"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel13.ColumnCount = 3
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton25, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton26, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton27, 1, 0)
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(249, 165)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 1
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 848.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(150, 33)
        Me.TableLayoutPanel13.TabIndex = 115
        '
        'RadioButton25
        '
        Me.RadioButton25.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton25.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton25.TabIndex = 39
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton26.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton26.TabIndex = 37
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton27.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton27.TabIndex = 38
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 997.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label22, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(100, 34)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(299, 54)
        Me.TableLayoutPanel14.TabIndex = 109
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(155, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(143, 48)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Quantidade de batidas por ciclo respiratório"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(6, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 48)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Força do pulso"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton28, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton29, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton30, 1, 0)
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(249, 131)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(150, 35)
        Me.TableLayoutPanel15.TabIndex = 110
        '
        'RadioButton28
        '
        Me.RadioButton28.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton28.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton28.TabIndex = 34
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton29.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton29.TabIndex = 32
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton30.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton30.TabIndex = 33
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel16.ColumnCount = 7
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 906.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label233, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label231, 6, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label228, 5, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label224, 4, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label219, 2, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label215, 1, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.Label24, 6, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label25, 5, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label26, 4, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label27, 2, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label28, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(8, 87)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 97.39149!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60851.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(391, 52)
        Me.TableLayoutPanel16.TabIndex = 108
        '
        'Label233
        '
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label233.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label233.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label233.Location = New System.Drawing.Point(6, 6)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(83, 41)
        Me.Label233.TabIndex = 348
        Me.Label233.Text = "Zang"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label231
        '
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label231.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label231.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label231.Location = New System.Drawing.Point(349, 6)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(32, 41)
        Me.Label231.TabIndex = 353
        Me.Label231.Text = "- 4"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label228.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label228.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label228.Location = New System.Drawing.Point(290, 6)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(50, 41)
        Me.Label228.TabIndex = 11812
        Me.Label228.Text = "4 a 5"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label224
        '
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label224.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label224.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label224.Location = New System.Drawing.Point(247, 6)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(34, 41)
        Me.Label224.TabIndex = 11812
        Me.Label224.Text = "+ 5"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label219.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label219.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label219.Location = New System.Drawing.Point(174, 6)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(59, 41)
        Me.Label219.TabIndex = 350
        Me.Label219.Text = "Fino e fraco"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label215.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label215.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label215.Location = New System.Drawing.Point(98, 6)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(67, 41)
        Me.Label215.TabIndex = 349
        Me.Label215.Text = "Pleno e forte"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(349, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 1)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "- 4"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(290, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 1)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "4 a 5"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(247, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 1)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "+ 5"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(174, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 1)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Fino e fraco"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(98, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(67, 1)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Pleno e forte"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(6, 3)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(83, 1)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Zang"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(109, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(253, 24)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Pulso esquerdo, profundo"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button5)
        Me.GroupBox17.Controls.Add(Me.Button3)
        Me.GroupBox17.Controls.Add(Me.Button2)
        Me.GroupBox17.Controls.Add(Me.Label16)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox17.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(471, 238)
        Me.GroupBox17.TabIndex = 347
        Me.GroupBox17.TabStop = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Tomato
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(401, 201)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(61, 26)
        Me.Button5.TabIndex = 107
        Me.Button5.Text = "Limpar"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Tomato
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(401, 169)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 26)
        Me.Button3.TabIndex = 106
        Me.Button3.Text = "Limpar"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Tomato
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(401, 137)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 26)
        Me.Button2.TabIndex = 105
        Me.Button2.Text = "Limpar"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(97, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(264, 24)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Pulso esquerdo, superficial"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton12, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(249, 197)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 845.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(150, 34)
        Me.TableLayoutPanel3.TabIndex = 17
        '
        'RadioButton3
        '
        Me.RadioButton3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton3.TabIndex = 29
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton7.Enabled = False
        Me.RadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton7.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton7.TabIndex = 27
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton12.Enabled = False
        Me.RadioButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton12.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton12.TabIndex = 28
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton10, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton11, 2, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(8, 197)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel8.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(6, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 27)
        Me.Label14.TabIndex = 1711
        Me.Label14.Text = "B"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton10
        '
        Me.RadioButton10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton10.Enabled = False
        Me.RadioButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton10.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton10.TabIndex = 25
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton11.Enabled = False
        Me.RadioButton11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton11.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton11.TabIndex = 26
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton8, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton9, 2, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(8, 164)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel7.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(6, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(83, 27)
        Me.Label15.TabIndex = 1711
        Me.Label15.Text = "VB"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton8
        '
        Me.RadioButton8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton8.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton8.TabIndex = 20
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton9.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton9.TabIndex = 21
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 902.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButton1, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButton2, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label121, 0, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(8, 131)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 844.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(241, 34)
        Me.TableLayoutPanel6.TabIndex = 14
        '
        'RadioButton1
        '
        Me.RadioButton1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(98, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(68, 21)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 21)
        Me.RadioButton2.TabIndex = 16
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(6, 3)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(83, 27)
        Me.Label121.TabIndex = 811
        Me.Label121.Text = "ID"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton13, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton14, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton15, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(249, 165)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 848.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(150, 33)
        Me.TableLayoutPanel4.TabIndex = 18
        '
        'RadioButton13
        '
        Me.RadioButton13.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton13.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton13.TabIndex = 24
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton14.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton14.TabIndex = 22
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton15.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton15.TabIndex = 23
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 142.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 997.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label122, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label123, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(100, 34)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(299, 54)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label122.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(155, 3)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(143, 48)
        Me.Label122.TabIndex = 10
        Me.Label122.Text = "Quantidade de batidas por ciclo respiratório"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(6, 3)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(136, 48)
        Me.Label123.TabIndex = 9
        Me.Label123.Text = "Força do pulso"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton6, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton4, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton5, 1, 0)
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(249, 131)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(150, 35)
        Me.TableLayoutPanel5.TabIndex = 13
        '
        'RadioButton6
        '
        Me.RadioButton6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton6.Location = New System.Drawing.Point(109, 6)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(34, 21)
        Me.RadioButton6.TabIndex = 19
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton4.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(35, 21)
        Me.RadioButton4.TabIndex = 17
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(50, 6)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton5.TabIndex = 18
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 89.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 73.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 1.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 906.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label229, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label225, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label221, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label217, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label197, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label212, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label213, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label124, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label136, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label137, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label138, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label139, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label140, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(8, 87)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 97.39149!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60851.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(391, 52)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label229
        '
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label229.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label229.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label229.Location = New System.Drawing.Point(349, 6)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(32, 41)
        Me.Label229.TabIndex = 353
        Me.Label229.Text = "- 4"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label225.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label225.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label225.Location = New System.Drawing.Point(290, 6)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(50, 41)
        Me.Label225.TabIndex = 352
        Me.Label225.Text = "4 a 5"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label221.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label221.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label221.Location = New System.Drawing.Point(246, 6)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(34, 41)
        Me.Label221.TabIndex = 351
        Me.Label221.Text = "+ 5"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label217.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label217.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label217.Location = New System.Drawing.Point(174, 6)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(59, 41)
        Me.Label217.TabIndex = 350
        Me.Label217.Text = "Fino e fraco"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label197.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label197.Location = New System.Drawing.Point(98, 6)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(67, 41)
        Me.Label197.TabIndex = 349
        Me.Label197.Text = "Pleno e forte"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label212
        '
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label212.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label212.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label212.Location = New System.Drawing.Point(242, 3)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(1, 1)
        Me.Label212.TabIndex = 349
    End Sub
End Class
End Namespace
