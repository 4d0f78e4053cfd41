Partial Class Anamnese
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anamnese))
        Me.GroupBox6.Controls.Add(Me.CheckBox21)
        Me.GroupBox6.Controls.Add(Me.CheckBox3)
        Me.GroupBox6.Controls.Add(Me.CheckBox4)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'CheckBox62
        '
        resources.ApplyResources(Me.CheckBox62, "CheckBox62")
        Me.CheckBox62.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox34
        '
        resources.ApplyResources(Me.CheckBox34, "CheckBox34")
        Me.CheckBox34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        resources.ApplyResources(Me.CheckBox35, "CheckBox35")
        Me.CheckBox35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        resources.ApplyResources(Me.CheckBox30, "CheckBox30")
        Me.CheckBox30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        resources.ApplyResources(Me.CheckBox31, "CheckBox31")
        Me.CheckBox31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'CheckBox32
        '
        resources.ApplyResources(Me.CheckBox32, "CheckBox32")
        Me.CheckBox32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'CheckBox33
        '
        resources.ApplyResources(Me.CheckBox33, "CheckBox33")
        Me.CheckBox33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'CheckBox26
        '
        resources.ApplyResources(Me.CheckBox26, "CheckBox26")
        Me.CheckBox26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        resources.ApplyResources(Me.CheckBox27, "CheckBox27")
        Me.CheckBox27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'CheckBox28
        '
        resources.ApplyResources(Me.CheckBox28, "CheckBox28")
        Me.CheckBox28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'CheckBox29
        '
        resources.ApplyResources(Me.CheckBox29, "CheckBox29")
        Me.CheckBox29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'CheckBox22
        '
        resources.ApplyResources(Me.CheckBox22, "CheckBox22")
        Me.CheckBox22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        resources.ApplyResources(Me.CheckBox23, "CheckBox23")
        Me.CheckBox23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox24
        '
        resources.ApplyResources(Me.CheckBox24, "CheckBox24")
        Me.CheckBox24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        resources.ApplyResources(Me.CheckBox25, "CheckBox25")
        Me.CheckBox25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'CheckBox20
        '
        resources.ApplyResources(Me.CheckBox20, "CheckBox20")
        Me.CheckBox20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        resources.ApplyResources(Me.CheckBox21, "CheckBox21")
        Me.CheckBox21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage19.Controls.Add(Me.GroupBox7)
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.Name = "TabPage19"
        Me.ToolTip1.SetToolTip(Me.TabPage19, resources.GetString("TabPage19.ToolTip"))
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox36)
        Me.GroupBox7.Controls.Add(Me.CheckBox37)
        Me.GroupBox7.Controls.Add(Me.CheckBox39)
        Me.GroupBox7.Controls.Add(Me.CheckBox40)
        Me.GroupBox7.Controls.Add(Me.CheckBox41)
        Me.GroupBox7.Controls.Add(Me.CheckBox46)
        Me.GroupBox7.Controls.Add(Me.CheckBox47)
        Me.GroupBox7.Controls.Add(Me.CheckBox48)
        Me.GroupBox7.Controls.Add(Me.CheckBox49)
        Me.GroupBox7.Controls.Add(Me.CheckBox50)
        Me.GroupBox7.Controls.Add(Me.CheckBox51)
        Me.GroupBox7.Controls.Add(Me.CheckBox52)
        Me.GroupBox7.Controls.Add(Me.CheckBox53)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'CheckBox36
        '
        resources.ApplyResources(Me.CheckBox36, "CheckBox36")
        Me.CheckBox36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'CheckBox37
        '
        resources.ApplyResources(Me.CheckBox37, "CheckBox37")
        Me.CheckBox37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        resources.ApplyResources(Me.CheckBox39, "CheckBox39")
        Me.CheckBox39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox40
        '
        resources.ApplyResources(Me.CheckBox40, "CheckBox40")
        Me.CheckBox40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'CheckBox41
        '
        resources.ApplyResources(Me.CheckBox41, "CheckBox41")
        Me.CheckBox41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'CheckBox46
        '
        resources.ApplyResources(Me.CheckBox46, "CheckBox46")
        Me.CheckBox46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        resources.ApplyResources(Me.CheckBox47, "CheckBox47")
        Me.CheckBox47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox48
        '
        resources.ApplyResources(Me.CheckBox48, "CheckBox48")
        Me.CheckBox48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        resources.ApplyResources(Me.CheckBox49, "CheckBox49")
        Me.CheckBox49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        resources.ApplyResources(Me.CheckBox50, "CheckBox50")
        Me.CheckBox50.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        resources.ApplyResources(Me.CheckBox51, "CheckBox51")
        Me.CheckBox51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox52
        '
        resources.ApplyResources(Me.CheckBox52, "CheckBox52")
        Me.CheckBox52.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox53
        '
        resources.ApplyResources(Me.CheckBox53, "CheckBox53")
        Me.CheckBox53.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox53.Name = "CheckBox53"
        Me.CheckBox53.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.White
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage20.Controls.Add(Me.GroupBox8)
        resources.ApplyResources(Me.TabPage20, "TabPage20")
        Me.TabPage20.Name = "TabPage20"
        Me.ToolTip1.SetToolTip(Me.TabPage20, resources.GetString("TabPage20.ToolTip"))
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckBox63)
        Me.GroupBox8.Controls.Add(Me.CheckBox64)
        Me.GroupBox8.Controls.Add(Me.CheckBox38)
        Me.GroupBox8.Controls.Add(Me.CheckBox42)
        Me.GroupBox8.Controls.Add(Me.CheckBox43)
        Me.GroupBox8.Controls.Add(Me.CheckBox44)
        Me.GroupBox8.Controls.Add(Me.CheckBox45)
        Me.GroupBox8.Controls.Add(Me.CheckBox54)
        Me.GroupBox8.Controls.Add(Me.CheckBox55)
        Me.GroupBox8.Controls.Add(Me.CheckBox56)
        Me.GroupBox8.Controls.Add(Me.CheckBox57)
        Me.GroupBox8.Controls.Add(Me.CheckBox58)
        Me.GroupBox8.Controls.Add(Me.CheckBox59)
        Me.GroupBox8.Controls.Add(Me.CheckBox60)
        Me.GroupBox8.Controls.Add(Me.CheckBox61)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        '
        'CheckBox63
        '
        resources.ApplyResources(Me.CheckBox63, "CheckBox63")
        Me.CheckBox63.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox63.Name = "CheckBox63"
        Me.CheckBox63.UseVisualStyleBackColor = True
        '
        'CheckBox64
        '
        resources.ApplyResources(Me.CheckBox64, "CheckBox64")
        Me.CheckBox64.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox64.Name = "CheckBox64"
        Me.CheckBox64.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        resources.ApplyResources(Me.CheckBox38, "CheckBox38")
        Me.CheckBox38.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'CheckBox42
        '
        resources.ApplyResources(Me.CheckBox42, "CheckBox42")
        Me.CheckBox42.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'CheckBox43
        '
        resources.ApplyResources(Me.CheckBox43, "CheckBox43")
        Me.CheckBox43.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'CheckBox44
        '
        resources.ApplyResources(Me.CheckBox44, "CheckBox44")
        Me.CheckBox44.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'CheckBox45
        '
        resources.ApplyResources(Me.CheckBox45, "CheckBox45")
        Me.CheckBox45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'CheckBox54
        '
        resources.ApplyResources(Me.CheckBox54, "CheckBox54")
        Me.CheckBox54.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox54.Name = "CheckBox54"
        Me.CheckBox54.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        resources.ApplyResources(Me.CheckBox55, "CheckBox55")
        Me.CheckBox55.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        resources.ApplyResources(Me.CheckBox56, "CheckBox56")
        Me.CheckBox56.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        resources.ApplyResources(Me.CheckBox57, "CheckBox57")
        Me.CheckBox57.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox58
        '
        resources.ApplyResources(Me.CheckBox58, "CheckBox58")
        Me.CheckBox58.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.UseVisualStyleBackColor = True
        '
        'CheckBox59
        '
        resources.ApplyResources(Me.CheckBox59, "CheckBox59")
        Me.CheckBox59.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.UseVisualStyleBackColor = True
        '
        'CheckBox60
        '
        resources.ApplyResources(Me.CheckBox60, "CheckBox60")
        Me.CheckBox60.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox60.Name = "CheckBox60"
        Me.CheckBox60.UseVisualStyleBackColor = True
        '
        'CheckBox61
        '
        resources.ApplyResources(Me.CheckBox61, "CheckBox61")
        Me.CheckBox61.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.CheckBox256)
        Me.TabPage3.Controls.Add(Me.CheckBox255)
        Me.TabPage3.Controls.Add(Me.CheckBox254)
        Me.TabPage3.Controls.Add(Me.CheckBox253)
        Me.TabPage3.Controls.Add(Me.GroupBox11)
        Me.TabPage3.Controls.Add(Me.CheckBox85)
        Me.TabPage3.Controls.Add(Me.CheckBox86)
        Me.TabPage3.Controls.Add(Me.CheckBox80)
        Me.TabPage3.Controls.Add(Me.CheckBox81)
        Me.TabPage3.Controls.Add(Me.CheckBox82)
        Me.TabPage3.Controls.Add(Me.CheckBox83)
        Me.TabPage3.Controls.Add(Me.CheckBox84)
        Me.TabPage3.Controls.Add(Me.CheckBox77)
        Me.TabPage3.Controls.Add(Me.CheckBox78)
        Me.TabPage3.Controls.Add(Me.CheckBox79)
        Me.TabPage3.Controls.Add(Me.CheckBox74)
        Me.TabPage3.Controls.Add(Me.CheckBox75)
        Me.TabPage3.Controls.Add(Me.CheckBox76)
        Me.TabPage3.Controls.Add(Me.CheckBox71)
        Me.TabPage3.Controls.Add(Me.CheckBox72)
        Me.TabPage3.Controls.Add(Me.CheckBox73)
        Me.TabPage3.Controls.Add(Me.CheckBox68)
        Me.TabPage3.Controls.Add(Me.CheckBox69)
        Me.TabPage3.Controls.Add(Me.CheckBox70)
        Me.TabPage3.Controls.Add(Me.CheckBox65)
        Me.TabPage3.Controls.Add(Me.CheckBox66)
        Me.TabPage3.Controls.Add(Me.CheckBox67)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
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
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.TabControl1)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.Label85)
        Me.TabPage6.Controls.Add(Me.Button28)
        Me.TabPage6.Controls.Add(Me.Button29)
        Me.TabPage6.Controls.Add(Me.Button30)
        Me.TabPage6.Controls.Add(Me.Button31)
        Me.TabPage6.Controls.Add(Me.Button32)
        Me.TabPage6.Controls.Add(Me.Button33)
        Me.TabPage6.Controls.Add(Me.Button34)
        Me.TabPage6.Controls.Add(Me.Button35)
        Me.TabPage6.Controls.Add(Me.Button36)
        Me.TabPage6.Controls.Add(Me.Button37)
        Me.TabPage6.Controls.Add(Me.Button38)
        Me.TabPage6.Controls.Add(Me.Button39)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel47)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel48)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel49)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel50)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel51)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel52)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel53)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel54)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel55)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel56)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel57)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel58)
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel59)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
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
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Controls.Add(Me.Label86)
        Me.TabPage8.Controls.Add(Me.Button27)
        Me.TabPage8.Controls.Add(Me.Button26)
        Me.TabPage8.Controls.Add(Me.Button25)
        Me.TabPage8.Controls.Add(Me.Button24)
        Me.TabPage8.Controls.Add(Me.Button23)
    End Sub
End Class
