Partial Class Anam
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anam))
        resources.ApplyResources(Me.oyin, "oyin")
        Me.oyin.Name = "oyin"
        Me.oyin.ReadOnly = True
        Me.otamais.BackColor = System.Drawing.Color.White
        Me.otamais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.otamais, "otamais")
        Me.otamais.Name = "otamais"
        Me.otamais.ReadOnly = True
        Me.otamenos.BackColor = System.Drawing.Color.White
        Me.otamenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.otamenos, "otamenos")
        Me.otamenos.Name = "otamenos"
        Me.otamenos.ReadOnly = True
        Me.opcmais.BackColor = System.Drawing.Color.White
        Me.opcmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.opcmais, "opcmais")
        Me.opcmais.Name = "opcmais"
        Me.opcmais.ReadOnly = True
        Me.opcmenos.BackColor = System.Drawing.Color.White
        Me.opcmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.opcmenos, "opcmenos")
        Me.opcmenos.Name = "opcmenos"
        Me.opcmenos.ReadOnly = True
        Me.obmais.BackColor = System.Drawing.Color.White
        Me.obmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obmais, "obmais")
        Me.obmais.Name = "obmais"
        Me.obmais.ReadOnly = True
        Me.obmenos.BackColor = System.Drawing.Color.White
        Me.obmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obmenos, "obmenos")
        Me.obmenos.Name = "obmenos"
        Me.obmenos.ReadOnly = True
        Me.ormais.BackColor = System.Drawing.Color.White
        Me.ormais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ormais, "ormais")
        Me.ormais.Name = "ormais"
        Me.ormais.ReadOnly = True
        Me.ormenos.BackColor = System.Drawing.Color.White
        Me.ormenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ormenos, "ormenos")
        Me.ormenos.Name = "ormenos"
        Me.ormenos.ReadOnly = True
        Me.ovbmais.BackColor = System.Drawing.Color.White
        Me.ovbmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ovbmais, "ovbmais")
        Me.ovbmais.Name = "ovbmais"
        Me.ovbmais.ReadOnly = True
        Me.ovbmenos.BackColor = System.Drawing.Color.White
        Me.ovbmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ovbmenos, "ovbmenos")
        Me.ovbmenos.Name = "ovbmenos"
        Me.ovbmenos.ReadOnly = True
        Me.ofmais.BackColor = System.Drawing.Color.White
        Me.ofmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ofmais, "ofmais")
        Me.ofmais.Name = "ofmais"
        Me.ofmais.ReadOnly = True
        Me.ofmenos.BackColor = System.Drawing.Color.White
        Me.ofmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ofmenos, "ofmenos")
        Me.ofmenos.Name = "ofmenos"
        Me.ofmenos.ReadOnly = True
        Me.oigmais.BackColor = System.Drawing.Color.White
        Me.oigmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oigmais, "oigmais")
        Me.oigmais.Name = "oigmais"
        Me.oigmais.ReadOnly = True
        Me.oigmenos.BackColor = System.Drawing.Color.White
        Me.oigmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oigmenos, "oigmenos")
        Me.oigmenos.Name = "oigmenos"
        Me.oigmenos.ReadOnly = True
        Me.opmais.BackColor = System.Drawing.Color.White
        Me.opmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.opmais, "opmais")
        Me.opmais.Name = "opmais"
        Me.opmais.ReadOnly = True
        Me.opmenos.BackColor = System.Drawing.Color.White
        Me.opmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.opmenos, "opmenos")
        Me.opmenos.Name = "opmenos"
        Me.opmenos.ReadOnly = True
        Me.oemais.BackColor = System.Drawing.Color.White
        Me.oemais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oemais, "oemais")
        Me.oemais.ForeColor = System.Drawing.Color.Black
        Me.oemais.Name = "oemais"
        Me.oemais.ReadOnly = True
        Me.oemenos.BackColor = System.Drawing.Color.White
        Me.oemenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oemenos, "oemenos")
        Me.oemenos.ForeColor = System.Drawing.Color.Black
        Me.oemenos.Name = "oemenos"
        Me.oemenos.ReadOnly = True
        Me.obpmais.BackColor = System.Drawing.Color.White
        Me.obpmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obpmais, "obpmais")
        Me.obpmais.Name = "obpmais"
        Me.obpmais.ReadOnly = True
        Me.obpmenos.BackColor = System.Drawing.Color.White
        Me.obpmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obpmenos, "obpmenos")
        Me.obpmenos.Name = "obpmenos"
        Me.obpmenos.ReadOnly = True
        Me.ocmais.BackColor = System.Drawing.Color.White
        Me.ocmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ocmais, "ocmais")
        Me.ocmais.Name = "ocmais"
        Me.ocmais.ReadOnly = True
        Me.ocmenos.BackColor = System.Drawing.Color.White
        Me.ocmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.ocmenos, "ocmenos")
        Me.ocmenos.Name = "ocmenos"
        Me.ocmenos.ReadOnly = True
        Me.oidmais.BackColor = System.Drawing.Color.White
        Me.oidmais.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oidmais, "oidmais")
        Me.oidmais.Name = "oidmais"
        Me.oidmais.ReadOnly = True
        Me.oidmenos.BackColor = System.Drawing.Color.White
        Me.oidmenos.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oidmenos, "oidmenos")
        Me.oidmenos.Name = "oidmenos"
        Me.oidmenos.ReadOnly = True
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'QTabPage13
        '
        Me.QTabPage13.ButtonOrder = 2
        Me.QTabPage13.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage13.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage13.Controls.Add(Me.Panel6)
        resources.ApplyResources(Me.QTabPage13, "QTabPage13")
        Me.QTabPage13.Name = "QTabPage13"
        Me.QTabPage13.PersistGuid = New System.Guid("2470f6b5-750e-47db-8f8a-2bf39b1e0603")
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.RibbonButton6)
        Me.Panel6.Controls.Add(Me.RibbonButton5)
        Me.Panel6.Controls.Add(Me.RibbonButton4)
        Me.Panel6.Controls.Add(Me.RibbonButton3)
        Me.Panel6.Controls.Add(Me.RibbonButton2)
        Me.Panel6.Controls.Add(Me.RibbonButton1)
        Me.Panel6.Controls.Add(Me.Listquiro)
        Me.Panel6.Controls.Add(Me.quantdef)
        Me.Panel6.Controls.Add(Me.quanttrat)
        Me.Panel6.Controls.Add(Me.GroupBox14)
        Me.Panel6.Controls.Add(Me.GroupBox13)
        Me.Panel6.Controls.Add(Me.pontostratado)
        Me.Panel6.Controls.Add(Me.Label186)
        Me.Panel6.Controls.Add(Me.Label181)
        Me.Panel6.Controls.Add(Me.tratamento)
        Me.Panel6.Controls.Add(Me.GroupBox15)
        Me.Panel6.Controls.Add(Me.GroupBox16)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'Listquiro
        '
        Me.Listquiro.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.Listquiro.BackColor = System.Drawing.Color.White
        Me.Listquiro.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader54, Me.ColumnHeader55, Me.ColumnHeader56})
        Me.Listquiro.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Listquiro, "Listquiro")
        Me.Listquiro.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Listquiro.FullRowSelect = True
        Me.Listquiro.GridLines = True
        Me.Listquiro.HideSelection = False
        Me.Listquiro.Name = "Listquiro"
        Me.Listquiro.UseCompatibleStateImageBehavior = False
        Me.Listquiro.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader54
        '
        resources.ApplyResources(Me.ColumnHeader54, "ColumnHeader54")
        '
        'ColumnHeader55
        '
        resources.ApplyResources(Me.ColumnHeader55, "ColumnHeader55")
        '
        'ColumnHeader56
        '
        resources.ApplyResources(Me.ColumnHeader56, "ColumnHeader56")
        '
        'quantdef
        '
        resources.ApplyResources(Me.quantdef, "quantdef")
        Me.quantdef.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quantdef.Name = "quantdef"
        '
        'quanttrat
        '
        resources.ApplyResources(Me.quanttrat, "quanttrat")
        Me.quanttrat.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quanttrat.Name = "quanttrat"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TextBox7)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.quiropra3)
        Me.GroupBox13.Controls.Add(Me.quiropra2)
        Me.GroupBox13.Controls.Add(Me.quiropra1)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'quiropra3
        '
        Me.quiropra3.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.quiropra3.BackColor = System.Drawing.Color.White
        Me.quiropra3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader53})
        Me.quiropra3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.quiropra3, "quiropra3")
        Me.quiropra3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quiropra3.FullRowSelect = True
        Me.quiropra3.GridLines = True
        Me.quiropra3.HideSelection = False
        Me.quiropra3.MultiSelect = False
        Me.quiropra3.Name = "quiropra3"
        Me.quiropra3.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.quiropra3.UseCompatibleStateImageBehavior = False
        Me.quiropra3.View = System.Windows.Forms.View.List
        '
        'ColumnHeader53
        '
        resources.ApplyResources(Me.ColumnHeader53, "ColumnHeader53")
        '
        'quiropra2
        '
        Me.quiropra2.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.quiropra2.BackColor = System.Drawing.Color.White
        Me.quiropra2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader52})
        Me.quiropra2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.quiropra2, "quiropra2")
        Me.quiropra2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quiropra2.FullRowSelect = True
        Me.quiropra2.GridLines = True
        Me.quiropra2.HideSelection = False
        Me.quiropra2.MultiSelect = False
        Me.quiropra2.Name = "quiropra2"
        Me.quiropra2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.quiropra2.UseCompatibleStateImageBehavior = False
        Me.quiropra2.View = System.Windows.Forms.View.List
        '
        'ColumnHeader52
        '
        resources.ApplyResources(Me.ColumnHeader52, "ColumnHeader52")
        '
        'quiropra1
        '
        Me.quiropra1.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.quiropra1.BackColor = System.Drawing.Color.White
        Me.quiropra1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader51})
        Me.quiropra1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.quiropra1, "quiropra1")
        Me.quiropra1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quiropra1.FullRowSelect = True
        Me.quiropra1.GridLines = True
        Me.quiropra1.HideSelection = False
        Me.quiropra1.Name = "quiropra1"
        Me.quiropra1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.quiropra1.UseCompatibleStateImageBehavior = False
        Me.quiropra1.View = System.Windows.Forms.View.List
        '
        'ColumnHeader51
        '
        resources.ApplyResources(Me.ColumnHeader51, "ColumnHeader51")
        '
        'Label186
        '
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label186.Name = "Label186"
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label181.Name = "Label181"
        '
        'GroupBox15
        '
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'GroupBox16
        '
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'CheckBox256
        '
        resources.ApplyResources(Me.CheckBox256, "CheckBox256")
        Me.CheckBox256.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox256.Name = "CheckBox256"
        Me.CheckBox256.UseVisualStyleBackColor = True
        '
        'CheckBox255
        '
        resources.ApplyResources(Me.CheckBox255, "CheckBox255")
        Me.CheckBox255.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox255.Name = "CheckBox255"
        Me.CheckBox255.UseVisualStyleBackColor = True
        '
        'CheckBox254
        '
        resources.ApplyResources(Me.CheckBox254, "CheckBox254")
        Me.CheckBox254.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox254.Name = "CheckBox254"
        Me.CheckBox254.UseVisualStyleBackColor = True
        '
        'CheckBox253
        '
        resources.ApplyResources(Me.CheckBox253, "CheckBox253")
        Me.CheckBox253.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox253.Name = "CheckBox253"
        Me.CheckBox253.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label133)
        Me.GroupBox11.Controls.Add(Me.Label134)
        Me.GroupBox11.Controls.Add(Me.Label135)
        Me.GroupBox11.Controls.Add(Me.Label132)
        Me.GroupBox11.Controls.Add(Me.Label131)
        Me.GroupBox11.Controls.Add(Me.Label130)
        Me.GroupBox11.Controls.Add(Me.Label129)
        Me.GroupBox11.Controls.Add(Me.Label128)
        Me.GroupBox11.Controls.Add(Me.Label127)
        Me.GroupBox11.Controls.Add(Me.Label126)
        Me.GroupBox11.Controls.Add(Me.Label125)
        Me.GroupBox11.Controls.Add(Me.PictureBox6)
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label133.Name = "Label133"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label134.Name = "Label134"
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label135.Name = "Label135"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label132.Name = "Label132"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label131.Name = "Label131"
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label130.Name = "Label130"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label129.Name = "Label129"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label128.Name = "Label128"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label127.Name = "Label127"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label126.Name = "Label126"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label125.Name = "Label125"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = My.Resources.Resources.face
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'CheckBox85
        '
        resources.ApplyResources(Me.CheckBox85, "CheckBox85")
        Me.CheckBox85.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.UseVisualStyleBackColor = True
        '
        'CheckBox86
        '
        resources.ApplyResources(Me.CheckBox86, "CheckBox86")
        Me.CheckBox86.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.UseVisualStyleBackColor = True
        '
        'CheckBox80
        '
        resources.ApplyResources(Me.CheckBox80, "CheckBox80")
        Me.CheckBox80.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.UseVisualStyleBackColor = True
        '
        'CheckBox81
        '
        resources.ApplyResources(Me.CheckBox81, "CheckBox81")
        Me.CheckBox81.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.UseVisualStyleBackColor = True
        '
        'CheckBox82
        '
        resources.ApplyResources(Me.CheckBox82, "CheckBox82")
        Me.CheckBox82.FlatAppearance.BorderSize = 3
        Me.CheckBox82.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox82.Name = "CheckBox82"
        Me.CheckBox82.UseVisualStyleBackColor = True
        '
        'CheckBox83
        '
        resources.ApplyResources(Me.CheckBox83, "CheckBox83")
        Me.CheckBox83.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.UseVisualStyleBackColor = True
        '
        'CheckBox84
        '
        resources.ApplyResources(Me.CheckBox84, "CheckBox84")
        Me.CheckBox84.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.UseVisualStyleBackColor = True
        '
        'CheckBox77
        '
        resources.ApplyResources(Me.CheckBox77, "CheckBox77")
        Me.CheckBox77.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.UseVisualStyleBackColor = True
        '
        'CheckBox78
        '
        resources.ApplyResources(Me.CheckBox78, "CheckBox78")
        Me.CheckBox78.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.UseVisualStyleBackColor = True
        '
        'CheckBox79
        '
        resources.ApplyResources(Me.CheckBox79, "CheckBox79")
        Me.CheckBox79.FlatAppearance.BorderSize = 3
        Me.CheckBox79.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.UseVisualStyleBackColor = True
        '
        'CheckBox74
        '
        resources.ApplyResources(Me.CheckBox74, "CheckBox74")
        Me.CheckBox74.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox74.Name = "CheckBox74"
        Me.CheckBox74.UseVisualStyleBackColor = True
        '
        'CheckBox75
        '
        resources.ApplyResources(Me.CheckBox75, "CheckBox75")
        Me.CheckBox75.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox75.Name = "CheckBox75"
        Me.CheckBox75.UseVisualStyleBackColor = True
        '
        'CheckBox76
        '
        resources.ApplyResources(Me.CheckBox76, "CheckBox76")
        Me.CheckBox76.FlatAppearance.BorderSize = 3
        Me.CheckBox76.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox76.Name = "CheckBox76"
        Me.CheckBox76.UseVisualStyleBackColor = True
        '
        'CheckBox71
        '
        resources.ApplyResources(Me.CheckBox71, "CheckBox71")
        Me.CheckBox71.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox71.Name = "CheckBox71"
        Me.CheckBox71.UseVisualStyleBackColor = True
        '
        'CheckBox72
        '
        resources.ApplyResources(Me.CheckBox72, "CheckBox72")
        Me.CheckBox72.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox72.Name = "CheckBox72"
        Me.CheckBox72.UseVisualStyleBackColor = True
        '
        'CheckBox73
        '
        resources.ApplyResources(Me.CheckBox73, "CheckBox73")
        Me.CheckBox73.FlatAppearance.BorderSize = 3
        Me.CheckBox73.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox73.Name = "CheckBox73"
        Me.CheckBox73.UseVisualStyleBackColor = True
        '
        'CheckBox68
        '
        resources.ApplyResources(Me.CheckBox68, "CheckBox68")
        Me.CheckBox68.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox68.Name = "CheckBox68"
        Me.CheckBox68.UseVisualStyleBackColor = True
        '
        'CheckBox69
        '
        resources.ApplyResources(Me.CheckBox69, "CheckBox69")
        Me.CheckBox69.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox69.Name = "CheckBox69"
        Me.CheckBox69.UseVisualStyleBackColor = True
        '
        'CheckBox70
        '
        resources.ApplyResources(Me.CheckBox70, "CheckBox70")
        Me.CheckBox70.FlatAppearance.BorderSize = 3
        Me.CheckBox70.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox70.Name = "CheckBox70"
        Me.CheckBox70.UseVisualStyleBackColor = True
        '
        'CheckBox65
        '
        resources.ApplyResources(Me.CheckBox65, "CheckBox65")
        Me.CheckBox65.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox65.Name = "CheckBox65"
        Me.CheckBox65.UseVisualStyleBackColor = True
        '
        'CheckBox66
        '
        resources.ApplyResources(Me.CheckBox66, "CheckBox66")
        Me.CheckBox66.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox66.Name = "CheckBox66"
        Me.CheckBox66.UseVisualStyleBackColor = True
        '
        'CheckBox67
        '
        resources.ApplyResources(Me.CheckBox67, "CheckBox67")
        Me.CheckBox67.FlatAppearance.BorderSize = 3
        Me.CheckBox67.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox67.Name = "CheckBox67"
        Me.CheckBox67.UseVisualStyleBackColor = True
        '
        'Label246
        '
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.Name = "Label246"
        '
        'Label247
        '
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.Name = "Label247"
        '
        'Label248
        '
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.Name = "Label248"
        '
        'Anam
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ControlBox = False
        Me.Controls.Add(Me.tabe1)
        Me.Controls.Add(Me.QRibbonCaption1)
        Me.Controls.Add(Me.dt)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.unir)
        Me.Controls.Add(Me.tud)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Anam"
        Me.ShowInTaskbar = False
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel107.ResumeLayout(False)
        Me.TableLayoutPanel107.PerformLayout()
        Me.TableLayoutPanel108.ResumeLayout(False)
        Me.TableLayoutPanel108.PerformLayout()
        Me.TableLayoutPanel109.ResumeLayout(False)
        Me.TableLayoutPanel110.ResumeLayout(False)
        Me.TableLayoutPanel111.ResumeLayout(False)
        Me.TableLayoutPanel112.ResumeLayout(False)
        Me.TableLayoutPanel112.PerformLayout()
        Me.TableLayoutPanel113.ResumeLayout(False)
        Me.TableLayoutPanel113.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabe1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabe1.ResumeLayout(False)
        Me.QTabPage1.ResumeLayout(False)
        Me.fundu.ResumeLayout(False)
        CType(Me.Tabe2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabe2.ResumeLayout(False)
        Me.QTabPage14.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.escala, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage15.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.QTabPage16.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.QTabPage17.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.QTabPage18.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.QTabPage19.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.QTabPage20.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.QTabPage21.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.QTabPage22.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.QTabPage23.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.QTabPage2.ResumeLayout(False)
        Me.LIN.ResumeLayout(False)
        Me.fundu1.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage3.ResumeLayout(False)
        Me.fundu2.ResumeLayout(False)
        Me.fundu2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage4.ResumeLayout(False)
        Me.fundu3.ResumeLayout(False)
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl1.ResumeLayout(False)
        Me.QTabPage8.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel48.ResumeLayout(False)
        Me.TableLayoutPanel49.ResumeLayout(False)
        Me.TableLayoutPanel50.ResumeLayout(False)
        Me.TableLayoutPanel68.ResumeLayout(False)
        Me.TableLayoutPanel60.ResumeLayout(False)
        Me.TableLayoutPanel61.ResumeLayout(False)
        Me.TableLayoutPanel62.ResumeLayout(False)
        Me.TableLayoutPanel63.ResumeLayout(False)
        Me.TableLayoutPanel64.ResumeLayout(False)
        Me.TableLayoutPanel65.ResumeLayout(False)
        Me.TableLayoutPanel66.ResumeLayout(False)
        Me.TableLayoutPanel67.ResumeLayout(False)
        Me.TableLayoutPanel51.ResumeLayout(False)
        Me.TableLayoutPanel52.ResumeLayout(False)
        Me.TableLayoutPanel53.ResumeLayout(False)
        Me.TableLayoutPanel54.ResumeLayout(False)
        Me.TableLayoutPanel55.ResumeLayout(False)
        Me.TableLayoutPanel56.ResumeLayout(False)
        Me.TableLayoutPanel57.ResumeLayout(False)
        Me.TableLayoutPanel58.ResumeLayout(False)
        Me.TableLayoutPanel59.ResumeLayout(False)
        Me.QTabPage9.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.TableLayoutPanel41.ResumeLayout(False)
        Me.TableLayoutPanel40.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.TableLayoutPanel45.ResumeLayout(False)
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.QTabPage10.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel69.ResumeLayout(False)
        Me.TableLayoutPanel70.ResumeLayout(False)
        Me.TableLayoutPanel71.ResumeLayout(False)
        Me.TableLayoutPanel72.ResumeLayout(False)
        Me.TableLayoutPanel73.ResumeLayout(False)
        Me.TableLayoutPanel74.ResumeLayout(False)
        Me.TableLayoutPanel75.ResumeLayout(False)
        Me.TableLayoutPanel76.ResumeLayout(False)
        Me.TableLayoutPanel77.ResumeLayout(False)
        Me.TableLayoutPanel78.ResumeLayout(False)
        Me.TableLayoutPanel79.ResumeLayout(False)
        Me.TableLayoutPanel80.ResumeLayout(False)
        Me.TableLayoutPanel81.ResumeLayout(False)
        Me.TableLayoutPanel82.ResumeLayout(False)
        Me.TableLayoutPanel83.ResumeLayout(False)
        Me.TableLayoutPanel84.ResumeLayout(False)
        Me.TableLayoutPanel85.ResumeLayout(False)
        Me.TableLayoutPanel86.ResumeLayout(False)
        Me.TableLayoutPanel87.ResumeLayout(False)
        Me.TableLayoutPanel88.ResumeLayout(False)
        Me.TableLayoutPanel89.ResumeLayout(False)
        Me.TableLayoutPanel90.ResumeLayout(False)
        Me.QTabPage5.ResumeLayout(False)
        Me.fundu4.ResumeLayout(False)
        Me.fundu4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage6.ResumeLayout(False)
        Me.fundu5.ResumeLayout(False)
        Me.fundu5.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.QTabPage7.ResumeLayout(False)
        Me.fundu6.ResumeLayout(False)
        CType(Me.tratei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tratei.ResumeLayout(False)
        Me.QTabPage11.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage12.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabPage13.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
