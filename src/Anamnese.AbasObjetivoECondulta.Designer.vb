Partial Class Anamnese
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anamnese))
        resources.ApplyResources(Me.MaskedTextBox7, "MaskedTextBox7")
        Me.MaskedTextBox7.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.ReadOnly = True
        Me.MaskedTextBox8.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox8, "MaskedTextBox8")
        Me.MaskedTextBox8.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.ReadOnly = True
        Me.MaskedTextBox5.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox5, "MaskedTextBox5")
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.ReadOnly = True
        Me.MaskedTextBox6.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox6, "MaskedTextBox6")
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.ReadOnly = True
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox3, "MaskedTextBox3")
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.ReadOnly = True
        Me.MaskedTextBox4.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox4, "MaskedTextBox4")
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.ReadOnly = True
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox2, "MaskedTextBox2")
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.ReadOnly = True
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox1, "MaskedTextBox1")
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.GroupBox1.Controls.Add(Me.DIAGYINYANG)
        Me.GroupBox1.Controls.Add(Me.DIAG2)
        Me.GroupBox1.Controls.Add(Me.DIAG)
        Me.GroupBox1.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.DIAGYINYANG.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.DIAGYINYANG, "DIAGYINYANG")
        Me.DIAGYINYANG.Name = "DIAGYINYANG"
        Me.DIAG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.DIAG2, "DIAG2")
        Me.DIAG2.Name = "DIAG2"
        Me.DIAG.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.DIAG, "DIAG")
        Me.DIAG.Name = "DIAG"
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        Me.TabPage22.BackColor = System.Drawing.Color.White
        Me.TabPage22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage22.Controls.Add(Me.GroupBox12)
        Me.TabPage22.Controls.Add(Me.GroupBox10)
        Me.TabPage22.Controls.Add(Me.oyang)
        Me.TabPage22.Controls.Add(Me.oyin)
        Me.TabPage22.Controls.Add(Me.otamais)
        Me.TabPage22.Controls.Add(Me.otamenos)
        Me.TabPage22.Controls.Add(Me.opcmais)
        Me.TabPage22.Controls.Add(Me.opcmenos)
        Me.TabPage22.Controls.Add(Me.obmais)
        Me.TabPage22.Controls.Add(Me.obmenos)
        Me.TabPage22.Controls.Add(Me.ormais)
        Me.TabPage22.Controls.Add(Me.ormenos)
        Me.TabPage22.Controls.Add(Me.ovbmais)
        Me.TabPage22.Controls.Add(Me.ovbmenos)
        Me.TabPage22.Controls.Add(Me.ofmais)
        Me.TabPage22.Controls.Add(Me.ofmenos)
        Me.TabPage22.Controls.Add(Me.oigmais)
        Me.TabPage22.Controls.Add(Me.oigmenos)
        Me.TabPage22.Controls.Add(Me.opmais)
        Me.TabPage22.Controls.Add(Me.opmenos)
        Me.TabPage22.Controls.Add(Me.oemais)
        Me.TabPage22.Controls.Add(Me.oemenos)
        Me.TabPage22.Controls.Add(Me.obpmais)
        Me.TabPage22.Controls.Add(Me.obpmenos)
        Me.TabPage22.Controls.Add(Me.ocmais)
        Me.TabPage22.Controls.Add(Me.ocmenos)
        Me.TabPage22.Controls.Add(Me.oidmais)
        Me.TabPage22.Controls.Add(Me.oidmenos)
        Me.TabPage22.Controls.Add(Me.MaskedTextBox27)
        Me.TabPage22.Controls.Add(Me.MaskedTextBox28)
        Me.TabPage22.Controls.Add(Me.MaskedTextBox45)
        Me.TabPage22.Controls.Add(Me.MaskedTextBox46)
        Me.TabPage22.Controls.Add(Me.PictureBox7)
        resources.ApplyResources(Me.TabPage22, "TabPage22")
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.UseVisualStyleBackColor = True
        Me.GroupBox12.Controls.Add(Me.Label177)
        Me.GroupBox12.Controls.Add(Me.Label180)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label177.Name = "Label177"
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label180.Name = "Label180"
        Me.GroupBox10.Controls.Add(Me.objeyinyang)
        Me.GroupBox10.Controls.Add(Me.obje2)
        Me.GroupBox10.Controls.Add(Me.obje1)
        Me.GroupBox10.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.objeyinyang.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.objeyinyang, "objeyinyang")
        Me.objeyinyang.Name = "objeyinyang"
        Me.obje2.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obje2, "obje2")
        Me.obje2.Name = "obje2"
        Me.obje1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.obje1, "obje1")
        Me.obje1.Name = "obje1"
        Me.oyang.BackColor = System.Drawing.Color.White
        Me.oyang.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.oyang, "oyang")
        Me.oyang.ForeColor = System.Drawing.Color.Black
        Me.oyang.Name = "oyang"
        Me.oyang.ReadOnly = True
        Me.oyin.BackColor = System.Drawing.Color.White
        Me.oyin.BorderStyle = System.Windows.Forms.BorderStyle.None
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
        Me.MaskedTextBox27.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox27, "MaskedTextBox27")
        Me.MaskedTextBox27.Name = "MaskedTextBox27"
        Me.MaskedTextBox27.ReadOnly = True
        Me.MaskedTextBox28.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox28, "MaskedTextBox28")
        Me.MaskedTextBox28.Name = "MaskedTextBox28"
        Me.MaskedTextBox28.ReadOnly = True
        Me.MaskedTextBox45.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox45, "MaskedTextBox45")
        Me.MaskedTextBox45.Name = "MaskedTextBox45"
        Me.MaskedTextBox45.ReadOnly = True
        Me.MaskedTextBox46.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.MaskedTextBox46, "MaskedTextBox46")
        Me.MaskedTextBox46.Name = "MaskedTextBox46"
        Me.MaskedTextBox46.ReadOnly = True
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        Me.TabPage21.BackColor = System.Drawing.Color.White
        Me.TabPage21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage21.Controls.Add(Me.RibbonButton6)
        Me.TabPage21.Controls.Add(Me.RibbonButton5)
        Me.TabPage21.Controls.Add(Me.RibbonButton4)
        Me.TabPage21.Controls.Add(Me.RibbonButton3)
        Me.TabPage21.Controls.Add(Me.RibbonButton2)
        Me.TabPage21.Controls.Add(Me.RibbonButton1)
        Me.TabPage21.Controls.Add(Me.Listquiro)
        Me.TabPage21.Controls.Add(Me.quantdef)
        Me.TabPage21.Controls.Add(Me.quanttrat)
        Me.TabPage21.Controls.Add(Me.GroupBox14)
        Me.TabPage21.Controls.Add(Me.GroupBox13)
        Me.TabPage21.Controls.Add(Me.pontostratado)
        Me.TabPage21.Controls.Add(Me.Label186)
        Me.TabPage21.Controls.Add(Me.Label181)
        Me.TabPage21.Controls.Add(Me.tratamento)
        Me.TabPage21.Controls.Add(Me.GroupBox15)
        Me.TabPage21.Controls.Add(Me.GroupBox16)
        resources.ApplyResources(Me.TabPage21, "TabPage21")
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.UseVisualStyleBackColor = True
        Me.RibbonButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RibbonButton6.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RibbonButton6, "RibbonButton6")
        Me.RibbonButton6.IsFlat = True
        Me.RibbonButton6.IsPressed = False
        Me.RibbonButton6.Name = "RibbonButton6"
        Me.ToolTip1.SetToolTip(Me.RibbonButton6, resources.GetString("RibbonButton6.ToolTip"))
        Me.RibbonButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RibbonButton5.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RibbonButton5, "RibbonButton5")
        Me.RibbonButton5.IsFlat = True
        Me.RibbonButton5.IsPressed = False
        Me.RibbonButton5.Name = "RibbonButton5"
        Me.ToolTip1.SetToolTip(Me.RibbonButton5, resources.GetString("RibbonButton5.ToolTip"))
        Me.RibbonButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RibbonButton4.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RibbonButton4, "RibbonButton4")
        Me.RibbonButton4.IsFlat = True
        Me.RibbonButton4.IsPressed = False
        Me.RibbonButton4.Name = "RibbonButton4"
        Me.ToolTip1.SetToolTip(Me.RibbonButton4, resources.GetString("RibbonButton4.ToolTip"))
        Me.RibbonButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RibbonButton3.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RibbonButton3, "RibbonButton3")
        Me.RibbonButton3.IsFlat = True
        Me.RibbonButton3.IsPressed = False
        Me.RibbonButton3.Name = "RibbonButton3"
        Me.ToolTip1.SetToolTip(Me.RibbonButton3, resources.GetString("RibbonButton3.ToolTip"))
        Me.RibbonButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RibbonButton2.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RibbonButton2, "RibbonButton2")
        Me.RibbonButton2.IsFlat = True
        Me.RibbonButton2.IsPressed = False
        Me.RibbonButton2.Name = "RibbonButton2"
        Me.ToolTip1.SetToolTip(Me.RibbonButton2, resources.GetString("RibbonButton2.ToolTip"))
        Me.RibbonButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RibbonButton1.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.RibbonButton1, "RibbonButton1")
        Me.RibbonButton1.IsFlat = True
        Me.RibbonButton1.IsPressed = False
        Me.RibbonButton1.Name = "RibbonButton1"
        Me.ToolTip1.SetToolTip(Me.RibbonButton1, resources.GetString("RibbonButton1.ToolTip"))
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
        resources.ApplyResources(Me.ColumnHeader54, "ColumnHeader54")
        resources.ApplyResources(Me.ColumnHeader55, "ColumnHeader55")
        resources.ApplyResources(Me.ColumnHeader56, "ColumnHeader56")
        resources.ApplyResources(Me.quantdef, "quantdef")
        Me.quantdef.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quantdef.Name = "quantdef"
        resources.ApplyResources(Me.quanttrat, "quanttrat")
        Me.quanttrat.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quanttrat.Name = "quanttrat"
        Me.GroupBox14.Controls.Add(Me.TextBox7)
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        Me.GroupBox13.Controls.Add(Me.quiropra3)
        Me.GroupBox13.Controls.Add(Me.quiropra2)
        Me.GroupBox13.Controls.Add(Me.quiropra1)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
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
        resources.ApplyResources(Me.ColumnHeader53, "ColumnHeader53")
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
        resources.ApplyResources(Me.ColumnHeader52, "ColumnHeader52")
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
        resources.ApplyResources(Me.ColumnHeader51, "ColumnHeader51")
        Me.pontostratado.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.pontostratado.BackColor = System.Drawing.Color.White
        Me.pontostratado.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader48, Me.ColumnHeader49, Me.ColumnHeader50, Me.ColumnHeader57})
        Me.pontostratado.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.pontostratado, "pontostratado")
        Me.pontostratado.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pontostratado.FullRowSelect = True
        Me.pontostratado.GridLines = True
        Me.pontostratado.HideSelection = False
        Me.pontostratado.Name = "pontostratado"
        Me.ToolTip1.SetToolTip(Me.pontostratado, resources.GetString("pontostratado.ToolTip"))
        Me.pontostratado.UseCompatibleStateImageBehavior = False
        Me.pontostratado.View = System.Windows.Forms.View.Details
        resources.ApplyResources(Me.ColumnHeader48, "ColumnHeader48")
        resources.ApplyResources(Me.ColumnHeader49, "ColumnHeader49")
        resources.ApplyResources(Me.ColumnHeader50, "ColumnHeader50")
        resources.ApplyResources(Me.ColumnHeader57, "ColumnHeader57")
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label186.Name = "Label186"
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label181.Name = "Label181"
        Me.tratamento.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.tratamento.BackColor = System.Drawing.Color.White
        Me.tratamento.CheckBoxes = True
        Me.tratamento.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25})
        Me.tratamento.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.tratamento, "tratamento")
        Me.tratamento.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tratamento.FullRowSelect = True
        Me.tratamento.GridLines = True
        Me.tratamento.HideSelection = False
        Me.tratamento.MultiSelect = False
        Me.tratamento.Name = "tratamento"
        Me.ToolTip1.SetToolTip(Me.tratamento, resources.GetString("tratamento.ToolTip"))
        Me.tratamento.UseCompatibleStateImageBehavior = False
        Me.tratamento.View = System.Windows.Forms.View.Details
        resources.ApplyResources(Me.ColumnHeader23, "ColumnHeader23")
        resources.ApplyResources(Me.ColumnHeader24, "ColumnHeader24")
        resources.ApplyResources(Me.ColumnHeader25, "ColumnHeader25")
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Name = "Label10"
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Name = "Label20"
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem7, Me.ToolStripMenuItem6})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        resources.ApplyResources(Me.ContextMenuStrip3, "ContextMenuStrip3")
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton5)
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton4)
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton3)
        Me.GroupBox5.Controls.Add(Me.Button6)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        Me.CloudStartMenuButton5.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton5.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton5.ButtonText = "   Imprimir"
        Me.CloudStartMenuButton5.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.ControlOpacity = 255
        Me.CloudStartMenuButton5.CornerRadius = 8
        Me.CloudStartMenuButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton5.DrawHoverOverIcon = False
        resources.ApplyResources(Me.CloudStartMenuButton5, "CloudStartMenuButton5")
        Me.CloudStartMenuButton5.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton5.Icon = CType(resources.GetObject("CloudStartMenuButton5.Icon"), System.Drawing.Bitmap)
        Me.CloudStartMenuButton5.IsAnimated = True
        Me.CloudStartMenuButton5.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton5.Name = "CloudStartMenuButton5"
        Me.CloudStartMenuButton5.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.StartMenuIndex = 0
        Me.CloudStartMenuButton5.TextCentered = True
        Me.CloudStartMenuButton5.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton5.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Icon_Left
        Me.CloudStartMenuButton4.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton4.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton4.ButtonText = "        Dados do cliente"
        Me.CloudStartMenuButton4.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.ControlOpacity = 255
        Me.CloudStartMenuButton4.CornerRadius = 8
        Me.CloudStartMenuButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton4.DrawHoverOverIcon = False
        resources.ApplyResources(Me.CloudStartMenuButton4, "CloudStartMenuButton4")
        Me.CloudStartMenuButton4.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton4.Icon = CType(resources.GetObject("CloudStartMenuButton4.Icon"), System.Drawing.Bitmap)
        Me.CloudStartMenuButton4.IsAnimated = True
        Me.CloudStartMenuButton4.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton4.Name = "CloudStartMenuButton4"
        Me.CloudStartMenuButton4.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.StartMenuIndex = 0
        Me.CloudStartMenuButton4.TextCentered = True
        Me.CloudStartMenuButton4.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton4.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Icon_Left
        Me.CloudStartMenuButton3.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton3.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton3.ButtonText = "      Sair"
        Me.CloudStartMenuButton3.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.ControlOpacity = 255
        Me.CloudStartMenuButton3.CornerRadius = 8
        Me.CloudStartMenuButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton3.DrawHoverOverIcon = False
        resources.ApplyResources(Me.CloudStartMenuButton3, "CloudStartMenuButton3")
        Me.CloudStartMenuButton3.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton3.Icon = CType(resources.GetObject("CloudStartMenuButton3.Icon"), System.Drawing.Bitmap)
        Me.CloudStartMenuButton3.IsAnimated = True
        Me.CloudStartMenuButton3.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.StartMenuIndex = 0
        Me.CloudStartMenuButton3.TextCentered = True
        Me.CloudStartMenuButton3.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton3.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Icon_Left
        Me.Button6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.ToolTip1.IsBalloon = True
        resources.ApplyResources(Me.TableLayoutPanel37, "TableLayoutPanel37")
        Me.TableLayoutPanel37.Controls.Add(Me.RadioButton67, 2, 0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        resources.ApplyResources(Me.RadioButton67, "RadioButton67")
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label60.Name = "Label60"
        Me.Timer1.Interval = 1000
        Me.tud.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.tud, "tud")
        Me.tud.Name = "tud"
        Me.tud.ReadOnly = True
        Me.dt.BackColor = System.Drawing.Color.White
        Me.dt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.dt, "dt")
        Me.dt.Name = "dt"
        Me.dt.ReadOnly = True
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.GroupBox2.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.GroupBox3.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label160.Name = "Label160"
        Me.TableLayoutPanel107.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel107, "TableLayoutPanel107")
        Me.TableLayoutPanel107.Controls.Add(Me.RadioButton193, 1, 0)
        Me.TableLayoutPanel107.Controls.Add(Me.RadioButton194, 2, 0)
        Me.TableLayoutPanel107.Controls.Add(Me.Label161, 0, 0)
        Me.TableLayoutPanel107.Name = "TableLayoutPanel107"
        resources.ApplyResources(Me.RadioButton193, "RadioButton193")
        Me.RadioButton193.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton193.Name = "RadioButton193"
        Me.RadioButton193.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton194, "RadioButton194")
        Me.RadioButton194.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton194.Name = "RadioButton194"
        Me.RadioButton194.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label161.Name = "Label161"
        Me.TableLayoutPanel108.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel108, "TableLayoutPanel108")
        Me.TableLayoutPanel108.Controls.Add(Me.RadioButton195, 1, 0)
        Me.TableLayoutPanel108.Controls.Add(Me.RadioButton196, 2, 0)
        Me.TableLayoutPanel108.Controls.Add(Me.Label162, 0, 0)
        Me.TableLayoutPanel108.Name = "TableLayoutPanel108"
        resources.ApplyResources(Me.RadioButton195, "RadioButton195")
        Me.RadioButton195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton195.Name = "RadioButton195"
        Me.RadioButton195.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadioButton196, "RadioButton196")
        Me.RadioButton196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton196.Name = "RadioButton196"
        Me.RadioButton196.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label162.Name = "Label162"
        Me.TableLayoutPanel109.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel109, "TableLayoutPanel109")
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox152, 5, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox158, 4, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox159, 3, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox160, 2, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox161, 1, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.Label163, 0, 0)
        Me.TableLayoutPanel109.Name = "TableLayoutPanel109"
        resources.ApplyResources(Me.CheckBox152, "CheckBox152")
        Me.CheckBox152.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox158, "CheckBox158")
        Me.CheckBox158.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox159, "CheckBox159")
        Me.CheckBox159.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox160, "CheckBox160")
        Me.CheckBox160.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox161, "CheckBox161")
        Me.CheckBox161.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label163.Name = "Label163"
        Me.TableLayoutPanel110.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel110, "TableLayoutPanel110")
        Me.TableLayoutPanel110.Controls.Add(Me.CheckBox162, 6, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.CheckBox163, 5, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.CheckBox164, 4, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.CheckBox165, 3, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.CheckBox166, 2, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.CheckBox167, 1, 0)
        Me.TableLayoutPanel110.Controls.Add(Me.Label164, 0, 0)
        Me.TableLayoutPanel110.Name = "TableLayoutPanel110"
        resources.ApplyResources(Me.CheckBox162, "CheckBox162")
        Me.CheckBox162.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox163, "CheckBox163")
        Me.CheckBox163.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox164, "CheckBox164")
        Me.CheckBox164.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox165, "CheckBox165")
        Me.CheckBox165.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox166, "CheckBox166")
        Me.CheckBox166.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox167, "CheckBox167")
        Me.CheckBox167.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label164.Name = "Label164"
        Me.TableLayoutPanel111.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel111, "TableLayoutPanel111")
        Me.TableLayoutPanel111.Controls.Add(Me.CheckBox168, 6, 0)
        Me.TableLayoutPanel111.Controls.Add(Me.CheckBox169, 5, 0)
        Me.TableLayoutPanel111.Controls.Add(Me.CheckBox170, 4, 0)
        Me.TableLayoutPanel111.Controls.Add(Me.CheckBox171, 3, 0)
        Me.TableLayoutPanel111.Controls.Add(Me.CheckBox172, 2, 0)
        Me.TableLayoutPanel111.Controls.Add(Me.CheckBox173, 1, 0)
        Me.TableLayoutPanel111.Controls.Add(Me.Label165, 0, 0)
        Me.TableLayoutPanel111.Name = "TableLayoutPanel111"
        resources.ApplyResources(Me.CheckBox168, "CheckBox168")
        Me.CheckBox168.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox169, "CheckBox169")
        Me.CheckBox169.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox170, "CheckBox170")
        Me.CheckBox170.ForeColor = System.Drawing.Color.MidnightBlue
    End Sub

End Class
