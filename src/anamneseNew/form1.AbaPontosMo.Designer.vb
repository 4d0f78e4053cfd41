Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Label104.Size = New System.Drawing.Size(93, 32)
        Label104.TabIndex = 17
        Label104.Text = "Bexiga"
        Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton137.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton137.Location = New System.Drawing.Point(281, 6)
        RadioButton137.Name = "RadioButton137"
        RadioButton137.Size = New System.Drawing.Size(86, 29)
        RadioButton137.TabIndex = 16
        RadioButton137.TabStop = True
        RadioButton137.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel75
        '
        TableLayoutPanel75.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel75.ColumnCount = 4
        TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel75.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel75.Controls.Add(RadioButton138, 2, 0)
        TableLayoutPanel75.Controls.Add(LinkLabel39, 1, 0)
        TableLayoutPanel75.Controls.Add(Label105, 0, 0)
        TableLayoutPanel75.Controls.Add(RadioButton139, 3, 0)
        TableLayoutPanel75.Location = New System.Drawing.Point(175, 64)
        TableLayoutPanel75.Name = "TableLayoutPanel75"
        TableLayoutPanel75.RowCount = 1
        TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel75.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel75.Size = New System.Drawing.Size(95, 37)
        TableLayoutPanel75.TabIndex = 141
        '
        'RadioButton138
        '
        RadioButton138.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton138.Location = New System.Drawing.Point(175, 6)
        RadioButton138.Name = "RadioButton138"
        RadioButton138.Size = New System.Drawing.Size(97, 29)
        RadioButton138.TabIndex = 15
        RadioButton138.TabStop = True
        RadioButton138.UseVisualStyleBackColor = True
        '
        'LinkLabel39
        '
        LinkLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel39.Location = New System.Drawing.Point(110, 3)
        LinkLabel39.Name = "LinkLabel39"
        LinkLabel39.Size = New System.Drawing.Size(56, 20)
        LinkLabel39.TabIndex = 33
        LinkLabel39.TabStop = True
        LinkLabel39.Text = "VB36"
        LinkLabel39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label105
        '
        Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label105.ForeColor = System.Drawing.Color.MidnightBlue
        Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label105.Location = New System.Drawing.Point(6, 3)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(93, 32)
        Label105.TabIndex = 17
        Label105.Text = "Vesícula biliar"
        Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton139
        '
        RadioButton139.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton139.Location = New System.Drawing.Point(281, 6)
        RadioButton139.Name = "RadioButton139"
        RadioButton139.Size = New System.Drawing.Size(86, 29)
        RadioButton139.TabIndex = 16
        RadioButton139.TabStop = True
        RadioButton139.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel76
        '
        TableLayoutPanel76.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel76.ColumnCount = 4
        TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel76.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel76.Controls.Add(RadioButton140, 2, 0)
        TableLayoutPanel76.Controls.Add(Label106, 0, 0)
        TableLayoutPanel76.Controls.Add(LinkLabel40, 1, 0)
        TableLayoutPanel76.Controls.Add(RadioButton141, 3, 0)
        TableLayoutPanel76.Location = New System.Drawing.Point(281, 64)
        TableLayoutPanel76.Name = "TableLayoutPanel76"
        TableLayoutPanel76.RowCount = 1
        TableLayoutPanel76.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel76.Size = New System.Drawing.Size(56, 37)
        TableLayoutPanel76.TabIndex = 140
        '
        'RadioButton140
        '
        RadioButton140.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton140.Location = New System.Drawing.Point(175, 6)
        RadioButton140.Name = "RadioButton140"
        RadioButton140.Size = New System.Drawing.Size(97, 29)
        RadioButton140.TabIndex = 15
        RadioButton140.TabStop = True
        RadioButton140.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Label106.ForeColor = System.Drawing.Color.MidnightBlue
        Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label106.Location = New System.Drawing.Point(6, 3)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(93, 32)
        Label106.TabIndex = 17
        Label106.Text = "Estômago"
        Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel40
        '
        LinkLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel40.Location = New System.Drawing.Point(110, 3)
        LinkLabel40.Name = "LinkLabel40"
        LinkLabel40.Size = New System.Drawing.Size(56, 20)
        LinkLabel40.TabIndex = 32
        LinkLabel40.TabStop = True
        LinkLabel40.Text = "E34"
        LinkLabel40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RadioButton141
        '
        RadioButton141.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton141.Location = New System.Drawing.Point(281, 6)
        RadioButton141.Name = "RadioButton141"
        RadioButton141.Size = New System.Drawing.Size(86, 29)
        RadioButton141.TabIndex = 16
        RadioButton141.TabStop = True
        RadioButton141.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel77
        '
        TableLayoutPanel77.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel77.ColumnCount = 4
        TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel77.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel77.Controls.Add(RadioButton142, 2, 0)
        TableLayoutPanel77.Controls.Add(Label107, 0, 0)
        TableLayoutPanel77.Controls.Add(RadioButton143, 3, 0)
        TableLayoutPanel77.Controls.Add(LinkLabel41, 1, 0)
        TableLayoutPanel77.Location = New System.Drawing.Point(6, 122)
        TableLayoutPanel77.Name = "TableLayoutPanel77"
        TableLayoutPanel77.RowCount = 1
        TableLayoutPanel77.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel77.Size = New System.Drawing.Size(95, 14)
        TableLayoutPanel77.TabIndex = 139
        '
        'RadioButton142
        '
        RadioButton142.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton142.Location = New System.Drawing.Point(175, 6)
        RadioButton142.Name = "RadioButton142"
        RadioButton142.Size = New System.Drawing.Size(97, 29)
        RadioButton142.TabIndex = 15
        RadioButton142.TabStop = True
        RadioButton142.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label107.ForeColor = System.Drawing.Color.MidnightBlue
        Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label107.Location = New System.Drawing.Point(6, 3)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(93, 32)
        Label107.TabIndex = 17
        Label107.Text = "Int. delgado"
        Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton143
        '
        RadioButton143.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton143.Location = New System.Drawing.Point(281, 6)
        RadioButton143.Name = "RadioButton143"
        RadioButton143.Size = New System.Drawing.Size(86, 29)
        RadioButton143.TabIndex = 16
        RadioButton143.TabStop = True
        RadioButton143.UseVisualStyleBackColor = True
        '
        'LinkLabel41
        '
        LinkLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel41.Location = New System.Drawing.Point(110, 3)
        LinkLabel41.Name = "LinkLabel41"
        LinkLabel41.Size = New System.Drawing.Size(56, 20)
        LinkLabel41.TabIndex = 31
        LinkLabel41.TabStop = True
        LinkLabel41.Text = "ID6"
        LinkLabel41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel78
        '
        TableLayoutPanel78.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel78.ColumnCount = 4
        TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel78.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel78.Controls.Add(RadioButton144, 2, 0)
        TableLayoutPanel78.Controls.Add(Label108, 0, 0)
        TableLayoutPanel78.Controls.Add(RadioButton145, 3, 0)
        TableLayoutPanel78.Controls.Add(LinkLabel42, 1, 0)
        TableLayoutPanel78.Location = New System.Drawing.Point(110, 122)
        TableLayoutPanel78.Name = "TableLayoutPanel78"
        TableLayoutPanel78.RowCount = 1
        TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel78.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel78.Size = New System.Drawing.Size(56, 14)
        TableLayoutPanel78.TabIndex = 138
        '
        'RadioButton144
        '
        RadioButton144.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton144.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton144.Location = New System.Drawing.Point(175, 6)
        RadioButton144.Name = "RadioButton144"
        RadioButton144.Size = New System.Drawing.Size(97, 29)
        RadioButton144.TabIndex = 15
        RadioButton144.TabStop = True
        RadioButton144.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label108.ForeColor = System.Drawing.Color.MidnightBlue
        Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label108.Location = New System.Drawing.Point(6, 3)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(93, 32)
        Label108.TabIndex = 17
        Label108.Text = "Triplo aquecedor"
        Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton145
        '
        RadioButton145.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton145.Location = New System.Drawing.Point(281, 6)
        RadioButton145.Name = "RadioButton145"
        RadioButton145.Size = New System.Drawing.Size(86, 29)
        RadioButton145.TabIndex = 16
        RadioButton145.TabStop = True
        RadioButton145.UseVisualStyleBackColor = True
        '
        'LinkLabel42
        '
        LinkLabel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel42.Location = New System.Drawing.Point(110, 3)
        LinkLabel42.Name = "LinkLabel42"
        LinkLabel42.Size = New System.Drawing.Size(56, 20)
        LinkLabel42.TabIndex = 30
        LinkLabel42.TabStop = True
        LinkLabel42.Text = "TA7"
        LinkLabel42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel79
        '
        TableLayoutPanel79.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel79.ColumnCount = 4
        TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel79.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel79.Controls.Add(RadioButton146, 2, 0)
        TableLayoutPanel79.Controls.Add(Label109, 0, 0)
        TableLayoutPanel79.Controls.Add(RadioButton147, 3, 0)
        TableLayoutPanel79.Controls.Add(LinkLabel43, 1, 0)
        TableLayoutPanel79.Location = New System.Drawing.Point(175, 122)
        TableLayoutPanel79.Name = "TableLayoutPanel79"
        TableLayoutPanel79.RowCount = 1
        TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel79.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel79.Size = New System.Drawing.Size(95, 14)
        TableLayoutPanel79.TabIndex = 137
        '
        'RadioButton146
        '
        RadioButton146.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton146.Location = New System.Drawing.Point(175, 6)
        RadioButton146.Name = "RadioButton146"
        RadioButton146.Size = New System.Drawing.Size(97, 29)
        RadioButton146.TabIndex = 15
        RadioButton146.TabStop = True
        RadioButton146.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Label109.ForeColor = System.Drawing.Color.MidnightBlue
        Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label109.Location = New System.Drawing.Point(6, 3)
        Label109.Name = "Label109"
        Label109.Size = New System.Drawing.Size(93, 32)
        Label109.TabIndex = 17
        Label109.Text = "Int. grosso"
        Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton147
        '
        RadioButton147.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton147.Location = New System.Drawing.Point(281, 6)
        RadioButton147.Name = "RadioButton147"
        RadioButton147.Size = New System.Drawing.Size(86, 29)
        RadioButton147.TabIndex = 16
        RadioButton147.TabStop = True
        RadioButton147.UseVisualStyleBackColor = True
        '
        'LinkLabel43
        '
        LinkLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel43.Location = New System.Drawing.Point(110, 3)
        LinkLabel43.Name = "LinkLabel43"
        LinkLabel43.Size = New System.Drawing.Size(56, 20)
        LinkLabel43.TabIndex = 29
        LinkLabel43.TabStop = True
        LinkLabel43.Text = "IG7"
        LinkLabel43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel80
        '
        TableLayoutPanel80.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel80.ColumnCount = 4
        TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel80.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel80.Controls.Add(RadioButton148, 2, 0)
        TableLayoutPanel80.Controls.Add(Label110, 0, 0)
        TableLayoutPanel80.Controls.Add(RadioButton149, 3, 0)
        TableLayoutPanel80.Controls.Add(LinkLabel44, 1, 0)
        TableLayoutPanel80.Location = New System.Drawing.Point(281, 122)
        TableLayoutPanel80.Name = "TableLayoutPanel80"
        TableLayoutPanel80.RowCount = 1
        TableLayoutPanel80.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel80.Size = New System.Drawing.Size(56, 14)
        TableLayoutPanel80.TabIndex = 136
        '
        'RadioButton148
        '
        RadioButton148.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton148.Location = New System.Drawing.Point(175, 6)
        RadioButton148.Name = "RadioButton148"
        RadioButton148.Size = New System.Drawing.Size(97, 29)
        RadioButton148.TabIndex = 15
        RadioButton148.TabStop = True
        RadioButton148.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Label110.ForeColor = System.Drawing.Color.MidnightBlue
        Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label110.Location = New System.Drawing.Point(6, 3)
        Label110.Name = "Label110"
        Label110.Size = New System.Drawing.Size(93, 32)
        Label110.TabIndex = 17
        Label110.Text = "Rim"
        Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton149
        '
        RadioButton149.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton149.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton149.Location = New System.Drawing.Point(281, 6)
        RadioButton149.Name = "RadioButton149"
        RadioButton149.Size = New System.Drawing.Size(86, 29)
        RadioButton149.TabIndex = 16
        RadioButton149.TabStop = True
        RadioButton149.UseVisualStyleBackColor = True
        '
        'LinkLabel44
        '
        LinkLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel44.Location = New System.Drawing.Point(110, 3)
        LinkLabel44.Name = "LinkLabel44"
        LinkLabel44.Size = New System.Drawing.Size(56, 20)
        LinkLabel44.TabIndex = 21
        LinkLabel44.TabStop = True
        LinkLabel44.Text = "R5"
        LinkLabel44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel81
        '
        TableLayoutPanel81.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel81.ColumnCount = 4
        TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel81.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel81.Controls.Add(RadioButton150, 2, 0)
        TableLayoutPanel81.Controls.Add(Label111, 0, 0)
        TableLayoutPanel81.Controls.Add(RadioButton151, 3, 0)
        TableLayoutPanel81.Controls.Add(LinkLabel45, 1, 0)
        TableLayoutPanel81.Location = New System.Drawing.Point(6, 145)
        TableLayoutPanel81.Name = "TableLayoutPanel81"
        TableLayoutPanel81.RowCount = 1
        TableLayoutPanel81.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel81.Size = New System.Drawing.Size(95, 14)
        TableLayoutPanel81.TabIndex = 135
        '
        'RadioButton150
        '
        RadioButton150.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton150.Location = New System.Drawing.Point(175, 6)
        RadioButton150.Name = "RadioButton150"
        RadioButton150.Size = New System.Drawing.Size(97, 29)
        RadioButton150.TabIndex = 15
        RadioButton150.TabStop = True
        RadioButton150.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Label111.ForeColor = System.Drawing.Color.MidnightBlue
        Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label111.Location = New System.Drawing.Point(6, 3)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(93, 32)
        Label111.TabIndex = 17
        Label111.Text = "Fígado"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton151
        '
        RadioButton151.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton151.Location = New System.Drawing.Point(281, 6)
        RadioButton151.Name = "RadioButton151"
        RadioButton151.Size = New System.Drawing.Size(86, 29)
        RadioButton151.TabIndex = 16
        RadioButton151.TabStop = True
        RadioButton151.UseVisualStyleBackColor = True
        '
        'LinkLabel45
        '
        LinkLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel45.Location = New System.Drawing.Point(110, 3)
        LinkLabel45.Name = "LinkLabel45"
        LinkLabel45.Size = New System.Drawing.Size(56, 20)
        LinkLabel45.TabIndex = 28
        LinkLabel45.TabStop = True
        LinkLabel45.Text = "F6"
        LinkLabel45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel82
        '
        TableLayoutPanel82.BackColor = System.Drawing.Color.Yellow
        TableLayoutPanel82.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel82.ColumnCount = 4
        TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel82.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel82.Controls.Add(RadioButton152, 2, 0)
        TableLayoutPanel82.Controls.Add(Label112, 0, 0)
        TableLayoutPanel82.Controls.Add(RadioButton153, 3, 0)
        TableLayoutPanel82.Controls.Add(LinkLabel46, 1, 0)
        TableLayoutPanel82.Location = New System.Drawing.Point(50, 176)
        TableLayoutPanel82.Name = "TableLayoutPanel82"
        TableLayoutPanel82.RowCount = 1
        TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel82.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel82.Size = New System.Drawing.Size(373, 38)
        TableLayoutPanel82.TabIndex = 186
        '
        'RadioButton152
        '
        RadioButton152.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton152.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton152.Location = New System.Drawing.Point(175, 6)
        RadioButton152.Name = "RadioButton152"
        RadioButton152.Size = New System.Drawing.Size(97, 28)
        RadioButton152.TabIndex = 11
        RadioButton152.TabStop = True
        RadioButton152.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label112.ForeColor = System.Drawing.Color.MidnightBlue
        Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label112.Location = New System.Drawing.Point(6, 3)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(93, 32)
        Label112.TabIndex = 17
        Label112.Text = "Baço Pâncreas"
        Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton153
        '
        RadioButton153.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton153.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton153.Location = New System.Drawing.Point(281, 6)
        RadioButton153.Name = "RadioButton153"
        RadioButton153.Size = New System.Drawing.Size(89, 28)
        RadioButton153.TabIndex = 12
        RadioButton153.TabStop = True
        RadioButton153.UseVisualStyleBackColor = True
        '
        'LinkLabel46
        '
        LinkLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel46.Location = New System.Drawing.Point(110, 3)
        LinkLabel46.Name = "LinkLabel46"
        LinkLabel46.Size = New System.Drawing.Size(56, 29)
        LinkLabel46.TabIndex = 10
        LinkLabel46.TabStop = True
        LinkLabel46.Text = "F13"
        LinkLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel83
        '
        TableLayoutPanel83.BackColor = System.Drawing.Color.Lime
        TableLayoutPanel83.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel83.ColumnCount = 4
        TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel83.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel83.Controls.Add(RadioButton154, 2, 0)
        TableLayoutPanel83.Controls.Add(Label113, 0, 0)
        TableLayoutPanel83.Controls.Add(RadioButton155, 3, 0)
        TableLayoutPanel83.Controls.Add(LinkLabel47, 1, 0)
        TableLayoutPanel83.Location = New System.Drawing.Point(50, 211)
        TableLayoutPanel83.Name = "TableLayoutPanel83"
        TableLayoutPanel83.RowCount = 1
        TableLayoutPanel83.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel83.Size = New System.Drawing.Size(373, 37)
        TableLayoutPanel83.TabIndex = 187
        '
        'RadioButton154
        '
        RadioButton154.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton154.Enabled = False
        RadioButton154.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton154.Location = New System.Drawing.Point(175, 6)
        RadioButton154.Name = "RadioButton154"
        RadioButton154.Size = New System.Drawing.Size(97, 28)
        RadioButton154.TabIndex = 14
        RadioButton154.TabStop = True
        RadioButton154.UseVisualStyleBackColor = True
        '
        'Label113
        '
        Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Label113.ForeColor = System.Drawing.Color.MidnightBlue
        Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label113.Location = New System.Drawing.Point(6, 3)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(93, 29)
        Label113.TabIndex = 17
        Label113.Text = "Fígado"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton155
        '
        RadioButton155.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton155.Enabled = False
        RadioButton155.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton155.Location = New System.Drawing.Point(281, 6)
        RadioButton155.Name = "RadioButton155"
        RadioButton155.Size = New System.Drawing.Size(89, 28)
        RadioButton155.TabIndex = 15
        RadioButton155.TabStop = True
        RadioButton155.UseVisualStyleBackColor = True
        '
        'LinkLabel47
        '
        LinkLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel47.Location = New System.Drawing.Point(110, 3)
        LinkLabel47.Name = "LinkLabel47"
        LinkLabel47.Size = New System.Drawing.Size(56, 29)
        LinkLabel47.TabIndex = 13
        LinkLabel47.TabStop = True
        LinkLabel47.Text = "F14"
        LinkLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel84
        '
        TableLayoutPanel84.BackColor = System.Drawing.Color.Black
        TableLayoutPanel84.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel84.ColumnCount = 4
        TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel84.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel84.Controls.Add(RadioButton156, 2, 0)
        TableLayoutPanel84.Controls.Add(Label114, 0, 0)
        TableLayoutPanel84.Controls.Add(RadioButton157, 3, 0)
        TableLayoutPanel84.Controls.Add(LinkLabel48, 1, 0)
        TableLayoutPanel84.Location = New System.Drawing.Point(50, 246)
        TableLayoutPanel84.Name = "TableLayoutPanel84"
        TableLayoutPanel84.RowCount = 1
        TableLayoutPanel84.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel84.Size = New System.Drawing.Size(373, 37)
        TableLayoutPanel84.TabIndex = 188
        '
        'RadioButton156
        '
        RadioButton156.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton156.Enabled = False
        RadioButton156.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton156.Location = New System.Drawing.Point(175, 6)
        RadioButton156.Name = "RadioButton156"
        RadioButton156.Size = New System.Drawing.Size(97, 28)
        RadioButton156.TabIndex = 17
        RadioButton156.TabStop = True
        RadioButton156.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Label114.ForeColor = System.Drawing.Color.White
        Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label114.Location = New System.Drawing.Point(6, 3)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(93, 29)
        Label114.TabIndex = 17
        Label114.Text = "Rim"
        Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton157
        '
        RadioButton157.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton157.Enabled = False
        RadioButton157.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton157.Location = New System.Drawing.Point(281, 6)
        RadioButton157.Name = "RadioButton157"
        RadioButton157.Size = New System.Drawing.Size(89, 28)
        RadioButton157.TabIndex = 18
        RadioButton157.TabStop = True
        RadioButton157.UseVisualStyleBackColor = True
        '
        'LinkLabel48
        '
        LinkLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel48.LinkColor = System.Drawing.Color.White
        LinkLabel48.Location = New System.Drawing.Point(110, 3)
        LinkLabel48.Name = "LinkLabel48"
        LinkLabel48.Size = New System.Drawing.Size(56, 29)
        LinkLabel48.TabIndex = 16
        LinkLabel48.TabStop = True
        LinkLabel48.Text = "VB25"
        LinkLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel85
        '
        TableLayoutPanel85.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel85.ColumnCount = 4
        TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel85.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel85.Controls.Add(RadioButton158, 2, 0)
        TableLayoutPanel85.Controls.Add(Label115, 0, 0)
        TableLayoutPanel85.Controls.Add(RadioButton159, 3, 0)
        TableLayoutPanel85.Controls.Add(LinkLabel49, 1, 0)
        TableLayoutPanel85.Location = New System.Drawing.Point(50, 281)
        TableLayoutPanel85.Name = "TableLayoutPanel85"
        TableLayoutPanel85.RowCount = 1
        TableLayoutPanel85.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel85.Size = New System.Drawing.Size(373, 37)
        TableLayoutPanel85.TabIndex = 189
        '
        'RadioButton158
        '
        RadioButton158.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton158.Enabled = False
        RadioButton158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton158.Location = New System.Drawing.Point(174, 6)
        RadioButton158.Name = "RadioButton158"
        RadioButton158.Size = New System.Drawing.Size(97, 28)
        RadioButton158.TabIndex = 20
        RadioButton158.TabStop = True
        RadioButton158.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Label115.ForeColor = System.Drawing.Color.MidnightBlue
        Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label115.Location = New System.Drawing.Point(6, 3)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(93, 29)
        Label115.TabIndex = 17
        Label115.Text = "Int. grosso"
        Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton159
        '
        RadioButton159.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton159.Enabled = False
        RadioButton159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton159.Location = New System.Drawing.Point(280, 6)
        RadioButton159.Name = "RadioButton159"
        RadioButton159.Size = New System.Drawing.Size(89, 28)
        RadioButton159.TabIndex = 21
        RadioButton159.TabStop = True
        RadioButton159.UseVisualStyleBackColor = True
        '
        'LinkLabel49
        '
        LinkLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel49.Location = New System.Drawing.Point(109, 3)
        LinkLabel49.Name = "LinkLabel49"
        LinkLabel49.Size = New System.Drawing.Size(56, 29)
        LinkLabel49.TabIndex = 19
        LinkLabel49.TabStop = True
        LinkLabel49.Text = "E25"
        LinkLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel86
        '
        TableLayoutPanel86.BackColor = System.Drawing.Color.Red
        TableLayoutPanel86.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel86.ColumnCount = 4
        TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel86.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel86.Controls.Add(RadioButton160, 2, 0)
        TableLayoutPanel86.Controls.Add(Label116, 0, 0)
        TableLayoutPanel86.Controls.Add(RadioButton161, 3, 0)
        TableLayoutPanel86.Controls.Add(LinkLabel50, 1, 0)
        TableLayoutPanel86.Location = New System.Drawing.Point(50, 316)
        TableLayoutPanel86.Name = "TableLayoutPanel86"
        TableLayoutPanel86.RowCount = 1
        TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel86.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel86.Size = New System.Drawing.Size(373, 38)
        TableLayoutPanel86.TabIndex = 190
        '
        'RadioButton160
        '
        RadioButton160.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton160.Enabled = False
        RadioButton160.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton160.Location = New System.Drawing.Point(175, 6)
        RadioButton160.Name = "RadioButton160"
        RadioButton160.Size = New System.Drawing.Size(97, 28)
        RadioButton160.TabIndex = 23
        RadioButton160.TabStop = True
        RadioButton160.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label116.ForeColor = System.Drawing.Color.MidnightBlue
        Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label116.Location = New System.Drawing.Point(6, 3)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(93, 32)
        Label116.TabIndex = 17
        Label116.Text = "Triplo aquecedor"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton161
        '
        RadioButton161.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton161.Enabled = False
        RadioButton161.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton161.Location = New System.Drawing.Point(281, 6)
        RadioButton161.Name = "RadioButton161"
        RadioButton161.Size = New System.Drawing.Size(89, 28)
        RadioButton161.TabIndex = 24
        RadioButton161.TabStop = True
        RadioButton161.UseVisualStyleBackColor = True
        '
        'LinkLabel50
        '
        LinkLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel50.Location = New System.Drawing.Point(110, 3)
        LinkLabel50.Name = "LinkLabel50"
        LinkLabel50.Size = New System.Drawing.Size(56, 29)
        LinkLabel50.TabIndex = 22
        LinkLabel50.TabStop = True
        LinkLabel50.Text = "VC5"
        LinkLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel87
        '
        TableLayoutPanel87.BackColor = System.Drawing.Color.Red
        TableLayoutPanel87.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel87.ColumnCount = 4
        TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel87.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel87.Controls.Add(RadioButton162, 2, 0)
        TableLayoutPanel87.Controls.Add(Label117, 0, 0)
        TableLayoutPanel87.Controls.Add(RadioButton163, 3, 0)
        TableLayoutPanel87.Controls.Add(LinkLabel51, 1, 0)
        TableLayoutPanel87.Location = New System.Drawing.Point(50, 351)
        TableLayoutPanel87.Name = "TableLayoutPanel87"
        TableLayoutPanel87.RowCount = 1
        TableLayoutPanel87.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel87.Size = New System.Drawing.Size(373, 37)
        TableLayoutPanel87.TabIndex = 191
        '
        'RadioButton162
        '
        RadioButton162.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton162.Enabled = False
        RadioButton162.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton162.Location = New System.Drawing.Point(175, 6)
        RadioButton162.Name = "RadioButton162"
        RadioButton162.Size = New System.Drawing.Size(97, 28)
        RadioButton162.TabIndex = 26
        RadioButton162.TabStop = True
        RadioButton162.UseVisualStyleBackColor = True
        '
        'Label117
        '
        Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Label117.ForeColor = System.Drawing.Color.MidnightBlue
        Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label117.Location = New System.Drawing.Point(6, 3)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(93, 29)
        Label117.TabIndex = 17
        Label117.Text = "Int. delgado"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton163
        '
        RadioButton163.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton163.Enabled = False
        RadioButton163.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton163.Location = New System.Drawing.Point(281, 6)
        RadioButton163.Name = "RadioButton163"
        RadioButton163.Size = New System.Drawing.Size(89, 28)
        RadioButton163.TabIndex = 27
        RadioButton163.TabStop = True
        RadioButton163.UseVisualStyleBackColor = True
        '
        'LinkLabel51
        '
        LinkLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel51.Location = New System.Drawing.Point(110, 3)
        LinkLabel51.Name = "LinkLabel51"
        LinkLabel51.Size = New System.Drawing.Size(56, 29)
        LinkLabel51.TabIndex = 25
        LinkLabel51.TabStop = True
        LinkLabel51.Text = "VC4"
        LinkLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel88
        '
        TableLayoutPanel88.BackColor = System.Drawing.Color.Yellow
        TableLayoutPanel88.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        TableLayoutPanel88.ColumnCount = 4
        TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        TableLayoutPanel88.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        TableLayoutPanel88.Controls.Add(RadioButton164, 2, 0)
        TableLayoutPanel88.Controls.Add(Label118, 0, 0)
        TableLayoutPanel88.Controls.Add(LinkLabel52, 1, 0)
        TableLayoutPanel88.Controls.Add(RadioButton165, 3, 0)
        TableLayoutPanel88.Location = New System.Drawing.Point(50, 386)
        TableLayoutPanel88.Name = "TableLayoutPanel88"
        TableLayoutPanel88.RowCount = 1
        TableLayoutPanel88.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        TableLayoutPanel88.Size = New System.Drawing.Size(373, 37)
        TableLayoutPanel88.TabIndex = 192
        '
        'RadioButton164
        '
        RadioButton164.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton164.Enabled = False
        RadioButton164.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RadioButton164.Location = New System.Drawing.Point(174, 6)
        RadioButton164.Name = "RadioButton164"
        RadioButton164.Size = New System.Drawing.Size(97, 28)
        RadioButton164.TabIndex = 29
        RadioButton164.TabStop = True
        RadioButton164.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Label118.ForeColor = System.Drawing.Color.MidnightBlue
        Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label118.Location = New System.Drawing.Point(6, 3)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(93, 29)
        Label118.TabIndex = 17
        Label118.Text = "Estômago"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel52
        '
        LinkLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        LinkLabel52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        LinkLabel52.Location = New System.Drawing.Point(109, 3)
        LinkLabel52.Name = "LinkLabel52"
        LinkLabel52.Size = New System.Drawing.Size(56, 29)
        LinkLabel52.TabIndex = 28
        LinkLabel52.TabStop = True
        LinkLabel52.Text = "VC12"
        LinkLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton165
        '
        RadioButton165.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        RadioButton165.Enabled = False
    End Sub
End Class
End Namespace
