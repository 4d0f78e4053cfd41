Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.LinkLabel21.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel21.TabIndex = 27
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "BP8"
        Me.LinkLabel21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel60
        '
        Me.TableLayoutPanel60.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel60.ColumnCount = 4
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel60.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel60.Controls.Add(Me.LinkLabel12, 1, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.RadioButton110, 2, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.Label87, 0, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.RadioButton111, 3, 0)
        Me.TableLayoutPanel60.Location = New System.Drawing.Point(110, 64)
        Me.TableLayoutPanel60.Name = "TableLayoutPanel60"
        Me.TableLayoutPanel60.RowCount = 1
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel60.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel60.Size = New System.Drawing.Size(56, 37)
        Me.TableLayoutPanel60.TabIndex = 142
        '
        'LinkLabel12
        '
        Me.LinkLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel12.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(56, 22)
        Me.LinkLabel12.TabIndex = 34
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "B63"
        Me.LinkLabel12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RadioButton110
        '
        Me.RadioButton110.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton110.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton110.TabIndex = 15
        Me.RadioButton110.TabStop = True
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(6, 3)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(93, 32)
        Me.Label87.TabIndex = 17
        Me.Label87.Text = "Bexiga"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton111
        '
        Me.RadioButton111.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton111.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton111.TabIndex = 16
        Me.RadioButton111.TabStop = True
        Me.RadioButton111.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel61
        '
        Me.TableLayoutPanel61.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel61.ColumnCount = 4
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel61.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel61.Controls.Add(Me.RadioButton112, 2, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.LinkLabel13, 1, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.Label88, 0, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.RadioButton113, 3, 0)
        Me.TableLayoutPanel61.Location = New System.Drawing.Point(175, 64)
        Me.TableLayoutPanel61.Name = "TableLayoutPanel61"
        Me.TableLayoutPanel61.RowCount = 1
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel61.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel61.Size = New System.Drawing.Size(95, 37)
        Me.TableLayoutPanel61.TabIndex = 141
        '
        'RadioButton112
        '
        Me.RadioButton112.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton112.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton112.TabIndex = 15
        Me.RadioButton112.TabStop = True
        Me.RadioButton112.UseVisualStyleBackColor = True
        '
        'LinkLabel13
        '
        Me.LinkLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel13.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel13.TabIndex = 33
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "VB36"
        Me.LinkLabel13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(6, 3)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(93, 32)
        Me.Label88.TabIndex = 17
        Me.Label88.Text = "Vesícula biliar"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton113
        '
        Me.RadioButton113.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton113.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton113.TabIndex = 16
        Me.RadioButton113.TabStop = True
        Me.RadioButton113.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel62
        '
        Me.TableLayoutPanel62.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel62.ColumnCount = 4
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel62.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel62.Controls.Add(Me.RadioButton114, 2, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.Label89, 0, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.LinkLabel14, 1, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.RadioButton115, 3, 0)
        Me.TableLayoutPanel62.Location = New System.Drawing.Point(281, 64)
        Me.TableLayoutPanel62.Name = "TableLayoutPanel62"
        Me.TableLayoutPanel62.RowCount = 1
        Me.TableLayoutPanel62.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel62.Size = New System.Drawing.Size(56, 37)
        Me.TableLayoutPanel62.TabIndex = 140
        '
        'RadioButton114
        '
        Me.RadioButton114.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton114.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton114.TabIndex = 15
        Me.RadioButton114.TabStop = True
        Me.RadioButton114.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(6, 3)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(93, 32)
        Me.Label89.TabIndex = 17
        Me.Label89.Text = "Estômago"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel14
        '
        Me.LinkLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel14.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel14.TabIndex = 32
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "E34"
        Me.LinkLabel14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RadioButton115
        '
        Me.RadioButton115.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton115.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton115.TabIndex = 16
        Me.RadioButton115.TabStop = True
        Me.RadioButton115.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel63
        '
        Me.TableLayoutPanel63.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel63.ColumnCount = 4
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel63.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel63.Controls.Add(Me.RadioButton116, 2, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.Label90, 0, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.RadioButton117, 3, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.LinkLabel16, 1, 0)
        Me.TableLayoutPanel63.Location = New System.Drawing.Point(6, 122)
        Me.TableLayoutPanel63.Name = "TableLayoutPanel63"
        Me.TableLayoutPanel63.RowCount = 1
        Me.TableLayoutPanel63.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel63.Size = New System.Drawing.Size(95, 14)
        Me.TableLayoutPanel63.TabIndex = 139
        '
        'RadioButton116
        '
        Me.RadioButton116.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton116.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton116.TabIndex = 15
        Me.RadioButton116.TabStop = True
        Me.RadioButton116.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label90.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(6, 3)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(93, 32)
        Me.Label90.TabIndex = 17
        Me.Label90.Text = "Int. delgado"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton117
        '
        Me.RadioButton117.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton117.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton117.TabIndex = 16
        Me.RadioButton117.TabStop = True
        Me.RadioButton117.UseVisualStyleBackColor = True
        '
        'LinkLabel16
        '
        Me.LinkLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel16.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel16.TabIndex = 31
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "ID6"
        Me.LinkLabel16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel64
        '
        Me.TableLayoutPanel64.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel64.ColumnCount = 4
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel64.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel64.Controls.Add(Me.RadioButton118, 2, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.Label91, 0, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.RadioButton119, 3, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.LinkLabel17, 1, 0)
        Me.TableLayoutPanel64.Location = New System.Drawing.Point(110, 122)
        Me.TableLayoutPanel64.Name = "TableLayoutPanel64"
        Me.TableLayoutPanel64.RowCount = 1
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel64.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel64.Size = New System.Drawing.Size(56, 14)
        Me.TableLayoutPanel64.TabIndex = 138
        '
        'RadioButton118
        '
        Me.RadioButton118.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton118.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton118.TabIndex = 15
        Me.RadioButton118.TabStop = True
        Me.RadioButton118.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label91.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(6, 3)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(93, 32)
        Me.Label91.TabIndex = 17
        Me.Label91.Text = "Triplo aquecedor"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton119
        '
        Me.RadioButton119.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton119.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton119.TabIndex = 16
        Me.RadioButton119.TabStop = True
        Me.RadioButton119.UseVisualStyleBackColor = True
        '
        'LinkLabel17
        '
        Me.LinkLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel17.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel17.TabIndex = 30
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "TA7"
        Me.LinkLabel17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel65
        '
        Me.TableLayoutPanel65.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel65.ColumnCount = 4
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel65.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel65.Controls.Add(Me.RadioButton120, 2, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.Label92, 0, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.RadioButton121, 3, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.LinkLabel18, 1, 0)
        Me.TableLayoutPanel65.Location = New System.Drawing.Point(175, 122)
        Me.TableLayoutPanel65.Name = "TableLayoutPanel65"
        Me.TableLayoutPanel65.RowCount = 1
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel65.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel65.Size = New System.Drawing.Size(95, 14)
        Me.TableLayoutPanel65.TabIndex = 137
        '
        'RadioButton120
        '
        Me.RadioButton120.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton120.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton120.TabIndex = 15
        Me.RadioButton120.TabStop = True
        Me.RadioButton120.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label92.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(6, 3)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(93, 32)
        Me.Label92.TabIndex = 17
        Me.Label92.Text = "Int. grosso"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton121
        '
        Me.RadioButton121.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton121.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton121.Name = "RadioButton121"
        Me.RadioButton121.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton121.TabIndex = 16
        Me.RadioButton121.TabStop = True
        Me.RadioButton121.UseVisualStyleBackColor = True
        '
        'LinkLabel18
        '
        Me.LinkLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel18.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel18.TabIndex = 29
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "IG7"
        Me.LinkLabel18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel66
        '
        Me.TableLayoutPanel66.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel66.ColumnCount = 4
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel66.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel66.Controls.Add(Me.RadioButton122, 2, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.Label93, 0, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.RadioButton123, 3, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.LinkLabel19, 1, 0)
        Me.TableLayoutPanel66.Location = New System.Drawing.Point(281, 122)
        Me.TableLayoutPanel66.Name = "TableLayoutPanel66"
        Me.TableLayoutPanel66.RowCount = 1
        Me.TableLayoutPanel66.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel66.Size = New System.Drawing.Size(56, 14)
        Me.TableLayoutPanel66.TabIndex = 136
        '
        'RadioButton122
        '
        Me.RadioButton122.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton122.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton122.Name = "RadioButton122"
        Me.RadioButton122.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton122.TabIndex = 15
        Me.RadioButton122.TabStop = True
        Me.RadioButton122.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label93.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(6, 3)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(93, 32)
        Me.Label93.TabIndex = 17
        Me.Label93.Text = "Rim"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton123
        '
        Me.RadioButton123.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton123.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton123.Name = "RadioButton123"
        Me.RadioButton123.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton123.TabIndex = 16
        Me.RadioButton123.TabStop = True
        Me.RadioButton123.UseVisualStyleBackColor = True
        '
        'LinkLabel19
        '
        Me.LinkLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel19.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel19.TabIndex = 21
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "R5"
        Me.LinkLabel19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel67
        '
        Me.TableLayoutPanel67.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel67.ColumnCount = 4
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel67.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel67.Controls.Add(Me.RadioButton124, 2, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.Label94, 0, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.RadioButton125, 3, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.LinkLabel20, 1, 0)
        Me.TableLayoutPanel67.Location = New System.Drawing.Point(6, 145)
        Me.TableLayoutPanel67.Name = "TableLayoutPanel67"
        Me.TableLayoutPanel67.RowCount = 1
        Me.TableLayoutPanel67.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel67.Size = New System.Drawing.Size(95, 14)
        Me.TableLayoutPanel67.TabIndex = 135
        '
        'RadioButton124
        '
        Me.RadioButton124.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton124.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton124.Name = "RadioButton124"
        Me.RadioButton124.Size = New System.Drawing.Size(97, 29)
        Me.RadioButton124.TabIndex = 15
        Me.RadioButton124.TabStop = True
        Me.RadioButton124.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label94.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(6, 3)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(93, 32)
        Me.Label94.TabIndex = 17
        Me.Label94.Text = "Fígado"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton125
        '
        Me.RadioButton125.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton125.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.Size = New System.Drawing.Size(86, 29)
        Me.RadioButton125.TabIndex = 16
        Me.RadioButton125.TabStop = True
        Me.RadioButton125.UseVisualStyleBackColor = True
        '
        'LinkLabel20
        '
        Me.LinkLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel20.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(56, 20)
        Me.LinkLabel20.TabIndex = 28
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "F6"
        Me.LinkLabel20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel51
        '
        Me.TableLayoutPanel51.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel51.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel51.ColumnCount = 4
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel51.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel51.Controls.Add(Me.RadioButton92, 2, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.Label76, 0, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.RadioButton93, 3, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.LinkLabel35, 1, 0)
        Me.TableLayoutPanel51.Location = New System.Drawing.Point(50, 176)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        Me.TableLayoutPanel51.RowCount = 1
        Me.TableLayoutPanel51.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel51.Size = New System.Drawing.Size(373, 38)
        Me.TableLayoutPanel51.TabIndex = 160
        '
        'RadioButton92
        '
        Me.RadioButton92.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton92.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton92.TabIndex = 21
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label76.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(6, 3)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(93, 32)
        Me.Label76.TabIndex = 17
        Me.Label76.Text = "Baço Pâncreas"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton93
        '
        Me.RadioButton93.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton93.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton93.TabIndex = 22
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'LinkLabel35
        '
        Me.LinkLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel35.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel35.TabIndex = 43
        Me.LinkLabel35.TabStop = True
        Me.LinkLabel35.Text = "BP8"
        Me.LinkLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel52.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel52.ColumnCount = 4
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel52.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel52.Controls.Add(Me.RadioButton94, 2, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.Label77, 0, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.RadioButton95, 3, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.LinkLabel36, 1, 0)
        Me.TableLayoutPanel52.Location = New System.Drawing.Point(50, 211)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        Me.TableLayoutPanel52.RowCount = 1
        Me.TableLayoutPanel52.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel52.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel52.TabIndex = 161
        '
        'RadioButton94
        '
        Me.RadioButton94.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton94.Enabled = False
        Me.RadioButton94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton94.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton94.TabIndex = 23
        Me.RadioButton94.TabStop = True
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label77.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(6, 3)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(93, 29)
        Me.Label77.TabIndex = 17
        Me.Label77.Text = "Fígado"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton95
        '
        Me.RadioButton95.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton95.Enabled = False
        Me.RadioButton95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton95.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton95.TabIndex = 24
        Me.RadioButton95.TabStop = True
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'LinkLabel36
        '
        Me.LinkLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel36.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel36.TabIndex = 44
        Me.LinkLabel36.TabStop = True
        Me.LinkLabel36.Text = "F6"
        Me.LinkLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel53.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel53.ColumnCount = 4
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel53.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel53.Controls.Add(Me.RadioButton96, 2, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.Label78, 0, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.RadioButton97, 3, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.LinkLabel31, 1, 0)
        Me.TableLayoutPanel53.Location = New System.Drawing.Point(50, 246)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        Me.TableLayoutPanel53.RowCount = 1
        Me.TableLayoutPanel53.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel53.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel53.TabIndex = 162
        '
        'RadioButton96
        '
        Me.RadioButton96.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton96.Enabled = False
        Me.RadioButton96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton96.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton96.TabIndex = 25
        Me.RadioButton96.TabStop = True
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(6, 3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(93, 29)
        Me.Label78.TabIndex = 17
        Me.Label78.Text = "Rim"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton97
        '
        Me.RadioButton97.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton97.Enabled = False
        Me.RadioButton97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton97.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton97.TabIndex = 26
        Me.RadioButton97.TabStop = True
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'LinkLabel31
        '
        Me.LinkLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel31.LinkColor = System.Drawing.Color.White
        Me.LinkLabel31.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel31.TabIndex = 45
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "R5"
        Me.LinkLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel54
        '
        Me.TableLayoutPanel54.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel54.ColumnCount = 4
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel54.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel54.Controls.Add(Me.RadioButton98, 2, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.Label79, 0, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.RadioButton99, 3, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.LinkLabel30, 1, 0)
        Me.TableLayoutPanel54.Location = New System.Drawing.Point(50, 281)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        Me.TableLayoutPanel54.RowCount = 1
        Me.TableLayoutPanel54.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel54.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel54.TabIndex = 163
        '
        'RadioButton98
        '
        Me.RadioButton98.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton98.Enabled = False
        Me.RadioButton98.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton98.Location = New System.Drawing.Point(174, 6)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton98.TabIndex = 27
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label79.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(6, 3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(93, 29)
        Me.Label79.TabIndex = 17
        Me.Label79.Text = "Int. grosso"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton99
        '
        Me.RadioButton99.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton99.Enabled = False
        Me.RadioButton99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton99.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton99.TabIndex = 29
        Me.RadioButton99.TabStop = True
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'LinkLabel30
        '
        Me.LinkLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel30.Location = New System.Drawing.Point(109, 3)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel30.TabIndex = 46
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "IG7"
        Me.LinkLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel55
        '
        Me.TableLayoutPanel55.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel55.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel55.ColumnCount = 4
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel55.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel55.Controls.Add(Me.RadioButton100, 2, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.Label80, 0, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.RadioButton101, 3, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.LinkLabel29, 1, 0)
        Me.TableLayoutPanel55.Location = New System.Drawing.Point(50, 316)
        Me.TableLayoutPanel55.Name = "TableLayoutPanel55"
        Me.TableLayoutPanel55.RowCount = 1
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel55.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel55.Size = New System.Drawing.Size(373, 38)
        Me.TableLayoutPanel55.TabIndex = 164
        '
        'RadioButton100
        '
        Me.RadioButton100.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton100.Enabled = False
        Me.RadioButton100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton100.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton100.TabIndex = 30
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label80.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(6, 3)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(93, 32)
        Me.Label80.TabIndex = 17
        Me.Label80.Text = "Triplo aquecedor"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton101
        '
        Me.RadioButton101.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton101.Enabled = False
        Me.RadioButton101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton101.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton101.TabIndex = 31
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'LinkLabel29
        '
        Me.LinkLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel29.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel29.TabIndex = 47
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "TA7"
        Me.LinkLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel56.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel56.ColumnCount = 4
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel56.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel56.Controls.Add(Me.RadioButton102, 2, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label81, 0, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.RadioButton103, 3, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.LinkLabel28, 1, 0)
        Me.TableLayoutPanel56.Location = New System.Drawing.Point(50, 351)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        Me.TableLayoutPanel56.RowCount = 1
        Me.TableLayoutPanel56.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel56.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel56.TabIndex = 165
        '
        'RadioButton102
        '
        Me.RadioButton102.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton102.Enabled = False
        Me.RadioButton102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton102.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton102.TabIndex = 32
        Me.RadioButton102.TabStop = True
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label81.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(6, 3)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(93, 29)
        Me.Label81.TabIndex = 17
        Me.Label81.Text = "Int. delgado"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton103
        '
        Me.RadioButton103.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton103.Enabled = False
        Me.RadioButton103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton103.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton103.TabIndex = 33
        Me.RadioButton103.TabStop = True
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'LinkLabel28
        '
        Me.LinkLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel28.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel28.TabIndex = 48
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "ID6"
        Me.LinkLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel57.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel57.ColumnCount = 4

    End Sub

End Class
End Namespace
