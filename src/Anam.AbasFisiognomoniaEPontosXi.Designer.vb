Partial Class Anam
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anam))
        Me.fundu2.Controls.Add(Me.GroupBox1)
        Me.fundu2.Controls.Add(Me.CheckBox7)
        Me.fundu2.Controls.Add(Me.CheckBox8)
        Me.fundu2.Controls.Add(Me.CheckBox9)
        Me.fundu2.Controls.Add(Me.CheckBox10)
        Me.fundu2.Controls.Add(Me.CheckBox11)
        Me.fundu2.Controls.Add(Me.CheckBox12)
        Me.fundu2.Controls.Add(Me.CheckBox13)
        Me.fundu2.Controls.Add(Me.CheckBox14)
        Me.fundu2.Controls.Add(Me.CheckBox15)
        Me.fundu2.Controls.Add(Me.CheckBox16)
        Me.fundu2.Controls.Add(Me.CheckBox17)
        Me.fundu2.Controls.Add(Me.CheckBox18)
        Me.fundu2.Controls.Add(Me.CheckBox19)
        Me.fundu2.Controls.Add(Me.CheckBox87)
        Me.fundu2.Controls.Add(Me.CheckBox88)
        Me.fundu2.Controls.Add(Me.CheckBox89)
        Me.fundu2.Controls.Add(Me.CheckBox90)
        Me.fundu2.Controls.Add(Me.CheckBox91)
        Me.fundu2.Controls.Add(Me.CheckBox92)
        Me.fundu2.Controls.Add(Me.CheckBox93)
        Me.fundu2.Controls.Add(Me.CheckBox94)
        Me.fundu2.Controls.Add(Me.CheckBox95)
        resources.ApplyResources(Me.fundu2, "fundu2")
        Me.fundu2.Name = "fundu2"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Name = "Label9"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Name = "Label12"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.face
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'CheckBox7
        '
        resources.ApplyResources(Me.CheckBox7, "CheckBox7")
        Me.CheckBox7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.FlatAppearance.BorderSize = 3
        Me.CheckBox11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        resources.ApplyResources(Me.CheckBox14, "CheckBox14")
        Me.CheckBox14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        resources.ApplyResources(Me.CheckBox15, "CheckBox15")
        Me.CheckBox15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        resources.ApplyResources(Me.CheckBox16, "CheckBox16")
        Me.CheckBox16.FlatAppearance.BorderSize = 3
        Me.CheckBox16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'CheckBox17
        '
        resources.ApplyResources(Me.CheckBox17, "CheckBox17")
        Me.CheckBox17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        resources.ApplyResources(Me.CheckBox18, "CheckBox18")
        Me.CheckBox18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.FlatAppearance.BorderSize = 3
        Me.CheckBox19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        resources.ApplyResources(Me.CheckBox87, "CheckBox87")
        Me.CheckBox87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'CheckBox88
        '
        resources.ApplyResources(Me.CheckBox88, "CheckBox88")
        Me.CheckBox88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        resources.ApplyResources(Me.CheckBox89, "CheckBox89")
        Me.CheckBox89.FlatAppearance.BorderSize = 3
        Me.CheckBox89.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.UseVisualStyleBackColor = True
        '
        'CheckBox90
        '
        resources.ApplyResources(Me.CheckBox90, "CheckBox90")
        Me.CheckBox90.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        resources.ApplyResources(Me.CheckBox91, "CheckBox91")
        Me.CheckBox91.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        resources.ApplyResources(Me.CheckBox92, "CheckBox92")
        Me.CheckBox92.FlatAppearance.BorderSize = 3
        Me.CheckBox92.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.UseVisualStyleBackColor = True
        '
        'CheckBox93
        '
        resources.ApplyResources(Me.CheckBox93, "CheckBox93")
        Me.CheckBox93.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.UseVisualStyleBackColor = True
        '
        'CheckBox94
        '
        resources.ApplyResources(Me.CheckBox94, "CheckBox94")
        Me.CheckBox94.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.UseVisualStyleBackColor = True
        '
        'CheckBox95
        '
        resources.ApplyResources(Me.CheckBox95, "CheckBox95")
        Me.CheckBox95.FlatAppearance.BorderSize = 3
        Me.CheckBox95.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'QTabPage4
        '
        Me.QTabPage4.ButtonOrder = 3
        CType(Me.QTabPage4, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        CType(Me.QTabPage4, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.Controls.Add(Me.fundu3)
        resources.ApplyResources(Me.QTabPage4, "QTabPage4")
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("4e8a41af-911f-4441-a186-6c303ab98c11")
        '
        'fundu3
        '
        Me.fundu3.Controls.Add(Me.QTabControl1)
        resources.ApplyResources(Me.fundu3, "fundu3")
        Me.fundu3.Name = "fundu3"
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.QTabPage8
        CType(Me.QTabControl1, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        CType(Me.QTabControl1, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        CType(Me.QTabControl1, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QTabControl1.Controls.Add(Me.QTabPage8)
        Me.QTabControl1.Controls.Add(Me.QTabPage9)
        Me.QTabControl1.Controls.Add(Me.QTabPage10)
        resources.ApplyResources(Me.QTabControl1, "QTabControl1")
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = CType(14, Qios.DevSuite.Components.QTabStripSizeBehaviors)
        CType(Me.QTabControl1, Qios.DevSuite.Components.QContainerControl).ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage8
        '
        Me.QTabPage8.ButtonOrder = 0
        CType(Me.QTabPage8, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        CType(Me.QTabPage8, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage8.Controls.Add(Me.Panel1)
        resources.ApplyResources(Me.QTabPage8, "QTabPage8")
        Me.QTabPage8.Name = "QTabPage8"
        Me.QTabPage8.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button38)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel47)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel48)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel49)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel50)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel51)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel52)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel53)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel54)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel55)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel56)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel57)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel58)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel59)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label85.Name = "Label85"
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Tomato
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button28, "Button28")
        Me.Button28.Name = "Button28"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Tomato
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button29, "Button29")
        Me.Button29.Name = "Button29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Tomato
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button30, "Button30")
        Me.Button30.Name = "Button30"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Tomato
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button31, "Button31")
        Me.Button31.Name = "Button31"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Tomato
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button32, "Button32")
        Me.Button32.Name = "Button32"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Tomato
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button33, "Button33")
        Me.Button33.Name = "Button33"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Tomato
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button34, "Button34")
        Me.Button34.Name = "Button34"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Tomato
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button35, "Button35")
        Me.Button35.Name = "Button35"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Tomato
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button36, "Button36")
        Me.Button36.Name = "Button36"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Tomato
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button37, "Button37")
        Me.Button37.Name = "Button37"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Tomato
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button38, "Button38")
        Me.Button38.Name = "Button38"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Tomato
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button39, "Button39")
        Me.Button39.Name = "Button39"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel47
        '
        resources.ApplyResources(Me.TableLayoutPanel47, "TableLayoutPanel47")
        Me.TableLayoutPanel47.Controls.Add(Me.Label70, 2, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label71, 1, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.Label72, 0, 0)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label70.Name = "Label70"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label71.Name = "Label71"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label72.Name = "Label72"
        '
        'TableLayoutPanel48
        '
        resources.ApplyResources(Me.TableLayoutPanel48, "TableLayoutPanel48")
        Me.TableLayoutPanel48.Controls.Add(Me.RadioButton86, 2, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.Label73, 0, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.RadioButton87, 3, 0)
        Me.TableLayoutPanel48.Controls.Add(Me.LinkLabel32, 1, 0)
        Me.TableLayoutPanel48.Name = "TableLayoutPanel48"
        '
        'RadioButton86
        '
        resources.ApplyResources(Me.RadioButton86, "RadioButton86")
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.TabStop = True
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label73.Name = "Label73"
        '
        'RadioButton87
        '
        resources.ApplyResources(Me.RadioButton87, "RadioButton87")
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.TabStop = True
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'LinkLabel32
        '
        resources.ApplyResources(Me.LinkLabel32, "LinkLabel32")
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.TabStop = True
        '
        'TableLayoutPanel49
        '
        Me.TableLayoutPanel49.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel49, "TableLayoutPanel49")
        Me.TableLayoutPanel49.Controls.Add(Me.RadioButton88, 2, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.Label74, 0, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.RadioButton89, 3, 0)
        Me.TableLayoutPanel49.Controls.Add(Me.LinkLabel33, 1, 0)
        Me.TableLayoutPanel49.Name = "TableLayoutPanel49"
        '
        'RadioButton88
        '
        resources.ApplyResources(Me.RadioButton88, "RadioButton88")
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.TabStop = True
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label74.Name = "Label74"
        '
        'RadioButton89
        '
        resources.ApplyResources(Me.RadioButton89, "RadioButton89")
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.TabStop = True
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'LinkLabel33
        '
        resources.ApplyResources(Me.LinkLabel33, "LinkLabel33")
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.TabStop = True
        '
        'TableLayoutPanel50
        '
        Me.TableLayoutPanel50.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel50, "TableLayoutPanel50")
        Me.TableLayoutPanel50.Controls.Add(Me.RadioButton90, 2, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.Label75, 0, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.RadioButton91, 3, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.LinkLabel34, 1, 0)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel68, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel60, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel61, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel62, 0, 1)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel63, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel64, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel65, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel66, 0, 2)
        Me.TableLayoutPanel50.Controls.Add(Me.TableLayoutPanel67, 0, 3)
        Me.TableLayoutPanel50.Name = "TableLayoutPanel50"
        '
        'RadioButton90
        '
        resources.ApplyResources(Me.RadioButton90, "RadioButton90")
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.TabStop = True
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label75.Name = "Label75"
        '
        'RadioButton91
        '
        resources.ApplyResources(Me.RadioButton91, "RadioButton91")
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.TabStop = True
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'LinkLabel34
        '
        resources.ApplyResources(Me.LinkLabel34, "LinkLabel34")
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.TabStop = True
        '
        'TableLayoutPanel68
        '
        resources.ApplyResources(Me.TableLayoutPanel68, "TableLayoutPanel68")
        Me.TableLayoutPanel68.Controls.Add(Me.RadioButton126, 2, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.Label95, 0, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.RadioButton127, 3, 0)
        Me.TableLayoutPanel68.Controls.Add(Me.LinkLabel21, 1, 0)
        Me.TableLayoutPanel68.Name = "TableLayoutPanel68"
        '
        'RadioButton126
        '
        resources.ApplyResources(Me.RadioButton126, "RadioButton126")
        Me.RadioButton126.Name = "RadioButton126"
        Me.RadioButton126.TabStop = True
        Me.RadioButton126.UseVisualStyleBackColor = True
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label95.Name = "Label95"
        '
        'RadioButton127
        '
        resources.ApplyResources(Me.RadioButton127, "RadioButton127")
        Me.RadioButton127.Name = "RadioButton127"
        Me.RadioButton127.TabStop = True
        Me.RadioButton127.UseVisualStyleBackColor = True
        '
        'LinkLabel21
        '
        resources.ApplyResources(Me.LinkLabel21, "LinkLabel21")
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.TabStop = True
        '
        'TableLayoutPanel60
        '
        resources.ApplyResources(Me.TableLayoutPanel60, "TableLayoutPanel60")
        Me.TableLayoutPanel60.Controls.Add(Me.LinkLabel12, 1, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.RadioButton110, 2, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.Label87, 0, 0)
        Me.TableLayoutPanel60.Controls.Add(Me.RadioButton111, 3, 0)
        Me.TableLayoutPanel60.Name = "TableLayoutPanel60"
        '
        'LinkLabel12
        '
        resources.ApplyResources(Me.LinkLabel12, "LinkLabel12")
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.TabStop = True
        '
        'RadioButton110
        '
        resources.ApplyResources(Me.RadioButton110, "RadioButton110")
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.TabStop = True
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label87.Name = "Label87"
        '
        'RadioButton111
        '
        resources.ApplyResources(Me.RadioButton111, "RadioButton111")
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.TabStop = True
        Me.RadioButton111.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel61
        '
        resources.ApplyResources(Me.TableLayoutPanel61, "TableLayoutPanel61")
        Me.TableLayoutPanel61.Controls.Add(Me.RadioButton112, 2, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.LinkLabel13, 1, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.Label88, 0, 0)
        Me.TableLayoutPanel61.Controls.Add(Me.RadioButton113, 3, 0)
        Me.TableLayoutPanel61.Name = "TableLayoutPanel61"
        '
        'RadioButton112
        '
        resources.ApplyResources(Me.RadioButton112, "RadioButton112")
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.TabStop = True
        Me.RadioButton112.UseVisualStyleBackColor = True
        '
        'LinkLabel13
        '
        resources.ApplyResources(Me.LinkLabel13, "LinkLabel13")
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.TabStop = True
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label88.Name = "Label88"
        '
        'RadioButton113
        '
        resources.ApplyResources(Me.RadioButton113, "RadioButton113")
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.TabStop = True
        Me.RadioButton113.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel62
        '
        resources.ApplyResources(Me.TableLayoutPanel62, "TableLayoutPanel62")
        Me.TableLayoutPanel62.Controls.Add(Me.RadioButton114, 2, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.Label89, 0, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.LinkLabel14, 1, 0)
        Me.TableLayoutPanel62.Controls.Add(Me.RadioButton115, 3, 0)
        Me.TableLayoutPanel62.Name = "TableLayoutPanel62"
        '
        'RadioButton114
        '
        resources.ApplyResources(Me.RadioButton114, "RadioButton114")
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.TabStop = True
        Me.RadioButton114.UseVisualStyleBackColor = True
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label89.Name = "Label89"
        '
        'LinkLabel14
        '
        resources.ApplyResources(Me.LinkLabel14, "LinkLabel14")
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.TabStop = True
        '
        'RadioButton115
        '
        resources.ApplyResources(Me.RadioButton115, "RadioButton115")
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.TabStop = True
        Me.RadioButton115.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel63
        '
        resources.ApplyResources(Me.TableLayoutPanel63, "TableLayoutPanel63")
        Me.TableLayoutPanel63.Controls.Add(Me.RadioButton116, 2, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.Label90, 0, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.RadioButton117, 3, 0)
        Me.TableLayoutPanel63.Controls.Add(Me.LinkLabel16, 1, 0)
        Me.TableLayoutPanel63.Name = "TableLayoutPanel63"
        '
        'RadioButton116
        '
        resources.ApplyResources(Me.RadioButton116, "RadioButton116")
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.TabStop = True
        Me.RadioButton116.UseVisualStyleBackColor = True
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label90.Name = "Label90"
        '
        'RadioButton117
        '
        resources.ApplyResources(Me.RadioButton117, "RadioButton117")
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.TabStop = True
        Me.RadioButton117.UseVisualStyleBackColor = True
        '
        'LinkLabel16
        '
        resources.ApplyResources(Me.LinkLabel16, "LinkLabel16")
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.TabStop = True
        '
        'TableLayoutPanel64
        '
        resources.ApplyResources(Me.TableLayoutPanel64, "TableLayoutPanel64")
        Me.TableLayoutPanel64.Controls.Add(Me.RadioButton118, 2, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.Label91, 0, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.RadioButton119, 3, 0)
        Me.TableLayoutPanel64.Controls.Add(Me.LinkLabel17, 1, 0)
        Me.TableLayoutPanel64.Name = "TableLayoutPanel64"
        '
        'RadioButton118
        '
        resources.ApplyResources(Me.RadioButton118, "RadioButton118")
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.TabStop = True
        Me.RadioButton118.UseVisualStyleBackColor = True
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label91.Name = "Label91"
        '
        'RadioButton119
        '
        resources.ApplyResources(Me.RadioButton119, "RadioButton119")
        Me.RadioButton119.Name = "RadioButton119"
        Me.RadioButton119.TabStop = True
        Me.RadioButton119.UseVisualStyleBackColor = True
        '
        'LinkLabel17
        '
        resources.ApplyResources(Me.LinkLabel17, "LinkLabel17")
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.TabStop = True
        '
        'TableLayoutPanel65
        '
        resources.ApplyResources(Me.TableLayoutPanel65, "TableLayoutPanel65")
        Me.TableLayoutPanel65.Controls.Add(Me.RadioButton120, 2, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.Label92, 0, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.RadioButton121, 3, 0)
        Me.TableLayoutPanel65.Controls.Add(Me.LinkLabel18, 1, 0)
        Me.TableLayoutPanel65.Name = "TableLayoutPanel65"
        '
        'RadioButton120
        '
        resources.ApplyResources(Me.RadioButton120, "RadioButton120")
        Me.RadioButton120.Name = "RadioButton120"
        Me.RadioButton120.TabStop = True
        Me.RadioButton120.UseVisualStyleBackColor = True
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label92.Name = "Label92"
        '
        'RadioButton121
        '
        resources.ApplyResources(Me.RadioButton121, "RadioButton121")
        Me.RadioButton121.Name = "RadioButton121"
        Me.RadioButton121.TabStop = True
        Me.RadioButton121.UseVisualStyleBackColor = True
        '
        'LinkLabel18
        '
        resources.ApplyResources(Me.LinkLabel18, "LinkLabel18")
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.TabStop = True
        '
        'TableLayoutPanel66
        '
        resources.ApplyResources(Me.TableLayoutPanel66, "TableLayoutPanel66")
        Me.TableLayoutPanel66.Controls.Add(Me.RadioButton122, 2, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.Label93, 0, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.RadioButton123, 3, 0)
        Me.TableLayoutPanel66.Controls.Add(Me.LinkLabel19, 1, 0)
        Me.TableLayoutPanel66.Name = "TableLayoutPanel66"
        '
        'RadioButton122
        '
        resources.ApplyResources(Me.RadioButton122, "RadioButton122")
        Me.RadioButton122.Name = "RadioButton122"
        Me.RadioButton122.TabStop = True
        Me.RadioButton122.UseVisualStyleBackColor = True
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label93.Name = "Label93"
        '
        'RadioButton123
        '
        resources.ApplyResources(Me.RadioButton123, "RadioButton123")
        Me.RadioButton123.Name = "RadioButton123"
        Me.RadioButton123.TabStop = True
        Me.RadioButton123.UseVisualStyleBackColor = True
        '
        'LinkLabel19
        '
        resources.ApplyResources(Me.LinkLabel19, "LinkLabel19")
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.TabStop = True
        '
        'TableLayoutPanel67
        '
        resources.ApplyResources(Me.TableLayoutPanel67, "TableLayoutPanel67")
        Me.TableLayoutPanel67.Controls.Add(Me.RadioButton124, 2, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.Label94, 0, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.RadioButton125, 3, 0)
        Me.TableLayoutPanel67.Controls.Add(Me.LinkLabel20, 1, 0)
        Me.TableLayoutPanel67.Name = "TableLayoutPanel67"
        '
        'RadioButton124
        '
        resources.ApplyResources(Me.RadioButton124, "RadioButton124")
        Me.RadioButton124.Name = "RadioButton124"
        Me.RadioButton124.TabStop = True
        Me.RadioButton124.UseVisualStyleBackColor = True
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label94.Name = "Label94"
        '
        'RadioButton125
        '
        resources.ApplyResources(Me.RadioButton125, "RadioButton125")
        Me.RadioButton125.Name = "RadioButton125"
        Me.RadioButton125.TabStop = True
        Me.RadioButton125.UseVisualStyleBackColor = True
        '
        'LinkLabel20
        '
        resources.ApplyResources(Me.LinkLabel20, "LinkLabel20")
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.TabStop = True
        '
        'TableLayoutPanel51
        '
        Me.TableLayoutPanel51.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel51, "TableLayoutPanel51")
        Me.TableLayoutPanel51.Controls.Add(Me.RadioButton92, 2, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.Label76, 0, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.RadioButton93, 3, 0)
        Me.TableLayoutPanel51.Controls.Add(Me.LinkLabel35, 1, 0)
        Me.TableLayoutPanel51.Name = "TableLayoutPanel51"
        '
        'RadioButton92
        '
        resources.ApplyResources(Me.RadioButton92, "RadioButton92")
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.TabStop = True
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label76.Name = "Label76"
        '
        'RadioButton93
        '
        resources.ApplyResources(Me.RadioButton93, "RadioButton93")
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.TabStop = True
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'LinkLabel35
        '
        resources.ApplyResources(Me.LinkLabel35, "LinkLabel35")
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.TabStop = True
        '
        'TableLayoutPanel52
        '
        Me.TableLayoutPanel52.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel52, "TableLayoutPanel52")
        Me.TableLayoutPanel52.Controls.Add(Me.RadioButton94, 2, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.Label77, 0, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.RadioButton95, 3, 0)
        Me.TableLayoutPanel52.Controls.Add(Me.LinkLabel36, 1, 0)
        Me.TableLayoutPanel52.Name = "TableLayoutPanel52"
        '
        'RadioButton94
        '
        resources.ApplyResources(Me.RadioButton94, "RadioButton94")
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.TabStop = True
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label77.Name = "Label77"
        '
        'RadioButton95
        '
        resources.ApplyResources(Me.RadioButton95, "RadioButton95")
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.TabStop = True
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'LinkLabel36
        '
        resources.ApplyResources(Me.LinkLabel36, "LinkLabel36")
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.TabStop = True
        '
        'TableLayoutPanel53
        '
        Me.TableLayoutPanel53.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel53, "TableLayoutPanel53")
        Me.TableLayoutPanel53.Controls.Add(Me.RadioButton96, 2, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.Label78, 0, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.RadioButton97, 3, 0)
        Me.TableLayoutPanel53.Controls.Add(Me.LinkLabel31, 1, 0)
        Me.TableLayoutPanel53.Name = "TableLayoutPanel53"
        '
        'RadioButton96
        '
        resources.ApplyResources(Me.RadioButton96, "RadioButton96")
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.TabStop = True
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        '
        'RadioButton97
        '
        resources.ApplyResources(Me.RadioButton97, "RadioButton97")
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.TabStop = True
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'LinkLabel31
        '
        resources.ApplyResources(Me.LinkLabel31, "LinkLabel31")
        Me.LinkLabel31.LinkColor = System.Drawing.Color.White
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.TabStop = True
        '
        'TableLayoutPanel54
        '
        resources.ApplyResources(Me.TableLayoutPanel54, "TableLayoutPanel54")
        Me.TableLayoutPanel54.Controls.Add(Me.RadioButton98, 2, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.Label79, 0, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.RadioButton99, 3, 0)
        Me.TableLayoutPanel54.Controls.Add(Me.LinkLabel30, 1, 0)
        Me.TableLayoutPanel54.Name = "TableLayoutPanel54"
        '
        'RadioButton98
        '
        resources.ApplyResources(Me.RadioButton98, "RadioButton98")
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.TabStop = True
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label79.Name = "Label79"
        '
        'RadioButton99
        '
        resources.ApplyResources(Me.RadioButton99, "RadioButton99")
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.TabStop = True
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'LinkLabel30
        '
        resources.ApplyResources(Me.LinkLabel30, "LinkLabel30")
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.TabStop = True
        '
        'TableLayoutPanel55
        '
        Me.TableLayoutPanel55.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel55, "TableLayoutPanel55")
        Me.TableLayoutPanel55.Controls.Add(Me.RadioButton100, 2, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.Label80, 0, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.RadioButton101, 3, 0)
        Me.TableLayoutPanel55.Controls.Add(Me.LinkLabel29, 1, 0)
        Me.TableLayoutPanel55.Name = "TableLayoutPanel55"
        '
        'RadioButton100
        '
        resources.ApplyResources(Me.RadioButton100, "RadioButton100")
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.TabStop = True
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label80.Name = "Label80"
        '
        'RadioButton101
        '
        resources.ApplyResources(Me.RadioButton101, "RadioButton101")
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.TabStop = True
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'LinkLabel29
        '
        resources.ApplyResources(Me.LinkLabel29, "LinkLabel29")
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.TabStop = True
        '
        'TableLayoutPanel56
        '
        Me.TableLayoutPanel56.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel56, "TableLayoutPanel56")
        Me.TableLayoutPanel56.Controls.Add(Me.RadioButton102, 2, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.Label81, 0, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.RadioButton103, 3, 0)
        Me.TableLayoutPanel56.Controls.Add(Me.LinkLabel28, 1, 0)
        Me.TableLayoutPanel56.Name = "TableLayoutPanel56"
        '
        'RadioButton102
        '
        resources.ApplyResources(Me.RadioButton102, "RadioButton102")
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.TabStop = True
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label81.Name = "Label81"
        '
        'RadioButton103
        '
        resources.ApplyResources(Me.RadioButton103, "RadioButton103")
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.TabStop = True
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'LinkLabel28
        '
        resources.ApplyResources(Me.LinkLabel28, "LinkLabel28")
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.TabStop = True
        '
        'TableLayoutPanel57
        '
        Me.TableLayoutPanel57.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel57, "TableLayoutPanel57")
        Me.TableLayoutPanel57.Controls.Add(Me.RadioButton104, 2, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.Label82, 0, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.LinkLabel27, 1, 0)
        Me.TableLayoutPanel57.Controls.Add(Me.RadioButton105, 3, 0)
        Me.TableLayoutPanel57.Name = "TableLayoutPanel57"
        '
        'RadioButton104
        '
        resources.ApplyResources(Me.RadioButton104, "RadioButton104")
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.TabStop = True
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label82.Name = "Label82"
        '
        'LinkLabel27
        '
        resources.ApplyResources(Me.LinkLabel27, "LinkLabel27")
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.TabStop = True
        '
        'RadioButton105
        '
        resources.ApplyResources(Me.RadioButton105, "RadioButton105")
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.TabStop = True
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel58
        '
        Me.TableLayoutPanel58.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel58, "TableLayoutPanel58")
        Me.TableLayoutPanel58.Controls.Add(Me.RadioButton106, 2, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.LinkLabel26, 1, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.Label83, 0, 0)
        Me.TableLayoutPanel58.Controls.Add(Me.RadioButton107, 3, 0)
        Me.TableLayoutPanel58.Name = "TableLayoutPanel58"
        '
        'RadioButton106
        '
        resources.ApplyResources(Me.RadioButton106, "RadioButton106")
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.TabStop = True
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'LinkLabel26
        '
        resources.ApplyResources(Me.LinkLabel26, "LinkLabel26")
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.TabStop = True
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label83.Name = "Label83"
        '
        'RadioButton107
        '
        resources.ApplyResources(Me.RadioButton107, "RadioButton107")
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.TabStop = True
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel59
        '
        Me.TableLayoutPanel59.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel59, "TableLayoutPanel59")
        Me.TableLayoutPanel59.Controls.Add(Me.LinkLabel25, 1, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.RadioButton108, 2, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.Label84, 0, 0)
        Me.TableLayoutPanel59.Controls.Add(Me.RadioButton109, 3, 0)
        Me.TableLayoutPanel59.Name = "TableLayoutPanel59"
        '
        'LinkLabel25
        '
        resources.ApplyResources(Me.LinkLabel25, "LinkLabel25")
        Me.LinkLabel25.ForeColor = System.Drawing.Color.White
        Me.LinkLabel25.LinkColor = System.Drawing.Color.White
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.TabStop = True
        '
        'RadioButton108
        '
        resources.ApplyResources(Me.RadioButton108, "RadioButton108")
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.TabStop = True
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        '
        'RadioButton109
        '
        resources.ApplyResources(Me.RadioButton109, "RadioButton109")
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.TabStop = True
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'QTabPage9
        '
        Me.QTabPage9.ButtonOrder = 1
        CType(Me.QTabPage9, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        CType(Me.QTabPage9, Qios.DevSuite.Components.QContainerControl).ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage9.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.QTabPage9, "QTabPage9")
        Me.QTabPage9.Name = "QTabPage9"
        Me.QTabPage9.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        '
        'Panel2
        '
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
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label86.Name = "Label86"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Tomato
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button27, "Button27")
        Me.Button27.Name = "Button27"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Tomato
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button26, "Button26")
        Me.Button26.Name = "Button26"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Tomato
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button25, "Button25")
        Me.Button25.Name = "Button25"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Tomato
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button24, "Button24")
        Me.Button24.Name = "Button24"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Tomato
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button23, "Button23")
        Me.Button23.Name = "Button23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Tomato
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button22, "Button22")
        Me.Button22.Name = "Button22"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Tomato
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button21, "Button21")
        Me.Button21.Name = "Button21"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Tomato
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button20, "Button20")
        Me.Button20.Name = "Button20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Tomato
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Tomato
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Tomato
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Tomato
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button16, "Button16")
        Me.Button16.Name = "Button16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel34
        '
        resources.ApplyResources(Me.TableLayoutPanel34, "TableLayoutPanel34")
        Me.TableLayoutPanel34.Controls.Add(Me.Label56, 2, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label55, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.Label54, 0, 0)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label56.Name = "Label56"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label55.Name = "Label55"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label54.Name = "Label54"
        '
        'TableLayoutPanel35
        '
        resources.ApplyResources(Me.TableLayoutPanel35, "TableLayoutPanel35")
        Me.TableLayoutPanel35.Controls.Add(Me.RadioButton61, 2, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.Label57, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.RadioButton63, 3, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.LinkLabel15, 1, 0)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        '
        'RadioButton61
        '
        resources.ApplyResources(Me.RadioButton61, "RadioButton61")
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.TabStop = True
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label57.Name = "Label57"
        '
        'RadioButton63
        '
        resources.ApplyResources(Me.RadioButton63, "RadioButton63")
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.TabStop = True
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'LinkLabel15
        '
        resources.ApplyResources(Me.LinkLabel15, "LinkLabel15")
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.TabStop = True
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel33, "TableLayoutPanel33")
        Me.TableLayoutPanel33.Controls.Add(Me.RadioButton62, 2, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.Label58, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.RadioButton64, 3, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.LinkLabel1, 1, 0)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        '
        'RadioButton62
        '
        resources.ApplyResources(Me.RadioButton62, "RadioButton62")
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.TabStop = True
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label58.Name = "Label58"
        '
        'RadioButton64
        '
        resources.ApplyResources(Me.RadioButton64, "RadioButton64")
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.TabStop = True
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel36, "TableLayoutPanel36")
        Me.TableLayoutPanel36.Controls.Add(Me.RadioButton65, 2, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.Label59, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.RadioButton66, 3, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.LinkLabel2, 1, 0)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        '
        'RadioButton65
        '
        resources.ApplyResources(Me.RadioButton65, "RadioButton65")
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.TabStop = True
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label59.Name = "Label59"
        '
        'RadioButton66
        '
        resources.ApplyResources(Me.RadioButton66, "RadioButton66")
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.TabStop = True
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel38, "TableLayoutPanel38")
        Me.TableLayoutPanel38.Controls.Add(Me.RadioButton68, 2, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.Label61, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.RadioButton69, 3, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.LinkLabel3, 1, 0)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        '
        'RadioButton68
        '
        resources.ApplyResources(Me.RadioButton68, "RadioButton68")
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.TabStop = True
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label61.Name = "Label61"
        '
        'RadioButton69
        '
        resources.ApplyResources(Me.RadioButton69, "RadioButton69")
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        resources.ApplyResources(Me.LinkLabel3, "LinkLabel3")
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabStop = True
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel42, "TableLayoutPanel42")
        Me.TableLayoutPanel42.Controls.Add(Me.RadioButton76, 2, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.Label65, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.RadioButton77, 3, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.LinkLabel4, 1, 0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        '
        'RadioButton76
        '
        resources.ApplyResources(Me.RadioButton76, "RadioButton76")
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.TabStop = True
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label65.Name = "Label65"
        '
        'RadioButton77
        '
        resources.ApplyResources(Me.RadioButton77, "RadioButton77")
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.TabStop = True
        Me.RadioButton77.UseVisualStyleBackColor = True
    End Sub
End Class
