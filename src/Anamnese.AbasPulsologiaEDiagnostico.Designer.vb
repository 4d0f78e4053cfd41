Partial Class Anamnese
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources2 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anamnese))
        '
        'CheckBox5
        '
        Me.CheckBox5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources2.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources2.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources2.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.FlatAppearance.BorderSize = 3
        Me.CheckBox1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources2.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Name = "Label1"
        '
        'PictureBox4
        '
        resources2.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = Global.FENLALOR.My.Resources.Resources.iris_mtc2
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Controls.Add(Me.rere)
        Me.TabPage7.Controls.Add(Me.relogiu)
        Me.TabPage7.Controls.Add(Me.GroupBox20)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        resources2.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'rere
        '
        Me.rere.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.rere, "rere")
        Me.rere.Name = "rere"
        '
        'relogiu
        '
        resources2.ApplyResources(Me.relogiu, "relogiu")
        Me.relogiu.ForeColor = System.Drawing.Color.MidnightBlue
        Me.relogiu.Name = "relogiu"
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
        resources2.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Tomato
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button10, "Button10")
        Me.Button10.Name = "Button10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Tomato
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button11, "Button11")
        Me.Button11.Name = "Button11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Tomato
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button12, "Button12")
        Me.Button12.Name = "Button12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel25, "TableLayoutPanel25")
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton46, 2, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton47, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.RadioButton48, 1, 0)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        '
        'RadioButton46
        '
        resources2.ApplyResources(Me.RadioButton46, "RadioButton46")
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.TabStop = True
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        resources2.ApplyResources(Me.RadioButton47, "RadioButton47")
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.TabStop = True
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        resources2.ApplyResources(Me.RadioButton48, "RadioButton48")
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.TabStop = True
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel26, "TableLayoutPanel26")
        Me.TableLayoutPanel26.Controls.Add(Me.Label43, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButton49, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButton50, 2, 0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        '
        'Label43
        '
        resources2.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        '
        'RadioButton49
        '
        resources2.ApplyResources(Me.RadioButton49, "RadioButton49")
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.TabStop = True
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        resources2.ApplyResources(Me.RadioButton50, "RadioButton50")
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.TabStop = True
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.BackColor = System.Drawing.Color.Yellow
        resources2.ApplyResources(Me.TableLayoutPanel27, "TableLayoutPanel27")
        Me.TableLayoutPanel27.Controls.Add(Me.Label44, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.RadioButton51, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.RadioButton52, 2, 0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        '
        'Label44
        '
        resources2.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label44.Name = "Label44"
        '
        'RadioButton51
        '
        resources2.ApplyResources(Me.RadioButton51, "RadioButton51")
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.TabStop = True
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        resources2.ApplyResources(Me.RadioButton52, "RadioButton52")
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.BackColor = System.Drawing.Color.White
        resources2.ApplyResources(Me.TableLayoutPanel28, "TableLayoutPanel28")
        Me.TableLayoutPanel28.Controls.Add(Me.RadioButton53, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.RadioButton54, 2, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Label45, 0, 0)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        '
        'RadioButton53
        '
        resources2.ApplyResources(Me.RadioButton53, "RadioButton53")
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.TabStop = True
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        resources2.ApplyResources(Me.RadioButton54, "RadioButton54")
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.TabStop = True
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'Label45
        '
        resources2.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label45.Name = "Label45"
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.BackColor = System.Drawing.Color.Yellow
        resources2.ApplyResources(Me.TableLayoutPanel29, "TableLayoutPanel29")
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton55, 2, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton56, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.RadioButton57, 1, 0)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        '
        'RadioButton55
        '
        resources2.ApplyResources(Me.RadioButton55, "RadioButton55")
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.TabStop = True
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        resources2.ApplyResources(Me.RadioButton56, "RadioButton56")
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        resources2.ApplyResources(Me.RadioButton57, "RadioButton57")
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.TabStop = True
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel30
        '
        resources2.ApplyResources(Me.TableLayoutPanel30, "TableLayoutPanel30")
        Me.TableLayoutPanel30.Controls.Add(Me.Label46, 2, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Label47, 0, 0)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        '
        'Label46
        '
        resources2.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label46.Name = "Label46"
        '
        'Label47
        '
        resources2.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label47.Name = "Label47"
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.BackColor = System.Drawing.Color.White
        resources2.ApplyResources(Me.TableLayoutPanel31, "TableLayoutPanel31")
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton58, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton59, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.RadioButton60, 1, 0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        '
        'RadioButton58
        '
        resources2.ApplyResources(Me.RadioButton58, "RadioButton58")
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.TabStop = True
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        resources2.ApplyResources(Me.RadioButton59, "RadioButton59")
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.TabStop = True
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        resources2.ApplyResources(Me.RadioButton60, "RadioButton60")
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.TabStop = True
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel32
        '
        resources2.ApplyResources(Me.TableLayoutPanel32, "TableLayoutPanel32")
        Me.TableLayoutPanel32.Controls.Add(Me.Label234, 0, 1)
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
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        '
        'Label234
        '
        resources2.ApplyResources(Me.Label234, "Label234")
        Me.Label234.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label234.Name = "Label234"
        '
        'Label232
        '
        resources2.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label232.Name = "Label232"
        '
        'Label227
        '
        resources2.ApplyResources(Me.Label227, "Label227")
        Me.Label227.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label227.Name = "Label227"
        '
        'Label223
        '
        resources2.ApplyResources(Me.Label223, "Label223")
        Me.Label223.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label223.Name = "Label223"
        '
        'Label220
        '
        resources2.ApplyResources(Me.Label220, "Label220")
        Me.Label220.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label220.Name = "Label220"
        '
        'Label216
        '
        resources2.ApplyResources(Me.Label216, "Label216")
        Me.Label216.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label216.Name = "Label216"
        '
        'Label48
        '
        resources2.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label48.Name = "Label48"
        '
        'Label49
        '
        resources2.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label49.Name = "Label49"
        '
        'Label50
        '
        resources2.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label50.Name = "Label50"
        '
        'Label51
        '
        resources2.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label51.Name = "Label51"
        '
        'Label52
        '
        resources2.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label52.Name = "Label52"
        '
        'Label53
        '
        resources2.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label53.Name = "Label53"
        '
        'Label42
        '
        resources2.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label42.Name = "Label42"
        '
        'GroupBox19
        '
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
        resources2.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Tomato
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Tomato
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button8, "Button8")
        Me.Button8.Name = "Button8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Tomato
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button9, "Button9")
        Me.Button9.Name = "Button9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel17, "TableLayoutPanel17")
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton31, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton32, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton33, 1, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        '
        'RadioButton31
        '
        resources2.ApplyResources(Me.RadioButton31, "RadioButton31")
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.TabStop = True
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        resources2.ApplyResources(Me.RadioButton32, "RadioButton32")
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.TabStop = True
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        resources2.ApplyResources(Me.RadioButton33, "RadioButton33")
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.TabStop = True
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel18, "TableLayoutPanel18")
        Me.TableLayoutPanel18.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButton34, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.RadioButton35, 2, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        '
        'Label31
        '
        resources2.ApplyResources(Me.Label31, "Label31")
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Name = "Label31"
        '
        'RadioButton34
        '
        resources2.ApplyResources(Me.RadioButton34, "RadioButton34")
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.TabStop = True
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        resources2.ApplyResources(Me.RadioButton35, "RadioButton35")
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.TabStop = True
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.BackColor = System.Drawing.Color.Yellow
        resources2.ApplyResources(Me.TableLayoutPanel19, "TableLayoutPanel19")
        Me.TableLayoutPanel19.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton36, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.RadioButton37, 2, 0)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        '
        'Label32
        '
        resources2.ApplyResources(Me.Label32, "Label32")
        Me.Label32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label32.Name = "Label32"
        '
        'RadioButton36
        '
        resources2.ApplyResources(Me.RadioButton36, "RadioButton36")
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        resources2.ApplyResources(Me.RadioButton37, "RadioButton37")
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.TabStop = True
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.White
        resources2.ApplyResources(Me.TableLayoutPanel20, "TableLayoutPanel20")
        Me.TableLayoutPanel20.Controls.Add(Me.RadioButton38, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.RadioButton39, 2, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        '
        'RadioButton38
        '
        resources2.ApplyResources(Me.RadioButton38, "RadioButton38")
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.TabStop = True
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        resources2.ApplyResources(Me.RadioButton39, "RadioButton39")
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.TabStop = True
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'Label33
        '
        resources2.ApplyResources(Me.Label33, "Label33")
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Name = "Label33"
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.BackColor = System.Drawing.Color.Yellow
        resources2.ApplyResources(Me.TableLayoutPanel21, "TableLayoutPanel21")
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton40, 2, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton41, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.RadioButton42, 1, 0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        '
        'RadioButton40
        '
        resources2.ApplyResources(Me.RadioButton40, "RadioButton40")
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.TabStop = True
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        resources2.ApplyResources(Me.RadioButton41, "RadioButton41")
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.TabStop = True
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        resources2.ApplyResources(Me.RadioButton42, "RadioButton42")
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.TabStop = True
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel22
        '
        resources2.ApplyResources(Me.TableLayoutPanel22, "TableLayoutPanel22")
        Me.TableLayoutPanel22.Controls.Add(Me.Label34, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label35, 0, 0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        '
        'Label34
        '
        resources2.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label34.Name = "Label34"
        '
        'Label35
        '
        resources2.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label35.Name = "Label35"
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.BackColor = System.Drawing.Color.White
        resources2.ApplyResources(Me.TableLayoutPanel23, "TableLayoutPanel23")
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton43, 2, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton44, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.RadioButton45, 1, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        '
        'RadioButton43
        '
        resources2.ApplyResources(Me.RadioButton43, "RadioButton43")
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        resources2.ApplyResources(Me.RadioButton44, "RadioButton44")
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.TabStop = True
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        resources2.ApplyResources(Me.RadioButton45, "RadioButton45")
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.TabStop = True
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel24
        '
        resources2.ApplyResources(Me.TableLayoutPanel24, "TableLayoutPanel24")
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
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        '
        'Label230
        '
        resources2.ApplyResources(Me.Label230, "Label230")
        Me.Label230.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label230.Name = "Label230"
        '
        'Label226
        '
        resources2.ApplyResources(Me.Label226, "Label226")
        Me.Label226.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label226.Name = "Label226"
        '
        'Label222
        '
        resources2.ApplyResources(Me.Label222, "Label222")
        Me.Label222.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label222.Name = "Label222"
        '
        'Label218
        '
        resources2.ApplyResources(Me.Label218, "Label218")
        Me.Label218.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label218.Name = "Label218"
        '
        'Label214
        '
        resources2.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label214.Name = "Label214"
        '
        'Label188
        '
        resources2.ApplyResources(Me.Label188, "Label188")
        Me.Label188.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label188.Name = "Label188"
        '
        'Label36
        '
        resources2.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        resources2.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        resources2.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources2.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label39.Name = "Label39"
        '
        'Label40
        '
        resources2.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label40.Name = "Label40"
        '
        'Label41
        '
        resources2.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label41.Name = "Label41"
        '
        'Label210
        '
        resources2.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label210.Name = "Label210"
        '
        'Label30
        '
        resources2.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label30.Name = "Label30"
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
        resources2.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Tomato
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button13, "Button13")
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Tomato
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button14, "Button14")
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Tomato
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button15, "Button15")
        Me.Button15.Name = "Button15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.Black
        resources2.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton16, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton17, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.RadioButton18, 1, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        '
        'RadioButton16
        '
        resources2.ApplyResources(Me.RadioButton16, "RadioButton16")
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        resources2.ApplyResources(Me.RadioButton17, "RadioButton17")
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        resources2.ApplyResources(Me.RadioButton18, "RadioButton18")
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.Black
        resources2.ApplyResources(Me.TableLayoutPanel10, "TableLayoutPanel10")
        Me.TableLayoutPanel10.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton19, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.RadioButton20, 2, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        '
        'Label18
        '
        resources2.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Name = "Label18"
        '
        'RadioButton19
        '
        resources2.ApplyResources(Me.RadioButton19, "RadioButton19")
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        resources2.ApplyResources(Me.RadioButton20, "RadioButton20")
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Lime
        resources2.ApplyResources(Me.TableLayoutPanel11, "TableLayoutPanel11")
        Me.TableLayoutPanel11.Controls.Add(Me.Label19, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton21, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton22, 2, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        '
        'Label19
        '
        resources2.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Name = "Label19"
        '
        'RadioButton21
        '
        resources2.ApplyResources(Me.RadioButton21, "RadioButton21")
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        resources2.ApplyResources(Me.RadioButton22, "RadioButton22")
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.TabStop = True
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel12, "TableLayoutPanel12")
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton23, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.RadioButton24, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        '
        'RadioButton23
        '
        resources2.ApplyResources(Me.RadioButton23, "RadioButton23")
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.TabStop = True
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        resources2.ApplyResources(Me.RadioButton24, "RadioButton24")
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'Label21
        '
        resources2.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Name = "Label21"
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Lime
        resources2.ApplyResources(Me.TableLayoutPanel13, "TableLayoutPanel13")
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton25, 2, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton26, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.RadioButton27, 1, 0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        '
        'RadioButton25
        '
        resources2.ApplyResources(Me.RadioButton25, "RadioButton25")
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.TabStop = True
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        resources2.ApplyResources(Me.RadioButton26, "RadioButton26")
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.TabStop = True
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        resources2.ApplyResources(Me.RadioButton27, "RadioButton27")
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.TabStop = True
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        resources2.ApplyResources(Me.TableLayoutPanel14, "TableLayoutPanel14")
        Me.TableLayoutPanel14.Controls.Add(Me.Label22, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        '
        'Label22
        '
        resources2.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        resources2.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label23.Name = "Label23"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel15, "TableLayoutPanel15")
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton28, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton29, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton30, 1, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        '
        'RadioButton28
        '
        resources2.ApplyResources(Me.RadioButton28, "RadioButton28")
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.TabStop = True
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        resources2.ApplyResources(Me.RadioButton29, "RadioButton29")
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.TabStop = True
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        resources2.ApplyResources(Me.RadioButton30, "RadioButton30")
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.TabStop = True
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        resources2.ApplyResources(Me.TableLayoutPanel16, "TableLayoutPanel16")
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
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        '
        'Label233
        '
        resources2.ApplyResources(Me.Label233, "Label233")
        Me.Label233.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label233.Name = "Label233"
        '
        'Label231
        '
        resources2.ApplyResources(Me.Label231, "Label231")
        Me.Label231.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label231.Name = "Label231"
        '
        'Label228
        '
        resources2.ApplyResources(Me.Label228, "Label228")
        Me.Label228.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label228.Name = "Label228"
        '
        'Label224
        '
        resources2.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label224.Name = "Label224"
        '
        'Label219
        '
        resources2.ApplyResources(Me.Label219, "Label219")
        Me.Label219.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label219.Name = "Label219"
        '
        'Label215
        '
        resources2.ApplyResources(Me.Label215, "Label215")
        Me.Label215.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label215.Name = "Label215"
        '
        'Label24
        '
        resources2.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label24.Name = "Label24"
        '
        'Label25
        '
        resources2.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources2.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources2.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label27.Name = "Label27"
        '
        'Label28
        '
        resources2.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources2.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label29.Name = "Label29"
        '
        'Label17
        '
        resources2.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Name = "Label17"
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
        resources2.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Tomato
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Tomato
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Tomato
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        resources2.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label16
        '
        resources2.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Name = "Label16"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Black
        resources2.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton12, 1, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'RadioButton3
        '
        resources2.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        resources2.ApplyResources(Me.RadioButton7, "RadioButton7")
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        resources2.ApplyResources(Me.RadioButton12, "RadioButton12")
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.Black
        resources2.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel8.Controls.Add(Me.Label13, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton10, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.RadioButton11, 2, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        '
        'Label13
        '
        resources2.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        '
        'RadioButton10
        '
        resources2.ApplyResources(Me.RadioButton10, "RadioButton10")
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        resources2.ApplyResources(Me.RadioButton11, "RadioButton11")
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Lime
        resources2.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton8, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.RadioButton9, 2, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'Label12
        '
        resources2.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Name = "Label12"
        '
        'RadioButton8
        '
        resources2.ApplyResources(Me.RadioButton8, "RadioButton8")
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        resources2.ApplyResources(Me.RadioButton9, "RadioButton9")
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButton1, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.RadioButton2, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label11, 0, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'RadioButton1
        '
        resources2.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        resources2.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        resources2.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Lime
        resources2.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton13, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton14, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.RadioButton15, 1, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'RadioButton13
        '
        resources2.ApplyResources(Me.RadioButton13, "RadioButton13")
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        resources2.ApplyResources(Me.RadioButton14, "RadioButton14")
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        resources2.ApplyResources(Me.RadioButton15, "RadioButton15")
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        resources2.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label15
        '
        resources2.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Name = "Label15"
        '
        'Label14
        '
        resources2.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Name = "Label14"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Red
        resources2.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton6, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton4, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.RadioButton5, 1, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'RadioButton6
        '
        resources2.ApplyResources(Me.RadioButton6, "RadioButton6")
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        resources2.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        resources2.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources2.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label229, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label225, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label221, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label217, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label197, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label212, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label213, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label229
        '
        resources2.ApplyResources(Me.Label229, "Label229")
        Me.Label229.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label229.Name = "Label229"
        '
        'Label225
        '
        resources2.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label225.Name = "Label225"
        '
        'Label221
        '
        resources2.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label221.Name = "Label221"
        '
        'Label217
        '
        resources2.ApplyResources(Me.Label217, "Label217")
        Me.Label217.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label217.Name = "Label217"
        '
        'Label197
        '
        resources2.ApplyResources(Me.Label197, "Label197")
        Me.Label197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label197.Name = "Label197"
        '
        'Label212
        '
        resources2.ApplyResources(Me.Label212, "Label212")
        Me.Label212.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label212.Name = "Label212"
        '
        'Label213
        '
        resources2.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label213.Name = "Label213"
        '
        'Label7
        '
        resources2.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources2.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Name = "Label6"
        '
        'Label5
        '
        resources2.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources2.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources2.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources2.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Name = "Label2"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage9.Controls.Add(Me.tratei)
        resources2.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'tratei
        '
        resources2.ApplyResources(Me.tratei, "tratei")
        Me.tratei.Controls.Add(Me.TabPage17)
        Me.tratei.Controls.Add(Me.TabPage22)
        Me.tratei.Controls.Add(Me.TabPage21)
        Me.tratei.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.tratei.HotTrack = True
        Me.tratei.Name = "tratei"
        Me.tratei.SelectedIndex = 0
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage17.Controls.Add(Me.Myang)
        Me.TabPage17.Controls.Add(Me.Myin)
        Me.TabPage17.Controls.Add(Me.yinmais)
        Me.TabPage17.Controls.Add(Me.yangmais)
        Me.TabPage17.Controls.Add(Me.GroupBox9)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox21)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox22)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox23)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox24)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox17)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox18)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox19)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox20)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox13)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox14)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox15)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox16)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox9)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox10)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox11)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox12)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox7)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox8)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox5)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox6)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox3)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox4)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox2)
        Me.TabPage17.Controls.Add(Me.MaskedTextBox1)
        Me.TabPage17.Controls.Add(Me.GroupBox1)
        Me.TabPage17.Controls.Add(Me.PictureBox1)
        resources2.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'Myang
        '
        Me.Myang.BackColor = System.Drawing.Color.White
        Me.Myang.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.Myang, "Myang")
        Me.Myang.ForeColor = System.Drawing.Color.Black
        Me.Myang.Name = "Myang"
        Me.Myang.ReadOnly = True
        '
        'Myin
        '
        Me.Myin.BackColor = System.Drawing.Color.White
        Me.Myin.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.Myin, "Myin")
        Me.Myin.Name = "Myin"
        Me.Myin.ReadOnly = True
        '
        'yinmais
        '
        Me.yinmais.BackColor = System.Drawing.Color.White
        Me.yinmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.yinmais, "yinmais")
        Me.yinmais.ForeColor = System.Drawing.Color.Black
        Me.yinmais.Name = "yinmais"
        Me.yinmais.ReadOnly = True
        '
        'yangmais
        '
        Me.yangmais.BackColor = System.Drawing.Color.White
        Me.yangmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.yangmais, "yangmais")
        Me.yangmais.ForeColor = System.Drawing.Color.Black
        Me.yangmais.Name = "yangmais"
        Me.yangmais.ReadOnly = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label175)
        Me.GroupBox9.Controls.Add(Me.Label176)
        resources2.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'Label175
        '
        resources2.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label175.Name = "Label175"
        '
        'Label176
        '
        resources2.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label176.Name = "Label176"
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox21, "MaskedTextBox21")
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.ReadOnly = True
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox22, "MaskedTextBox22")
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.ReadOnly = True
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox23, "MaskedTextBox23")
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.ReadOnly = True
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox24, "MaskedTextBox24")
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.ReadOnly = True
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox17, "MaskedTextBox17")
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.ReadOnly = True
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox18, "MaskedTextBox18")
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.ReadOnly = True
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox19, "MaskedTextBox19")
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.ReadOnly = True
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox20, "MaskedTextBox20")
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.ReadOnly = True
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox13, "MaskedTextBox13")
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.ReadOnly = True
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox14, "MaskedTextBox14")
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.ReadOnly = True
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox15, "MaskedTextBox15")
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.ReadOnly = True
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox16, "MaskedTextBox16")
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.ReadOnly = True
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox9, "MaskedTextBox9")
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.ReadOnly = True
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox10, "MaskedTextBox10")
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.ReadOnly = True
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox11, "MaskedTextBox11")
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.ReadOnly = True
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources2.ApplyResources(Me.MaskedTextBox12, "MaskedTextBox12")
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.ReadOnly = True
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

End Class
