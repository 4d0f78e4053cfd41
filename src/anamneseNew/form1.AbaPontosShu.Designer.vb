Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel57.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel57.Controls.Add(Me.RadioButton104, 2, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label82, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.LinkLabel27, 1, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.RadioButton105, 3, 0)
        Me.TableLayoutPanel57.Location = New System.Drawing.Point(50, 386)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        Me.TableLayoutPanel57.RowCount = 1
        Me.TableLayoutPanel57.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel57.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel57.TabIndex = 166
        '
        'RadioButton104
        '
        Me.RadioButton104.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton104.Enabled = False
        Me.RadioButton104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton104.Location = New System.Drawing.Point(174, 6)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton104.TabIndex = 34
        Me.RadioButton104.TabStop = True
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label82.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(6, 3)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(93, 29)
        Me.Label82.TabIndex = 17
        Me.Label82.Text = "Estômago"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel27
        '
        Me.LinkLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel27.Location = New System.Drawing.Point(109, 3)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel27.TabIndex = 49
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "E34"
        Me.LinkLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton105
        '
        Me.RadioButton105.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton105.Enabled = False
        Me.RadioButton105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton105.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton105.TabIndex = 35
        Me.RadioButton105.TabStop = True
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel58
        '
        Me.TableLayoutPanel58.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel58.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel58.ColumnCount = 4
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel58.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel58.Controls.Add(Me.RadioButton106, 2, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.LinkLabel26, 1, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.Label83, 0, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.RadioButton107, 3, 0)
        Me.TableLayoutPanel58.Location = New System.Drawing.Point(50, 421)
        Me.TableLayoutPanel58.Name = "TableLayoutPanel58"
        Me.TableLayoutPanel58.RowCount = 1
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel58.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel58.Size = New System.Drawing.Size(373, 38)
        Me.TableLayoutPanel58.TabIndex = 167
        '
        'RadioButton106
        '
        Me.RadioButton106.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton106.Enabled = False
        Me.RadioButton106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton106.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton106.TabIndex = 36
        Me.RadioButton106.TabStop = True
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'LinkLabel26
        '
        Me.LinkLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel26.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel26.TabIndex = 50
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "VB36"
        Me.LinkLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label83.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(6, 3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(93, 32)
        Me.Label83.TabIndex = 17
        Me.Label83.Text = "Vesícula biliar"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton107
        '
        Me.RadioButton107.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton107.Enabled = False
        Me.RadioButton107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton107.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton107.TabIndex = 37
        Me.RadioButton107.TabStop = True
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel59
        '
        Me.TableLayoutPanel59.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel59.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel59.ColumnCount = 4
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel59.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel59.Controls.Add(Me.LinkLabel25, 1, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.RadioButton108, 2, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.Label84, 0, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.RadioButton109, 3, 0)
        Me.TableLayoutPanel59.Location = New System.Drawing.Point(50, 456)
        Me.TableLayoutPanel59.Name = "TableLayoutPanel59"
        Me.TableLayoutPanel59.RowCount = 1
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel59.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel59.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel59.TabIndex = 168
        '
        'LinkLabel25
        '
        Me.LinkLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel25.ForeColor = System.Drawing.Color.White
        Me.LinkLabel25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel25.LinkColor = System.Drawing.Color.White
        Me.LinkLabel25.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel25.TabIndex = 51
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "B63"
        Me.LinkLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton108
        '
        Me.RadioButton108.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton108.Enabled = False
        Me.RadioButton108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton108.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton108.TabIndex = 38
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(6, 3)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(93, 29)
        Me.Label84.TabIndex = 17
        Me.Label84.Text = "Bexiga"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton109
        '
        Me.RadioButton109.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton109.Enabled = False
        Me.RadioButton109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton109.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton109.TabIndex = 39
        Me.RadioButton109.TabStop = True
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'QTabPage9
        '
        Me.QTabPage9.ButtonOrder = 1
        Me.QTabPage9.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage9.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage9.Controls.Add(Me.Panel2)
        Me.QTabPage9.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage9.Name = "QTabPage9"
        Me.QTabPage9.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage9.Size = New System.Drawing.Size(542, 509)
        Me.QTabPage9.Text = "Pontos Shu"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.Button27)
        Me.Panel2.Controls.Add(Me.Button26)
        Me.Panel2.Controls.Add(Me.Button25)
        Me.Panel2.Controls.Add(Me.Button24)
        Me.Panel2.Controls.Add(Me.Button23)
        Me.Panel2.Controls.Add(Me.Button22)
        Me.Panel2.Controls.Add(Me.Button21)
        Me.Panel2.Controls.Add(Me.Button20)
        Me.Panel2.Controls.Add(Me.Button19)
        Me.Panel2.Controls.Add(Me.Button18)
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.Button16)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel34)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel35)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel33)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel36)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel38)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel42)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel41)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel40)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel39)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel46)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel45)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel44)
        Me.Panel2.Controls.Add(Me.TableLayoutPanel43)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(540, 507)
        Me.Panel2.TabIndex = 1
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label86.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(219, 13)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(102, 20)
        Me.Label86.TabIndex = 182
        Me.Label86.Text = "Pontos Shu"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Tomato
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Enabled = False
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button27.Location = New System.Drawing.Point(429, 464)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(61, 26)
        Me.Button27.TabIndex = 181
        Me.Button27.Text = "Limpar"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Tomato
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.Enabled = False
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(429, 429)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(61, 26)
        Me.Button26.TabIndex = 180
        Me.Button26.Text = "Limpar"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Tomato
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.Enabled = False
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(429, 393)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(61, 26)
        Me.Button25.TabIndex = 179
        Me.Button25.Text = "Limpar"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Tomato
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.Enabled = False
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(429, 359)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(61, 26)
        Me.Button24.TabIndex = 178
        Me.Button24.Text = "Limpar"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Tomato
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.Enabled = False
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(429, 324)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(61, 26)
        Me.Button23.TabIndex = 177
        Me.Button23.Text = "Limpar"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Tomato
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.Enabled = False
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button22.Location = New System.Drawing.Point(429, 288)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(61, 26)
        Me.Button22.TabIndex = 176
        Me.Button22.Text = "Limpar"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Tomato
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Enabled = False
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(429, 251)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(61, 26)
        Me.Button21.TabIndex = 175
        Me.Button21.Text = "Limpar"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Tomato
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.Enabled = False
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(429, 216)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(61, 26)
        Me.Button20.TabIndex = 174
        Me.Button20.Text = "Limpar"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Tomato
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(429, 184)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(61, 26)
        Me.Button19.TabIndex = 173
        Me.Button19.Text = "Limpar"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Tomato
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(429, 150)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(61, 26)
        Me.Button18.TabIndex = 172
        Me.Button18.Text = "Limpar"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Tomato
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button17.Location = New System.Drawing.Point(429, 114)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(61, 26)
        Me.Button17.TabIndex = 171
        Me.Button17.Text = "Limpar"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Tomato
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(429, 79)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(61, 26)
        Me.Button16.TabIndex = 170
        Me.Button16.Text = "Limpar"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel34.ColumnCount = 3
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel34.Controls.Add(Me.Label56, 2, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label55, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label54, 0, 0)
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(50, 36)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 1
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel34.TabIndex = 157
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label56.Location = New System.Drawing.Point(281, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(86, 32)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "Profundo"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label55.Location = New System.Drawing.Point(175, 3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(94, 32)
        Me.Label55.TabIndex = 17
        Me.Label55.Text = "Superficial"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label54.Location = New System.Drawing.Point(6, 3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(83, 32)
        Me.Label54.TabIndex = 16
        Me.Label54.Text = "Zang Fu"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel35.ColumnCount = 4
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel35.Controls.Add(Me.RadioButton61, 2, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label57, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.RadioButton63, 3, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.LinkLabel15, 1, 0)
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(50, 71)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 1
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel35.TabIndex = 158
        '
        'RadioButton61
        '
        Me.RadioButton61.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton61.Location = New System.Drawing.Point(174, 6)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton61.TabIndex = 2
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label57.Location = New System.Drawing.Point(6, 3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(93, 29)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "Pulmão"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton63
        '
        Me.RadioButton63.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton63.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton63.TabIndex = 3
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'LinkLabel15
        '
        Me.LinkLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel15.Location = New System.Drawing.Point(109, 3)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel15.TabIndex = 1
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "B13"
        Me.LinkLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel33.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel33.ColumnCount = 4
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel33.Controls.Add(Me.RadioButton62, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label58, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.RadioButton64, 3, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.LinkLabel1, 1, 0)
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(50, 106)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel33.TabIndex = 159
        '
        'RadioButton62
        '
        Me.RadioButton62.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton62.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton62.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton62.TabIndex = 5
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(6, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(93, 29)
        Me.Label58.TabIndex = 17
        Me.Label58.Text = "Pericárdio"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton64
        '
        Me.RadioButton64.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton64.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton64.TabIndex = 6
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel1.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "B14"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel36.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel36.ColumnCount = 4
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel36.Controls.Add(Me.RadioButton65, 2, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label59, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.RadioButton66, 3, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.LinkLabel2, 1, 0)
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(50, 141)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 1
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel36.TabIndex = 160
        '
        'RadioButton65
        '
        Me.RadioButton65.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton65.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton65.TabIndex = 8
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label59.Location = New System.Drawing.Point(6, 3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(93, 29)
        Me.Label59.TabIndex = 17
        Me.Label59.Text = "Coração"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton66
        '
        Me.RadioButton66.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton66.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton66.TabIndex = 9
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel2.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel2.TabIndex = 7
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "B15"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.BackColor = System.Drawing.Color.Yellow
        Me.TableLayoutPanel38.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel38.ColumnCount = 4
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel38.Controls.Add(Me.RadioButton68, 2, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label61, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.RadioButton69, 3, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.LinkLabel3, 1, 0)
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(50, 176)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 1
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(373, 38)
        Me.TableLayoutPanel38.TabIndex = 161
        '
        'RadioButton68
        '
        Me.RadioButton68.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton68.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton68.TabIndex = 11
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(6, 3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(93, 32)
        Me.Label61.TabIndex = 17
        Me.Label61.Text = "Baço Pâncreas"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton69
        '
        Me.RadioButton69.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton69.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton69.TabIndex = 12
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel3.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel3.TabIndex = 10
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "B20"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.BackColor = System.Drawing.Color.Lime
        Me.TableLayoutPanel42.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel42.ColumnCount = 4
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.RadioButton76, 2, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label65, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.RadioButton77, 3, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.LinkLabel4, 1, 0)
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(50, 211)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 1
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel42.TabIndex = 162
        '
        'RadioButton76
        '
        Me.RadioButton76.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton76.Enabled = False
        Me.RadioButton76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton76.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton76.TabIndex = 14
        Me.RadioButton76.TabStop = True
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label65.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(6, 3)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(93, 29)
        Me.Label65.TabIndex = 17
        Me.Label65.Text = "Fígado"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton77
        '
        Me.RadioButton77.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton77.Enabled = False
        Me.RadioButton77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton77.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton77.TabIndex = 15
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel4.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel4.TabIndex = 13
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "B18"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel41.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel41.ColumnCount = 4
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel41.Controls.Add(Me.RadioButton74, 2, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label64, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.RadioButton75, 3, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LinkLabel5, 1, 0)
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(50, 246)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 1
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel41.TabIndex = 163
        '
        'RadioButton74
        '
        Me.RadioButton74.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton74.Enabled = False
        Me.RadioButton74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton74.Location = New System.Drawing.Point(175, 6)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton74.TabIndex = 17
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(6, 3)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(93, 29)
        Me.Label64.TabIndex = 17
        Me.Label64.Text = "Rim"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton75
        '
        Me.RadioButton75.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton75.Enabled = False
        Me.RadioButton75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton75.Location = New System.Drawing.Point(281, 6)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton75.TabIndex = 18
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel5.ForeColor = System.Drawing.Color.White
        Me.LinkLabel5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel5.LinkColor = System.Drawing.Color.White
        Me.LinkLabel5.Location = New System.Drawing.Point(110, 3)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel5.TabIndex = 16
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "B23"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel40.ColumnCount = 4
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 887.0!))
        Me.TableLayoutPanel40.Controls.Add(Me.RadioButton72, 2, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label63, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.RadioButton73, 3, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.LinkLabel6, 1, 0)
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(50, 281)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 1
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 847.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(373, 37)
        Me.TableLayoutPanel40.TabIndex = 164
        '
        'RadioButton72
        '
        Me.RadioButton72.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton72.Enabled = False
        Me.RadioButton72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton72.Location = New System.Drawing.Point(174, 6)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(97, 28)
        Me.RadioButton72.TabIndex = 20
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label63.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label63.Location = New System.Drawing.Point(6, 3)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(93, 29)
        Me.Label63.TabIndex = 17
        Me.Label63.Text = "Int. grosso"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton73
        '
        Me.RadioButton73.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton73.Enabled = False
        Me.RadioButton73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton73.Location = New System.Drawing.Point(280, 6)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(89, 28)
        Me.RadioButton73.TabIndex = 21
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'LinkLabel6
        '
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LinkLabel6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LinkLabel6.Location = New System.Drawing.Point(109, 3)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(56, 29)
        Me.LinkLabel6.TabIndex = 19
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "B25"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.BackColor = System.Drawing.Color.Red
        Me.TableLayoutPanel39.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel39.ColumnCount = 4
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
    End Sub

End Class
End Namespace
