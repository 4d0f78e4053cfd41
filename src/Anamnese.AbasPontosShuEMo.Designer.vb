Partial Class Anamnese
    Inherits System.Windows.Forms.Form

    'ATENÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anamnese))
        Me.TabPage8.Controls.Add(Me.Button22)
        Me.TabPage8.Controls.Add(Me.Button21)
        Me.TabPage8.Controls.Add(Me.Button20)
        Me.TabPage8.Controls.Add(Me.Button19)
        Me.TabPage8.Controls.Add(Me.Button18)
        Me.TabPage8.Controls.Add(Me.Button17)
        Me.TabPage8.Controls.Add(Me.Button16)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel34)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel35)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel33)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel36)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel38)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel42)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel41)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel40)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel39)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel46)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel45)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel44)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel43)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label86.Name = "Label86"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button27, "Button27")
        Me.Button27.Name = "Button27"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button26, "Button26")
        Me.Button26.Name = "Button26"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button25, "Button25")
        Me.Button25.Name = "Button25"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button24, "Button24")
        Me.Button24.Name = "Button24"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button23, "Button23")
        Me.Button23.Name = "Button23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button22, "Button22")
        Me.Button22.Name = "Button22"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button21, "Button21")
        Me.Button21.Name = "Button21"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button20, "Button20")
        Me.Button20.Name = "Button20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button19, "Button19")
        Me.Button19.Name = "Button19"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button18, "Button18")
        Me.Button18.Name = "Button18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button17, "Button17")
        Me.Button17.Name = "Button17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.LightSkyBlue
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
        '
        'LinkLabel4
        '
        resources.ApplyResources(Me.LinkLabel4, "LinkLabel4")
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabStop = True
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel41, "TableLayoutPanel41")
        Me.TableLayoutPanel41.Controls.Add(Me.RadioButton74, 2, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.Label64, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.RadioButton75, 3, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.LinkLabel5, 1, 0)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        '
        'RadioButton74
        '
        resources.ApplyResources(Me.RadioButton74, "RadioButton74")
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        '
        'RadioButton75
        '
        resources.ApplyResources(Me.RadioButton75, "RadioButton75")
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.TabStop = True
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        resources.ApplyResources(Me.LinkLabel5, "LinkLabel5")
        Me.LinkLabel5.ForeColor = System.Drawing.Color.White
        Me.LinkLabel5.LinkColor = System.Drawing.Color.White
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.TabStop = True
        '
        'TableLayoutPanel40
        '
        resources.ApplyResources(Me.TableLayoutPanel40, "TableLayoutPanel40")
        Me.TableLayoutPanel40.Controls.Add(Me.RadioButton72, 2, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.Label63, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.RadioButton73, 3, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.LinkLabel6, 1, 0)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        '
        'RadioButton72
        '
        resources.ApplyResources(Me.RadioButton72, "RadioButton72")
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.TabStop = True
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label63.Name = "Label63"
        '
        'RadioButton73
        '
        resources.ApplyResources(Me.RadioButton73, "RadioButton73")
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.TabStop = True
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'LinkLabel6
        '
        resources.ApplyResources(Me.LinkLabel6, "LinkLabel6")
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.TabStop = True
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel39, "TableLayoutPanel39")
        Me.TableLayoutPanel39.Controls.Add(Me.RadioButton70, 2, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.Label62, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.RadioButton71, 3, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.LinkLabel7, 1, 0)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        '
        'RadioButton70
        '
        resources.ApplyResources(Me.RadioButton70, "RadioButton70")
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.TabStop = True
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label62.Name = "Label62"
        '
        'RadioButton71
        '
        resources.ApplyResources(Me.RadioButton71, "RadioButton71")
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.TabStop = True
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'LinkLabel7
        '
        resources.ApplyResources(Me.LinkLabel7, "LinkLabel7")
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.TabStop = True
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel46, "TableLayoutPanel46")
        Me.TableLayoutPanel46.Controls.Add(Me.RadioButton84, 2, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.Label69, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.RadioButton85, 3, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.LinkLabel8, 1, 0)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        '
        'RadioButton84
        '
        resources.ApplyResources(Me.RadioButton84, "RadioButton84")
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.TabStop = True
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label69.Name = "Label69"
        '
        'RadioButton85
        '
        resources.ApplyResources(Me.RadioButton85, "RadioButton85")
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.TabStop = True
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'LinkLabel8
        '
        resources.ApplyResources(Me.LinkLabel8, "LinkLabel8")
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.TabStop = True
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel45, "TableLayoutPanel45")
        Me.TableLayoutPanel45.Controls.Add(Me.RadioButton82, 2, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.Label68, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.LinkLabel9, 1, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.RadioButton83, 3, 0)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        '
        'RadioButton82
        '
        resources.ApplyResources(Me.RadioButton82, "RadioButton82")
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.TabStop = True
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label68.Name = "Label68"
        '
        'LinkLabel9
        '
        resources.ApplyResources(Me.LinkLabel9, "LinkLabel9")
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.TabStop = True
        '
        'RadioButton83
        '
        resources.ApplyResources(Me.RadioButton83, "RadioButton83")
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.TabStop = True
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel44, "TableLayoutPanel44")
        Me.TableLayoutPanel44.Controls.Add(Me.RadioButton80, 2, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.LinkLabel10, 1, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.Label67, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.RadioButton81, 3, 0)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        '
        'RadioButton80
        '
        resources.ApplyResources(Me.RadioButton80, "RadioButton80")
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.TabStop = True
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'LinkLabel10
        '
        resources.ApplyResources(Me.LinkLabel10, "LinkLabel10")
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.TabStop = True
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label67.Name = "Label67"
        '
        'RadioButton81
        '
        resources.ApplyResources(Me.RadioButton81, "RadioButton81")
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.TabStop = True
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel43, "TableLayoutPanel43")
        Me.TableLayoutPanel43.Controls.Add(Me.LinkLabel11, 1, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.RadioButton78, 2, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.Label66, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.RadioButton79, 3, 0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        '
        'LinkLabel11
        '
        resources.ApplyResources(Me.LinkLabel11, "LinkLabel11")
        Me.LinkLabel11.ForeColor = System.Drawing.Color.White
        Me.LinkLabel11.LinkColor = System.Drawing.Color.White
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.TabStop = True
        '
        'RadioButton78
        '
        resources.ApplyResources(Me.RadioButton78, "RadioButton78")
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.TabStop = True
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        '
        'RadioButton79
        '
        resources.ApplyResources(Me.RadioButton79, "RadioButton79")
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.TabStop = True
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage10.Controls.Add(Me.Label96)
        Me.TabPage10.Controls.Add(Me.Button40)
        Me.TabPage10.Controls.Add(Me.Button41)
        Me.TabPage10.Controls.Add(Me.Button42)
        Me.TabPage10.Controls.Add(Me.Button43)
        Me.TabPage10.Controls.Add(Me.Button44)
        Me.TabPage10.Controls.Add(Me.Button45)
        Me.TabPage10.Controls.Add(Me.Button46)
        Me.TabPage10.Controls.Add(Me.Button47)
        Me.TabPage10.Controls.Add(Me.Button48)
        Me.TabPage10.Controls.Add(Me.Button49)
        Me.TabPage10.Controls.Add(Me.Button50)
        Me.TabPage10.Controls.Add(Me.Button51)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel69)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel70)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel71)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel72)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel82)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel83)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel84)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel85)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel86)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel87)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel88)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel89)
        Me.TabPage10.Controls.Add(Me.TableLayoutPanel90)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label96.Name = "Label96"
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Tomato
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button40, "Button40")
        Me.Button40.Name = "Button40"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Tomato
        Me.Button41.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button41, "Button41")
        Me.Button41.Name = "Button41"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Tomato
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button42, "Button42")
        Me.Button42.Name = "Button42"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Tomato
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button43, "Button43")
        Me.Button43.Name = "Button43"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Tomato
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button44, "Button44")
        Me.Button44.Name = "Button44"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Tomato
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button45, "Button45")
        Me.Button45.Name = "Button45"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Tomato
        Me.Button46.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button46, "Button46")
        Me.Button46.Name = "Button46"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Tomato
        Me.Button47.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button47, "Button47")
        Me.Button47.Name = "Button47"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Tomato
        Me.Button48.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button48, "Button48")
        Me.Button48.Name = "Button48"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Tomato
        Me.Button49.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button49, "Button49")
        Me.Button49.Name = "Button49"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Tomato
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button50, "Button50")
        Me.Button50.Name = "Button50"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Tomato
        Me.Button51.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button51, "Button51")
        Me.Button51.Name = "Button51"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel69
        '
        resources.ApplyResources(Me.TableLayoutPanel69, "TableLayoutPanel69")
        Me.TableLayoutPanel69.Controls.Add(Me.Label97, 2, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Label98, 1, 0)
        Me.TableLayoutPanel69.Controls.Add(Me.Label99, 0, 0)
        Me.TableLayoutPanel69.Name = "TableLayoutPanel69"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label97.Name = "Label97"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label98.Name = "Label98"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label99.Name = "Label99"
        '
        'TableLayoutPanel70
        '
        resources.ApplyResources(Me.TableLayoutPanel70, "TableLayoutPanel70")
        Me.TableLayoutPanel70.Controls.Add(Me.RadioButton128, 2, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.Label100, 0, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.RadioButton129, 3, 0)
        Me.TableLayoutPanel70.Controls.Add(Me.LinkLabel22, 1, 0)
        Me.TableLayoutPanel70.Name = "TableLayoutPanel70"
        '
        'RadioButton128
        '
        resources.ApplyResources(Me.RadioButton128, "RadioButton128")
        Me.RadioButton128.Name = "RadioButton128"
        Me.RadioButton128.TabStop = True
        Me.RadioButton128.UseVisualStyleBackColor = True
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label100.Name = "Label100"
        '
        'RadioButton129
        '
        resources.ApplyResources(Me.RadioButton129, "RadioButton129")
        Me.RadioButton129.Name = "RadioButton129"
        Me.RadioButton129.TabStop = True
        Me.RadioButton129.UseVisualStyleBackColor = True
        '
        'LinkLabel22
        '
        resources.ApplyResources(Me.LinkLabel22, "LinkLabel22")
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.TabStop = True
        '
        'TableLayoutPanel71
        '
        Me.TableLayoutPanel71.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel71, "TableLayoutPanel71")
        Me.TableLayoutPanel71.Controls.Add(Me.RadioButton130, 2, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.Label101, 0, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.RadioButton131, 3, 0)
        Me.TableLayoutPanel71.Controls.Add(Me.LinkLabel23, 1, 0)
        Me.TableLayoutPanel71.Name = "TableLayoutPanel71"
        '
        'RadioButton130
        '
        resources.ApplyResources(Me.RadioButton130, "RadioButton130")
        Me.RadioButton130.Name = "RadioButton130"
        Me.RadioButton130.TabStop = True
        Me.RadioButton130.UseVisualStyleBackColor = True
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label101.Name = "Label101"
        '
        'RadioButton131
        '
        resources.ApplyResources(Me.RadioButton131, "RadioButton131")
        Me.RadioButton131.Name = "RadioButton131"
        Me.RadioButton131.TabStop = True
        Me.RadioButton131.UseVisualStyleBackColor = True
        '
        'LinkLabel23
        '
        resources.ApplyResources(Me.LinkLabel23, "LinkLabel23")
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.TabStop = True
        '
        'TableLayoutPanel72
        '
        Me.TableLayoutPanel72.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel72, "TableLayoutPanel72")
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
        Me.TableLayoutPanel72.Name = "TableLayoutPanel72"
        '
        'RadioButton132
        '
        resources.ApplyResources(Me.RadioButton132, "RadioButton132")
        Me.RadioButton132.Name = "RadioButton132"
        Me.RadioButton132.TabStop = True
        Me.RadioButton132.UseVisualStyleBackColor = True
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label102.Name = "Label102"
        '
        'RadioButton133
        '
        resources.ApplyResources(Me.RadioButton133, "RadioButton133")
        Me.RadioButton133.Name = "RadioButton133"
        Me.RadioButton133.TabStop = True
        Me.RadioButton133.UseVisualStyleBackColor = True
        '
        'LinkLabel24
        '
        resources.ApplyResources(Me.LinkLabel24, "LinkLabel24")
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.TabStop = True
        '
        'TableLayoutPanel73
        '
        resources.ApplyResources(Me.TableLayoutPanel73, "TableLayoutPanel73")
        Me.TableLayoutPanel73.Controls.Add(Me.RadioButton134, 2, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.Label103, 0, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.RadioButton135, 3, 0)
        Me.TableLayoutPanel73.Controls.Add(Me.LinkLabel37, 1, 0)
        Me.TableLayoutPanel73.Name = "TableLayoutPanel73"
        '
        'RadioButton134
        '
        resources.ApplyResources(Me.RadioButton134, "RadioButton134")
        Me.RadioButton134.Name = "RadioButton134"
        Me.RadioButton134.TabStop = True
        Me.RadioButton134.UseVisualStyleBackColor = True
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label103.Name = "Label103"
        '
        'RadioButton135
        '
        resources.ApplyResources(Me.RadioButton135, "RadioButton135")
        Me.RadioButton135.Name = "RadioButton135"
        Me.RadioButton135.TabStop = True
        Me.RadioButton135.UseVisualStyleBackColor = True
        '
        'LinkLabel37
        '
        resources.ApplyResources(Me.LinkLabel37, "LinkLabel37")
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.TabStop = True
        '
        'TableLayoutPanel74
        '
        resources.ApplyResources(Me.TableLayoutPanel74, "TableLayoutPanel74")
        Me.TableLayoutPanel74.Controls.Add(Me.LinkLabel38, 1, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.RadioButton136, 2, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.Label104, 0, 0)
        Me.TableLayoutPanel74.Controls.Add(Me.RadioButton137, 3, 0)
        Me.TableLayoutPanel74.Name = "TableLayoutPanel74"
        '
        'LinkLabel38
        '
        resources.ApplyResources(Me.LinkLabel38, "LinkLabel38")
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.TabStop = True
        '
        'RadioButton136
        '
        resources.ApplyResources(Me.RadioButton136, "RadioButton136")
        Me.RadioButton136.Name = "RadioButton136"
        Me.RadioButton136.TabStop = True
        Me.RadioButton136.UseVisualStyleBackColor = True
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label104.Name = "Label104"
        '
        'RadioButton137
        '
        resources.ApplyResources(Me.RadioButton137, "RadioButton137")
        Me.RadioButton137.Name = "RadioButton137"
        Me.RadioButton137.TabStop = True
        Me.RadioButton137.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel75
        '
        resources.ApplyResources(Me.TableLayoutPanel75, "TableLayoutPanel75")
        Me.TableLayoutPanel75.Controls.Add(Me.RadioButton138, 2, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.LinkLabel39, 1, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.Label105, 0, 0)
        Me.TableLayoutPanel75.Controls.Add(Me.RadioButton139, 3, 0)
        Me.TableLayoutPanel75.Name = "TableLayoutPanel75"
        '
        'RadioButton138
        '
        resources.ApplyResources(Me.RadioButton138, "RadioButton138")
        Me.RadioButton138.Name = "RadioButton138"
        Me.RadioButton138.TabStop = True
        Me.RadioButton138.UseVisualStyleBackColor = True
        '
        'LinkLabel39
        '
        resources.ApplyResources(Me.LinkLabel39, "LinkLabel39")
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.TabStop = True
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label105.Name = "Label105"
        '
        'RadioButton139
        '
        resources.ApplyResources(Me.RadioButton139, "RadioButton139")
        Me.RadioButton139.Name = "RadioButton139"
        Me.RadioButton139.TabStop = True
        Me.RadioButton139.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel76
        '
        resources.ApplyResources(Me.TableLayoutPanel76, "TableLayoutPanel76")
        Me.TableLayoutPanel76.Controls.Add(Me.RadioButton140, 2, 0)
        Me.TableLayoutPanel76.Controls.Add(Me.Label106, 0, 0)
        Me.TableLayoutPanel76.Controls.Add(Me.LinkLabel40, 1, 0)
        Me.TableLayoutPanel76.Controls.Add(Me.RadioButton141, 3, 0)
        Me.TableLayoutPanel76.Name = "TableLayoutPanel76"
        '
        'RadioButton140
        '
        resources.ApplyResources(Me.RadioButton140, "RadioButton140")
        Me.RadioButton140.Name = "RadioButton140"
        Me.RadioButton140.TabStop = True
        Me.RadioButton140.UseVisualStyleBackColor = True
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label106.Name = "Label106"
        '
        'LinkLabel40
        '
        resources.ApplyResources(Me.LinkLabel40, "LinkLabel40")
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.TabStop = True
        '
        'RadioButton141
        '
        resources.ApplyResources(Me.RadioButton141, "RadioButton141")
        Me.RadioButton141.Name = "RadioButton141"
        Me.RadioButton141.TabStop = True
        Me.RadioButton141.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel77
        '
        resources.ApplyResources(Me.TableLayoutPanel77, "TableLayoutPanel77")
        Me.TableLayoutPanel77.Controls.Add(Me.RadioButton142, 2, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.Label107, 0, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.RadioButton143, 3, 0)
        Me.TableLayoutPanel77.Controls.Add(Me.LinkLabel41, 1, 0)
        Me.TableLayoutPanel77.Name = "TableLayoutPanel77"
        '
        'RadioButton142
        '
        resources.ApplyResources(Me.RadioButton142, "RadioButton142")
        Me.RadioButton142.Name = "RadioButton142"
        Me.RadioButton142.TabStop = True
        Me.RadioButton142.UseVisualStyleBackColor = True
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label107.Name = "Label107"
        '
        'RadioButton143
        '
        resources.ApplyResources(Me.RadioButton143, "RadioButton143")
        Me.RadioButton143.Name = "RadioButton143"
        Me.RadioButton143.TabStop = True
        Me.RadioButton143.UseVisualStyleBackColor = True
        '
        'LinkLabel41
        '
        resources.ApplyResources(Me.LinkLabel41, "LinkLabel41")
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.TabStop = True
        '
        'TableLayoutPanel78
        '
        resources.ApplyResources(Me.TableLayoutPanel78, "TableLayoutPanel78")
        Me.TableLayoutPanel78.Controls.Add(Me.RadioButton144, 2, 0)
        Me.TableLayoutPanel78.Controls.Add(Me.Label108, 0, 0)
        Me.TableLayoutPanel78.Controls.Add(Me.RadioButton145, 3, 0)
        Me.TableLayoutPanel78.Controls.Add(Me.LinkLabel42, 1, 0)
        Me.TableLayoutPanel78.Name = "TableLayoutPanel78"
        '
        'RadioButton144
        '
        resources.ApplyResources(Me.RadioButton144, "RadioButton144")
        Me.RadioButton144.Name = "RadioButton144"
        Me.RadioButton144.TabStop = True
        Me.RadioButton144.UseVisualStyleBackColor = True
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label108.Name = "Label108"
        '
        'RadioButton145
        '
        resources.ApplyResources(Me.RadioButton145, "RadioButton145")
        Me.RadioButton145.Name = "RadioButton145"
        Me.RadioButton145.TabStop = True
        Me.RadioButton145.UseVisualStyleBackColor = True
        '
        'LinkLabel42
        '
        resources.ApplyResources(Me.LinkLabel42, "LinkLabel42")
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.TabStop = True
        '
        'TableLayoutPanel79
        '
        resources.ApplyResources(Me.TableLayoutPanel79, "TableLayoutPanel79")
        Me.TableLayoutPanel79.Controls.Add(Me.RadioButton146, 2, 0)
        Me.TableLayoutPanel79.Controls.Add(Me.Label109, 0, 0)
        Me.TableLayoutPanel79.Controls.Add(Me.RadioButton147, 3, 0)
        Me.TableLayoutPanel79.Controls.Add(Me.LinkLabel43, 1, 0)
        Me.TableLayoutPanel79.Name = "TableLayoutPanel79"
        '
        'RadioButton146
        '
        resources.ApplyResources(Me.RadioButton146, "RadioButton146")
        Me.RadioButton146.Name = "RadioButton146"
        Me.RadioButton146.TabStop = True
        Me.RadioButton146.UseVisualStyleBackColor = True
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label109.Name = "Label109"
        '
        'RadioButton147
        '
        resources.ApplyResources(Me.RadioButton147, "RadioButton147")
        Me.RadioButton147.Name = "RadioButton147"
        Me.RadioButton147.TabStop = True
        Me.RadioButton147.UseVisualStyleBackColor = True
        '
        'LinkLabel43
        '
        resources.ApplyResources(Me.LinkLabel43, "LinkLabel43")
        Me.LinkLabel43.Name = "LinkLabel43"
        Me.LinkLabel43.TabStop = True
        '
        'TableLayoutPanel80
        '
        resources.ApplyResources(Me.TableLayoutPanel80, "TableLayoutPanel80")
        Me.TableLayoutPanel80.Controls.Add(Me.RadioButton148, 2, 0)
        Me.TableLayoutPanel80.Controls.Add(Me.Label110, 0, 0)
        Me.TableLayoutPanel80.Controls.Add(Me.RadioButton149, 3, 0)
        Me.TableLayoutPanel80.Controls.Add(Me.LinkLabel44, 1, 0)
        Me.TableLayoutPanel80.Name = "TableLayoutPanel80"
        '
        'RadioButton148
        '
        resources.ApplyResources(Me.RadioButton148, "RadioButton148")
        Me.RadioButton148.Name = "RadioButton148"
        Me.RadioButton148.TabStop = True
        Me.RadioButton148.UseVisualStyleBackColor = True
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label110.Name = "Label110"
        '
        'RadioButton149
        '
        resources.ApplyResources(Me.RadioButton149, "RadioButton149")
        Me.RadioButton149.Name = "RadioButton149"
        Me.RadioButton149.TabStop = True
        Me.RadioButton149.UseVisualStyleBackColor = True
        '
        'LinkLabel44
        '
        resources.ApplyResources(Me.LinkLabel44, "LinkLabel44")
        Me.LinkLabel44.Name = "LinkLabel44"
        Me.LinkLabel44.TabStop = True
        '
        'TableLayoutPanel81
        '
        resources.ApplyResources(Me.TableLayoutPanel81, "TableLayoutPanel81")
        Me.TableLayoutPanel81.Controls.Add(Me.RadioButton150, 2, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.Label111, 0, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.RadioButton151, 3, 0)
        Me.TableLayoutPanel81.Controls.Add(Me.LinkLabel45, 1, 0)
        Me.TableLayoutPanel81.Name = "TableLayoutPanel81"
        '
        'RadioButton150
        '
        resources.ApplyResources(Me.RadioButton150, "RadioButton150")
        Me.RadioButton150.Name = "RadioButton150"
        Me.RadioButton150.TabStop = True
        Me.RadioButton150.UseVisualStyleBackColor = True
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label111.Name = "Label111"
        '
        'RadioButton151
        '
        resources.ApplyResources(Me.RadioButton151, "RadioButton151")
        Me.RadioButton151.Name = "RadioButton151"
        Me.RadioButton151.TabStop = True
        Me.RadioButton151.UseVisualStyleBackColor = True
        '
        'LinkLabel45
        '
        resources.ApplyResources(Me.LinkLabel45, "LinkLabel45")
        Me.LinkLabel45.Name = "LinkLabel45"
        Me.LinkLabel45.TabStop = True
        '
        'TableLayoutPanel82
        '
        Me.TableLayoutPanel82.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel82, "TableLayoutPanel82")
        Me.TableLayoutPanel82.Controls.Add(Me.RadioButton152, 2, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.Label112, 0, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.RadioButton153, 3, 0)
        Me.TableLayoutPanel82.Controls.Add(Me.LinkLabel46, 1, 0)
        Me.TableLayoutPanel82.Name = "TableLayoutPanel82"
        '
        'RadioButton152
        '
        resources.ApplyResources(Me.RadioButton152, "RadioButton152")
        Me.RadioButton152.Name = "RadioButton152"
        Me.RadioButton152.TabStop = True
        Me.RadioButton152.UseVisualStyleBackColor = True
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label112.Name = "Label112"
        '
        'RadioButton153
        '
        resources.ApplyResources(Me.RadioButton153, "RadioButton153")
        Me.RadioButton153.Name = "RadioButton153"
        Me.RadioButton153.TabStop = True
        Me.RadioButton153.UseVisualStyleBackColor = True
        '
        'LinkLabel46
        '
        resources.ApplyResources(Me.LinkLabel46, "LinkLabel46")
        Me.LinkLabel46.Name = "LinkLabel46"
        Me.LinkLabel46.TabStop = True
        '
        'TableLayoutPanel83
        '
        Me.TableLayoutPanel83.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel83, "TableLayoutPanel83")
        Me.TableLayoutPanel83.Controls.Add(Me.RadioButton154, 2, 0)
        Me.TableLayoutPanel83.Controls.Add(Me.Label113, 0, 0)
        Me.TableLayoutPanel83.Controls.Add(Me.RadioButton155, 3, 0)
        Me.TableLayoutPanel83.Controls.Add(Me.LinkLabel47, 1, 0)
        Me.TableLayoutPanel83.Name = "TableLayoutPanel83"
        '
        'RadioButton154
        '
        resources.ApplyResources(Me.RadioButton154, "RadioButton154")
        Me.RadioButton154.Name = "RadioButton154"
        Me.RadioButton154.TabStop = True
        Me.RadioButton154.UseVisualStyleBackColor = True
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label113.Name = "Label113"
        '
        'RadioButton155
        '
        resources.ApplyResources(Me.RadioButton155, "RadioButton155")
        Me.RadioButton155.Name = "RadioButton155"
        Me.RadioButton155.TabStop = True
        Me.RadioButton155.UseVisualStyleBackColor = True
        '
        'LinkLabel47
        '
        resources.ApplyResources(Me.LinkLabel47, "LinkLabel47")
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.TabStop = True
        '
        'TableLayoutPanel84
        '
        Me.TableLayoutPanel84.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel84, "TableLayoutPanel84")
        Me.TableLayoutPanel84.Controls.Add(Me.RadioButton156, 2, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.Label114, 0, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.RadioButton157, 3, 0)
        Me.TableLayoutPanel84.Controls.Add(Me.LinkLabel48, 1, 0)
        Me.TableLayoutPanel84.Name = "TableLayoutPanel84"
        '
        'RadioButton156
        '
        resources.ApplyResources(Me.RadioButton156, "RadioButton156")
        Me.RadioButton156.Name = "RadioButton156"
        Me.RadioButton156.TabStop = True
        Me.RadioButton156.UseVisualStyleBackColor = True
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        '
        'RadioButton157
        '
        resources.ApplyResources(Me.RadioButton157, "RadioButton157")
        Me.RadioButton157.Name = "RadioButton157"
        Me.RadioButton157.TabStop = True
        Me.RadioButton157.UseVisualStyleBackColor = True
        '
        'LinkLabel48
        '
        resources.ApplyResources(Me.LinkLabel48, "LinkLabel48")
        Me.LinkLabel48.LinkColor = System.Drawing.Color.White
        Me.LinkLabel48.Name = "LinkLabel48"
        Me.LinkLabel48.TabStop = True
        '
        'TableLayoutPanel85
        '
        resources.ApplyResources(Me.TableLayoutPanel85, "TableLayoutPanel85")
        Me.TableLayoutPanel85.Controls.Add(Me.RadioButton158, 2, 0)
        Me.TableLayoutPanel85.Controls.Add(Me.Label115, 0, 0)
        Me.TableLayoutPanel85.Controls.Add(Me.RadioButton159, 3, 0)
        Me.TableLayoutPanel85.Controls.Add(Me.LinkLabel49, 1, 0)
        Me.TableLayoutPanel85.Name = "TableLayoutPanel85"
        '
        'RadioButton158
        '
        resources.ApplyResources(Me.RadioButton158, "RadioButton158")
        Me.RadioButton158.Name = "RadioButton158"
        Me.RadioButton158.TabStop = True
        Me.RadioButton158.UseVisualStyleBackColor = True
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label115.Name = "Label115"
        '
        'RadioButton159
        '
        resources.ApplyResources(Me.RadioButton159, "RadioButton159")
        Me.RadioButton159.Name = "RadioButton159"
        Me.RadioButton159.TabStop = True
        Me.RadioButton159.UseVisualStyleBackColor = True
        '
        'LinkLabel49
        '
        resources.ApplyResources(Me.LinkLabel49, "LinkLabel49")
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.TabStop = True
        '
        'TableLayoutPanel86
        '
        Me.TableLayoutPanel86.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel86, "TableLayoutPanel86")
        Me.TableLayoutPanel86.Controls.Add(Me.RadioButton160, 2, 0)
        Me.TableLayoutPanel86.Controls.Add(Me.Label116, 0, 0)
        Me.TableLayoutPanel86.Controls.Add(Me.RadioButton161, 3, 0)
        Me.TableLayoutPanel86.Controls.Add(Me.LinkLabel50, 1, 0)
        Me.TableLayoutPanel86.Name = "TableLayoutPanel86"
        '
        'RadioButton160
        '
        resources.ApplyResources(Me.RadioButton160, "RadioButton160")
        Me.RadioButton160.Name = "RadioButton160"
        Me.RadioButton160.TabStop = True
        Me.RadioButton160.UseVisualStyleBackColor = True
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label116.Name = "Label116"
        '
        'RadioButton161
        '
        resources.ApplyResources(Me.RadioButton161, "RadioButton161")
        Me.RadioButton161.Name = "RadioButton161"
        Me.RadioButton161.TabStop = True
        Me.RadioButton161.UseVisualStyleBackColor = True
        '
        'LinkLabel50
        '
        resources.ApplyResources(Me.LinkLabel50, "LinkLabel50")
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.TabStop = True
        '
        'TableLayoutPanel87
        '
        Me.TableLayoutPanel87.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TableLayoutPanel87, "TableLayoutPanel87")
        Me.TableLayoutPanel87.Controls.Add(Me.RadioButton162, 2, 0)
        Me.TableLayoutPanel87.Controls.Add(Me.Label117, 0, 0)
        Me.TableLayoutPanel87.Controls.Add(Me.RadioButton163, 3, 0)
        Me.TableLayoutPanel87.Controls.Add(Me.LinkLabel51, 1, 0)
        Me.TableLayoutPanel87.Name = "TableLayoutPanel87"
        '
        'RadioButton162
        '
        resources.ApplyResources(Me.RadioButton162, "RadioButton162")
        Me.RadioButton162.Name = "RadioButton162"
        Me.RadioButton162.TabStop = True
        Me.RadioButton162.UseVisualStyleBackColor = True
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label117.Name = "Label117"
        '
        'RadioButton163
        '
        resources.ApplyResources(Me.RadioButton163, "RadioButton163")
        Me.RadioButton163.Name = "RadioButton163"
        Me.RadioButton163.TabStop = True
        Me.RadioButton163.UseVisualStyleBackColor = True
        '
        'LinkLabel51
        '
        resources.ApplyResources(Me.LinkLabel51, "LinkLabel51")
        Me.LinkLabel51.Name = "LinkLabel51"
        Me.LinkLabel51.TabStop = True
        '
        'TableLayoutPanel88
        '
        Me.TableLayoutPanel88.BackColor = System.Drawing.Color.Yellow
        resources.ApplyResources(Me.TableLayoutPanel88, "TableLayoutPanel88")
        Me.TableLayoutPanel88.Controls.Add(Me.RadioButton164, 2, 0)
        Me.TableLayoutPanel88.Controls.Add(Me.Label118, 0, 0)
        Me.TableLayoutPanel88.Controls.Add(Me.LinkLabel52, 1, 0)
        Me.TableLayoutPanel88.Controls.Add(Me.RadioButton165, 3, 0)
        Me.TableLayoutPanel88.Name = "TableLayoutPanel88"
        '
        'RadioButton164
        '
        resources.ApplyResources(Me.RadioButton164, "RadioButton164")
        Me.RadioButton164.Name = "RadioButton164"
        Me.RadioButton164.TabStop = True
        Me.RadioButton164.UseVisualStyleBackColor = True
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label118.Name = "Label118"
        '
        'LinkLabel52
        '
        resources.ApplyResources(Me.LinkLabel52, "LinkLabel52")
        Me.LinkLabel52.Name = "LinkLabel52"
        Me.LinkLabel52.TabStop = True
        '
        'RadioButton165
        '
        resources.ApplyResources(Me.RadioButton165, "RadioButton165")
        Me.RadioButton165.Name = "RadioButton165"
        Me.RadioButton165.TabStop = True
        Me.RadioButton165.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel89
        '
        Me.TableLayoutPanel89.BackColor = System.Drawing.Color.Lime
        resources.ApplyResources(Me.TableLayoutPanel89, "TableLayoutPanel89")
        Me.TableLayoutPanel89.Controls.Add(Me.RadioButton166, 2, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.LinkLabel53, 1, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.Label119, 0, 0)
        Me.TableLayoutPanel89.Controls.Add(Me.RadioButton167, 3, 0)
        Me.TableLayoutPanel89.Name = "TableLayoutPanel89"
        '
        'RadioButton166
        '
        resources.ApplyResources(Me.RadioButton166, "RadioButton166")
        Me.RadioButton166.Name = "RadioButton166"
        Me.RadioButton166.TabStop = True
        Me.RadioButton166.UseVisualStyleBackColor = True
        '
        'LinkLabel53
        '
        resources.ApplyResources(Me.LinkLabel53, "LinkLabel53")
        Me.LinkLabel53.Name = "LinkLabel53"
        Me.LinkLabel53.TabStop = True
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label119.Name = "Label119"
        '
        'RadioButton167
        '
        resources.ApplyResources(Me.RadioButton167, "RadioButton167")
        Me.RadioButton167.Name = "RadioButton167"
        Me.RadioButton167.TabStop = True
        Me.RadioButton167.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel90
        '
        Me.TableLayoutPanel90.BackColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TableLayoutPanel90, "TableLayoutPanel90")
        Me.TableLayoutPanel90.Controls.Add(Me.LinkLabel54, 1, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.RadioButton168, 2, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.Label120, 0, 0)
        Me.TableLayoutPanel90.Controls.Add(Me.RadioButton169, 3, 0)
        Me.TableLayoutPanel90.Name = "TableLayoutPanel90"
        '
        'LinkLabel54
        '
        resources.ApplyResources(Me.LinkLabel54, "LinkLabel54")
        Me.LinkLabel54.LinkColor = System.Drawing.Color.White
        Me.LinkLabel54.Name = "LinkLabel54"
        Me.LinkLabel54.TabStop = True
        '
        'RadioButton168
        '
        resources.ApplyResources(Me.RadioButton168, "RadioButton168")
        Me.RadioButton168.Name = "RadioButton168"
        Me.RadioButton168.TabStop = True
        Me.RadioButton168.UseVisualStyleBackColor = True
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Name = "Label120"
        '
        'RadioButton169
        '
        resources.ApplyResources(Me.RadioButton169, "RadioButton169")
        Me.RadioButton169.Name = "RadioButton169"
        Me.RadioButton169.TabStop = True
        Me.RadioButton169.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.CheckBox257)
        Me.TabPage5.Controls.Add(Me.CheckBox252)
        Me.TabPage5.Controls.Add(Me.CheckBox19)
        Me.TabPage5.Controls.Add(Me.CheckBox15)
        Me.TabPage5.Controls.Add(Me.CheckBox16)
        Me.TabPage5.Controls.Add(Me.CheckBox17)
        Me.TabPage5.Controls.Add(Me.CheckBox18)
        Me.TabPage5.Controls.Add(Me.CheckBox11)
        Me.TabPage5.Controls.Add(Me.CheckBox12)
        Me.TabPage5.Controls.Add(Me.CheckBox13)
        Me.TabPage5.Controls.Add(Me.CheckBox14)
        Me.TabPage5.Controls.Add(Me.CheckBox7)
        Me.TabPage5.Controls.Add(Me.CheckBox8)
        Me.TabPage5.Controls.Add(Me.CheckBox9)
        Me.TabPage5.Controls.Add(Me.CheckBox10)
        Me.TabPage5.Controls.Add(Me.CheckBox5)
        Me.TabPage5.Controls.Add(Me.CheckBox6)
        Me.TabPage5.Controls.Add(Me.CheckBox2)
        Me.TabPage5.Controls.Add(Me.CheckBox1)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.PictureBox4)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'CheckBox257
        '
        resources.ApplyResources(Me.CheckBox257, "CheckBox257")
        Me.CheckBox257.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox257.Name = "CheckBox257"
        Me.CheckBox257.UseVisualStyleBackColor = True
        '
        'CheckBox252
        '
        resources.ApplyResources(Me.CheckBox252, "CheckBox252")
        Me.CheckBox252.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox252.Name = "CheckBox252"
        Me.CheckBox252.UseVisualStyleBackColor = True
        '
        'CheckBox19
        '
        resources.ApplyResources(Me.CheckBox19, "CheckBox19")
        Me.CheckBox19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.UseVisualStyleBackColor = True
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
        'CheckBox11
        '
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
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
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
    End Sub

End Class
