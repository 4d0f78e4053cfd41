Partial Class Anamnese
    Inherits System.Windows.Forms.Form

    'NOTA: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anamnese))
        '
        'CheckBox189
        '
        resources.ApplyResources(Me.CheckBox189, "CheckBox189")
        Me.CheckBox189.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox189.Name = "CheckBox189"
        Me.CheckBox189.UseVisualStyleBackColor = True
        '
        'CheckBox190
        '
        resources.ApplyResources(Me.CheckBox190, "CheckBox190")
        Me.CheckBox190.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox190.Name = "CheckBox190"
        Me.CheckBox190.UseVisualStyleBackColor = True
        '
        'CheckBox191
        '
        resources.ApplyResources(Me.CheckBox191, "CheckBox191")
        Me.CheckBox191.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox191.Name = "CheckBox191"
        Me.CheckBox191.UseVisualStyleBackColor = True
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label207.Name = "Label207"
        '
        'CheckBox178
        '
        resources.ApplyResources(Me.CheckBox178, "CheckBox178")
        Me.CheckBox178.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox178.Name = "CheckBox178"
        Me.CheckBox178.UseVisualStyleBackColor = True
        '
        'CheckBox179
        '
        resources.ApplyResources(Me.CheckBox179, "CheckBox179")
        Me.CheckBox179.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox179.Name = "CheckBox179"
        Me.CheckBox179.UseVisualStyleBackColor = True
        '
        'CheckBox180
        '
        resources.ApplyResources(Me.CheckBox180, "CheckBox180")
        Me.CheckBox180.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox180.Name = "CheckBox180"
        Me.CheckBox180.UseVisualStyleBackColor = True
        '
        'CheckBox181
        '
        resources.ApplyResources(Me.CheckBox181, "CheckBox181")
        Me.CheckBox181.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox181.Name = "CheckBox181"
        Me.CheckBox181.UseVisualStyleBackColor = True
        '
        'CheckBox182
        '
        resources.ApplyResources(Me.CheckBox182, "CheckBox182")
        Me.CheckBox182.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox182.Name = "CheckBox182"
        Me.CheckBox182.UseVisualStyleBackColor = True
        '
        'CheckBox183
        '
        resources.ApplyResources(Me.CheckBox183, "CheckBox183")
        Me.CheckBox183.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox183.Name = "CheckBox183"
        Me.CheckBox183.UseVisualStyleBackColor = True
        '
        'CheckBox184
        '
        resources.ApplyResources(Me.CheckBox184, "CheckBox184")
        Me.CheckBox184.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox184.Name = "CheckBox184"
        Me.CheckBox184.UseVisualStyleBackColor = True
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label205.Name = "Label205"
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.White
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage24.Controls.Add(Me.quesenteouvidos)
        Me.TabPage24.Controls.Add(Me.Label178)
        Me.TabPage24.Controls.Add(Me.senteouvidu)
        Me.TabPage24.Controls.Add(Me.Label179)
        Me.TabPage24.Controls.Add(Me.ComboBox22)
        Me.TabPage24.Controls.Add(Me.Label183)
        Me.TabPage24.Controls.Add(Me.TextBox10)
        Me.TabPage24.Controls.Add(Me.Label156)
        Me.TabPage24.Controls.Add(Me.ComboBox20)
        Me.TabPage24.Controls.Add(Me.Label149)
        Me.TabPage24.Controls.Add(Me.ComboBox18)
        Me.TabPage24.Controls.Add(Me.Label154)
        Me.TabPage24.Controls.Add(Me.ComboBox17)
        Me.TabPage24.Controls.Add(Me.Label155)
        Me.TabPage24.Controls.Add(Me.ComboBox16)
        Me.TabPage24.Controls.Add(Me.Label153)
        Me.TabPage24.Controls.Add(Me.ComboBox15)
        Me.TabPage24.Controls.Add(Me.ComboBox14)
        Me.TabPage24.Controls.Add(Me.Label152)
        Me.TabPage24.Controls.Add(Me.Label151)
        Me.TabPage24.Controls.Add(Me.comosaosonhos)
        Me.TabPage24.Controls.Add(Me.Label211)
        Me.TabPage24.Controls.Add(Me.sonh)
        Me.TabPage24.Controls.Add(Me.Label138)
        Me.TabPage24.Controls.Add(Me.comodorm)
        Me.TabPage24.Controls.Add(Me.dormerapid)
        Me.TabPage24.Controls.Add(Me.Label147)
        Me.TabPage24.Controls.Add(Me.Label148)
        Me.TabPage24.Controls.Add(Me.TextBox6)
        Me.TabPage24.Controls.Add(Me.Label146)
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'quesenteouvidos
        '
        resources.ApplyResources(Me.quesenteouvidos, "quesenteouvidos")
        Me.quesenteouvidos.ForeColor = System.Drawing.Color.Black
        Me.quesenteouvidos.FormattingEnabled = True
        Me.quesenteouvidos.Items.AddRange(New Object() {resources.GetString("quesenteouvidos.Items"), resources.GetString("quesenteouvidos.Items1"), resources.GetString("quesenteouvidos.Items2"), resources.GetString("quesenteouvidos.Items3"), resources.GetString("quesenteouvidos.Items4"), resources.GetString("quesenteouvidos.Items5"), resources.GetString("quesenteouvidos.Items6"), resources.GetString("quesenteouvidos.Items7"), resources.GetString("quesenteouvidos.Items8"), resources.GetString("quesenteouvidos.Items9"), resources.GetString("quesenteouvidos.Items10")})
        Me.quesenteouvidos.Name = "quesenteouvidos"
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label178.Name = "Label178"
        '
        'senteouvidu
        '
        resources.ApplyResources(Me.senteouvidu, "senteouvidu")
        Me.senteouvidu.ForeColor = System.Drawing.Color.Black
        Me.senteouvidu.FormattingEnabled = True
        Me.senteouvidu.Items.AddRange(New Object() {resources.GetString("senteouvidu.Items"), resources.GetString("senteouvidu.Items1")})
        Me.senteouvidu.Name = "senteouvidu"
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label179.Name = "Label179"
        '
        'ComboBox22
        '
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.ForeColor = System.Drawing.Color.Black
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1")})
        Me.ComboBox22.Name = "ComboBox22"
        '
        'Label183
        '
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label183.Name = "Label183"
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label156.Name = "Label156"
        '
        'ComboBox20
        '
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.ForeColor = System.Drawing.Color.Black
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1"), resources.GetString("ComboBox20.Items2"), resources.GetString("ComboBox20.Items3"), resources.GetString("ComboBox20.Items4")})
        Me.ComboBox20.Name = "ComboBox20"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label149.Name = "Label149"
        '
        'ComboBox18
        '
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.ForeColor = System.Drawing.Color.Black
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1")})
        Me.ComboBox18.Name = "ComboBox18"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label154.Name = "Label154"
        '
        'ComboBox17
        '
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.ForeColor = System.Drawing.Color.Black
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1")})
        Me.ComboBox17.Name = "ComboBox17"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label155.Name = "Label155"
        '
        'ComboBox16
        '
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.ForeColor = System.Drawing.Color.Black
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9")})
        Me.ComboBox16.Name = "ComboBox16"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label153.Name = "Label153"
        '
        'ComboBox15
        '
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.ForeColor = System.Drawing.Color.Black
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {resources.GetString("ComboBox15.Items"), resources.GetString("ComboBox15.Items1")})
        Me.ComboBox15.Name = "ComboBox15"
        '
        'ComboBox14
        '
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.ForeColor = System.Drawing.Color.Black
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1")})
        Me.ComboBox14.Name = "ComboBox14"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label152.Name = "Label152"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label151.Name = "Label151"
        '
        'comosaosonhos
        '
        resources.ApplyResources(Me.comosaosonhos, "comosaosonhos")
        Me.comosaosonhos.ForeColor = System.Drawing.Color.Black
        Me.comosaosonhos.FormattingEnabled = True
        Me.comosaosonhos.Items.AddRange(New Object() {resources.GetString("comosaosonhos.Items"), resources.GetString("comosaosonhos.Items1"), resources.GetString("comosaosonhos.Items2"), resources.GetString("comosaosonhos.Items3"), resources.GetString("comosaosonhos.Items4"), resources.GetString("comosaosonhos.Items5"), resources.GetString("comosaosonhos.Items6"), resources.GetString("comosaosonhos.Items7"), resources.GetString("comosaosonhos.Items8"), resources.GetString("comosaosonhos.Items9"), resources.GetString("comosaosonhos.Items10"), resources.GetString("comosaosonhos.Items11"), resources.GetString("comosaosonhos.Items12"), resources.GetString("comosaosonhos.Items13"), resources.GetString("comosaosonhos.Items14"), resources.GetString("comosaosonhos.Items15"), resources.GetString("comosaosonhos.Items16"), resources.GetString("comosaosonhos.Items17"), resources.GetString("comosaosonhos.Items18"), resources.GetString("comosaosonhos.Items19"), resources.GetString("comosaosonhos.Items20"), resources.GetString("comosaosonhos.Items21"), resources.GetString("comosaosonhos.Items22"), resources.GetString("comosaosonhos.Items23"), resources.GetString("comosaosonhos.Items24"), resources.GetString("comosaosonhos.Items25"), resources.GetString("comosaosonhos.Items26"), resources.GetString("comosaosonhos.Items27"), resources.GetString("comosaosonhos.Items28"), resources.GetString("comosaosonhos.Items29"), resources.GetString("comosaosonhos.Items30"), resources.GetString("comosaosonhos.Items31"), resources.GetString("comosaosonhos.Items32"), resources.GetString("comosaosonhos.Items33"), resources.GetString("comosaosonhos.Items34"), resources.GetString("comosaosonhos.Items35"), resources.GetString("comosaosonhos.Items36"), resources.GetString("comosaosonhos.Items37")})
        Me.comosaosonhos.Name = "comosaosonhos"
        '
        'Label211
        '
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label211.Name = "Label211"
        '
        'sonh
        '
        resources.ApplyResources(Me.sonh, "sonh")
        Me.sonh.ForeColor = System.Drawing.Color.Black
        Me.sonh.FormattingEnabled = True
        Me.sonh.Items.AddRange(New Object() {resources.GetString("sonh.Items"), resources.GetString("sonh.Items1")})
        Me.sonh.Name = "sonh"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label138.Name = "Label138"
        '
        'comodorm
        '
        resources.ApplyResources(Me.comodorm, "comodorm")
        Me.comodorm.ForeColor = System.Drawing.Color.Black
        Me.comodorm.FormattingEnabled = True
        Me.comodorm.Items.AddRange(New Object() {resources.GetString("comodorm.Items"), resources.GetString("comodorm.Items1"), resources.GetString("comodorm.Items2"), resources.GetString("comodorm.Items3"), resources.GetString("comodorm.Items4"), resources.GetString("comodorm.Items5"), resources.GetString("comodorm.Items6")})
        Me.comodorm.Name = "comodorm"
        '
        'dormerapid
        '
        resources.ApplyResources(Me.dormerapid, "dormerapid")
        Me.dormerapid.ForeColor = System.Drawing.Color.Black
        Me.dormerapid.FormattingEnabled = True
        Me.dormerapid.Items.AddRange(New Object() {resources.GetString("dormerapid.Items"), resources.GetString("dormerapid.Items1")})
        Me.dormerapid.Name = "dormerapid"
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label147.Name = "Label147"
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label148.Name = "Label148"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label146.Name = "Label146"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage13.Controls.Add(Me.CheckBox207)
        Me.TabPage13.Controls.Add(Me.CheckBox208)
        Me.TabPage13.Controls.Add(Me.CheckBox205)
        Me.TabPage13.Controls.Add(Me.CheckBox206)
        Me.TabPage13.Controls.Add(Me.CheckBox146)
        Me.TabPage13.Controls.Add(Me.CheckBox147)
        Me.TabPage13.Controls.Add(Me.CheckBox148)
        Me.TabPage13.Controls.Add(Me.CheckBox149)
        Me.TabPage13.Controls.Add(Me.CheckBox150)
        Me.TabPage13.Controls.Add(Me.CheckBox151)
        Me.TabPage13.Controls.Add(Me.CheckBox97)
        Me.TabPage13.Controls.Add(Me.CheckBox98)
        Me.TabPage13.Controls.Add(Me.CheckBox92)
        Me.TabPage13.Controls.Add(Me.CheckBox93)
        Me.TabPage13.Controls.Add(Me.CheckBox94)
        Me.TabPage13.Controls.Add(Me.CheckBox95)
        Me.TabPage13.Controls.Add(Me.CheckBox96)
        Me.TabPage13.Controls.Add(Me.Label137)
        Me.TabPage13.Controls.Add(Me.CheckBox101)
        Me.TabPage13.Controls.Add(Me.CheckBox102)
        Me.TabPage13.Controls.Add(Me.CheckBox105)
        Me.TabPage13.Controls.Add(Me.CheckBox100)
        Me.TabPage13.Controls.Add(Me.CheckBox99)
        Me.TabPage13.Controls.Add(Me.CheckBox91)
        Me.TabPage13.Controls.Add(Me.CheckBox89)
        Me.TabPage13.Controls.Add(Me.CheckBox90)
        Me.TabPage13.Controls.Add(Me.CheckBox88)
        Me.TabPage13.Controls.Add(Me.CheckBox87)
        Me.TabPage13.Controls.Add(Me.Label136)
        Me.TabPage13.Controls.Add(Me.sentenosolhos)
        Me.TabPage13.Controls.Add(Me.algoolhos)
        Me.TabPage13.Controls.Add(Me.ComboBox25)
        Me.TabPage13.Controls.Add(Me.Label185)
        Me.TabPage13.Controls.Add(Me.Label189)
        Me.TabPage13.Controls.Add(Me.Label184)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'CheckBox207
        '
        resources.ApplyResources(Me.CheckBox207, "CheckBox207")
        Me.CheckBox207.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox207.Name = "CheckBox207"
        Me.CheckBox207.UseVisualStyleBackColor = True
        '
        'CheckBox208
        '
        resources.ApplyResources(Me.CheckBox208, "CheckBox208")
        Me.CheckBox208.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox208.Name = "CheckBox208"
        Me.CheckBox208.UseVisualStyleBackColor = True
        '
        'CheckBox205
        '
        resources.ApplyResources(Me.CheckBox205, "CheckBox205")
        Me.CheckBox205.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox205.Name = "CheckBox205"
        Me.CheckBox205.UseVisualStyleBackColor = True
        '
        'CheckBox206
        '
        resources.ApplyResources(Me.CheckBox206, "CheckBox206")
        Me.CheckBox206.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox206.Name = "CheckBox206"
        Me.CheckBox206.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        resources.ApplyResources(Me.CheckBox146, "CheckBox146")
        Me.CheckBox146.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        resources.ApplyResources(Me.CheckBox147, "CheckBox147")
        Me.CheckBox147.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'CheckBox148
        '
        resources.ApplyResources(Me.CheckBox148, "CheckBox148")
        Me.CheckBox148.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox148.Name = "CheckBox148"
        Me.CheckBox148.UseVisualStyleBackColor = True
        '
        'CheckBox149
        '
        resources.ApplyResources(Me.CheckBox149, "CheckBox149")
        Me.CheckBox149.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox149.Name = "CheckBox149"
        Me.CheckBox149.UseVisualStyleBackColor = True
        '
        'CheckBox150
        '
        resources.ApplyResources(Me.CheckBox150, "CheckBox150")
        Me.CheckBox150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox150.Name = "CheckBox150"
        Me.CheckBox150.UseVisualStyleBackColor = True
        '
        'CheckBox151
        '
        resources.ApplyResources(Me.CheckBox151, "CheckBox151")
        Me.CheckBox151.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox151.Name = "CheckBox151"
        Me.CheckBox151.UseVisualStyleBackColor = True
        '
        'CheckBox97
        '
        resources.ApplyResources(Me.CheckBox97, "CheckBox97")
        Me.CheckBox97.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.UseVisualStyleBackColor = True
        '
        'CheckBox98
        '
        resources.ApplyResources(Me.CheckBox98, "CheckBox98")
        Me.CheckBox98.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.UseVisualStyleBackColor = True
        '
        'CheckBox92
        '
        resources.ApplyResources(Me.CheckBox92, "CheckBox92")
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
        Me.CheckBox95.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.UseVisualStyleBackColor = True
        '
        'CheckBox96
        '
        resources.ApplyResources(Me.CheckBox96, "CheckBox96")
        Me.CheckBox96.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.UseVisualStyleBackColor = True
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label137.Name = "Label137"
        '
        'CheckBox101
        '
        resources.ApplyResources(Me.CheckBox101, "CheckBox101")
        Me.CheckBox101.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.UseVisualStyleBackColor = True
        '
        'CheckBox102
        '
        resources.ApplyResources(Me.CheckBox102, "CheckBox102")
        Me.CheckBox102.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.UseVisualStyleBackColor = True
        '
        'CheckBox105
        '
        resources.ApplyResources(Me.CheckBox105, "CheckBox105")
        Me.CheckBox105.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.UseVisualStyleBackColor = True
        '
        'CheckBox100
        '
        resources.ApplyResources(Me.CheckBox100, "CheckBox100")
        Me.CheckBox100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.UseVisualStyleBackColor = True
        '
        'CheckBox99
        '
        resources.ApplyResources(Me.CheckBox99, "CheckBox99")
        Me.CheckBox99.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.UseVisualStyleBackColor = True
        '
        'CheckBox91
        '
        resources.ApplyResources(Me.CheckBox91, "CheckBox91")
        Me.CheckBox91.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.UseVisualStyleBackColor = True
        '
        'CheckBox89
        '
        resources.ApplyResources(Me.CheckBox89, "CheckBox89")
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
        'CheckBox88
        '
        resources.ApplyResources(Me.CheckBox88, "CheckBox88")
        Me.CheckBox88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.UseVisualStyleBackColor = True
        '
        'CheckBox87
        '
        resources.ApplyResources(Me.CheckBox87, "CheckBox87")
        Me.CheckBox87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.UseVisualStyleBackColor = True
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label136.Name = "Label136"
        '
        'sentenosolhos
        '
        Me.sentenosolhos.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.sentenosolhos, "sentenosolhos")
        Me.sentenosolhos.ForeColor = System.Drawing.Color.Black
        Me.sentenosolhos.FormattingEnabled = True
        Me.sentenosolhos.Items.AddRange(New Object() {resources.GetString("sentenosolhos.Items")})
        Me.sentenosolhos.Name = "sentenosolhos"
        '
        'algoolhos
        '
        resources.ApplyResources(Me.algoolhos, "algoolhos")
        Me.algoolhos.ForeColor = System.Drawing.Color.Black
        Me.algoolhos.FormattingEnabled = True
        Me.algoolhos.Items.AddRange(New Object() {resources.GetString("algoolhos.Items"), resources.GetString("algoolhos.Items1")})
        Me.algoolhos.Name = "algoolhos"
        '
        'ComboBox25
        '
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.ForeColor = System.Drawing.Color.Black
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1")})
        Me.ComboBox25.Name = "ComboBox25"
        '
        'Label185
        '
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label185.Name = "Label185"
        '
        'Label189
        '
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label189.Name = "Label189"
        '
        'Label184
        '
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label184.Name = "Label184"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage15.Controls.Add(Me.CheckBox249)
        Me.TabPage15.Controls.Add(Me.CheckBox211)
        Me.TabPage15.Controls.Add(Me.CheckBox225)
        Me.TabPage15.Controls.Add(Me.CheckBox224)
        Me.TabPage15.Controls.Add(Me.CheckBox223)
        Me.TabPage15.Controls.Add(Me.CheckBox218)
        Me.TabPage15.Controls.Add(Me.CheckBox219)
        Me.TabPage15.Controls.Add(Me.CheckBox220)
        Me.TabPage15.Controls.Add(Me.CheckBox221)
        Me.TabPage15.Controls.Add(Me.TextBox2)
        Me.TabPage15.Controls.Add(Me.Label122)
        Me.TabPage15.Controls.Add(Me.CheckBox215)
        Me.TabPage15.Controls.Add(Me.CheckBox113)
        Me.TabPage15.Controls.Add(Me.CheckBox209)
        Me.TabPage15.Controls.Add(Me.CheckBox210)
        Me.TabPage15.Controls.Add(Me.CheckBox212)
        Me.TabPage15.Controls.Add(Me.CheckBox213)
        Me.TabPage15.Controls.Add(Me.CheckBox214)
        Me.TabPage15.Controls.Add(Me.CheckBox130)
        Me.TabPage15.Controls.Add(Me.CheckBox132)
        Me.TabPage15.Controls.Add(Me.CheckBox133)
        Me.TabPage15.Controls.Add(Me.CheckBox135)
        Me.TabPage15.Controls.Add(Me.CheckBox136)
        Me.TabPage15.Controls.Add(Me.CheckBox137)
        Me.TabPage15.Controls.Add(Me.Label142)
        Me.TabPage15.Controls.Add(Me.CheckBox122)
        Me.TabPage15.Controls.Add(Me.CheckBox123)
        Me.TabPage15.Controls.Add(Me.CheckBox124)
        Me.TabPage15.Controls.Add(Me.CheckBox125)
        Me.TabPage15.Controls.Add(Me.CheckBox126)
        Me.TabPage15.Controls.Add(Me.CheckBox127)
        Me.TabPage15.Controls.Add(Me.CheckBox128)
        Me.TabPage15.Controls.Add(Me.CheckBox129)
        Me.TabPage15.Controls.Add(Me.Label141)
        Me.TabPage15.Controls.Add(Me.CheckBox106)
        Me.TabPage15.Controls.Add(Me.CheckBox107)
        Me.TabPage15.Controls.Add(Me.CheckBox108)
        Me.TabPage15.Controls.Add(Me.CheckBox109)
        Me.TabPage15.Controls.Add(Me.CheckBox110)
        Me.TabPage15.Controls.Add(Me.CheckBox111)
        Me.TabPage15.Controls.Add(Me.Label139)
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'CheckBox249
        '
        resources.ApplyResources(Me.CheckBox249, "CheckBox249")
        Me.CheckBox249.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.UseVisualStyleBackColor = True
        '
        'CheckBox211
        '
        resources.ApplyResources(Me.CheckBox211, "CheckBox211")
        Me.CheckBox211.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'CheckBox225
        '
        resources.ApplyResources(Me.CheckBox225, "CheckBox225")
        Me.CheckBox225.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox225.Name = "CheckBox225"
        Me.CheckBox225.UseVisualStyleBackColor = True
        '
        'CheckBox224
        '
        resources.ApplyResources(Me.CheckBox224, "CheckBox224")
        Me.CheckBox224.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox224.Name = "CheckBox224"
        Me.CheckBox224.UseVisualStyleBackColor = True
        '
        'CheckBox223
        '
        resources.ApplyResources(Me.CheckBox223, "CheckBox223")
        Me.CheckBox223.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox223.Name = "CheckBox223"
        Me.CheckBox223.UseVisualStyleBackColor = True
        '
        'CheckBox218
        '
        resources.ApplyResources(Me.CheckBox218, "CheckBox218")
        Me.CheckBox218.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox218.Name = "CheckBox218"
        Me.CheckBox218.UseVisualStyleBackColor = True
        '
        'CheckBox219
        '
        resources.ApplyResources(Me.CheckBox219, "CheckBox219")
        Me.CheckBox219.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox219.Name = "CheckBox219"
        Me.CheckBox219.UseVisualStyleBackColor = True
        '
        'CheckBox220
        '
        resources.ApplyResources(Me.CheckBox220, "CheckBox220")
        Me.CheckBox220.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox220.Name = "CheckBox220"
        Me.CheckBox220.UseVisualStyleBackColor = True
        '
        'CheckBox221
        '
        resources.ApplyResources(Me.CheckBox221, "CheckBox221")
        Me.CheckBox221.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox221.Name = "CheckBox221"
        Me.CheckBox221.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label122.Name = "Label122"
        '
        'CheckBox215
        '
        resources.ApplyResources(Me.CheckBox215, "CheckBox215")
        Me.CheckBox215.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        resources.ApplyResources(Me.CheckBox113, "CheckBox113")
        Me.CheckBox113.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.UseVisualStyleBackColor = True
        '
        'CheckBox209
        '
        resources.ApplyResources(Me.CheckBox209, "CheckBox209")
        Me.CheckBox209.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox209.Name = "CheckBox209"
        Me.CheckBox209.UseVisualStyleBackColor = True
        '
        'CheckBox210
        '
        resources.ApplyResources(Me.CheckBox210, "CheckBox210")
        Me.CheckBox210.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox210.Name = "CheckBox210"
        Me.CheckBox210.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        resources.ApplyResources(Me.CheckBox212, "CheckBox212")
        Me.CheckBox212.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.UseVisualStyleBackColor = True
        '
        'CheckBox213
        '
        resources.ApplyResources(Me.CheckBox213, "CheckBox213")
        Me.CheckBox213.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox213.Name = "CheckBox213"
        Me.CheckBox213.UseVisualStyleBackColor = True
        '
        'CheckBox214
        '
        resources.ApplyResources(Me.CheckBox214, "CheckBox214")
        Me.CheckBox214.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox214.Name = "CheckBox214"
        Me.CheckBox214.UseVisualStyleBackColor = True
        '
        'CheckBox130
        '
        resources.ApplyResources(Me.CheckBox130, "CheckBox130")
        Me.CheckBox130.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'CheckBox132
        '
        resources.ApplyResources(Me.CheckBox132, "CheckBox132")
        Me.CheckBox132.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox132.Name = "CheckBox132"
        Me.CheckBox132.UseVisualStyleBackColor = True
        '
        'CheckBox133
        '
        resources.ApplyResources(Me.CheckBox133, "CheckBox133")
        Me.CheckBox133.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox133.Name = "CheckBox133"
        Me.CheckBox133.UseVisualStyleBackColor = True
        '
        'CheckBox135
        '
        resources.ApplyResources(Me.CheckBox135, "CheckBox135")
        Me.CheckBox135.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox135.Name = "CheckBox135"
        Me.CheckBox135.UseVisualStyleBackColor = True
        '
        'CheckBox136
        '
        resources.ApplyResources(Me.CheckBox136, "CheckBox136")
        Me.CheckBox136.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox136.Name = "CheckBox136"
        Me.CheckBox136.UseVisualStyleBackColor = True
        '
        'CheckBox137
        '
        resources.ApplyResources(Me.CheckBox137, "CheckBox137")
        Me.CheckBox137.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox137.Name = "CheckBox137"
        Me.CheckBox137.UseVisualStyleBackColor = True
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label142.Name = "Label142"
        '
        'CheckBox122
        '
        resources.ApplyResources(Me.CheckBox122, "CheckBox122")
        Me.CheckBox122.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.UseVisualStyleBackColor = True
        '
        'CheckBox123
        '
        resources.ApplyResources(Me.CheckBox123, "CheckBox123")
        Me.CheckBox123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.UseVisualStyleBackColor = True
        '
        'CheckBox124
        '
        resources.ApplyResources(Me.CheckBox124, "CheckBox124")
        Me.CheckBox124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.UseVisualStyleBackColor = True
        '
        'CheckBox125
        '
        resources.ApplyResources(Me.CheckBox125, "CheckBox125")
        Me.CheckBox125.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.UseVisualStyleBackColor = True
        '
        'CheckBox126
        '
        resources.ApplyResources(Me.CheckBox126, "CheckBox126")
        Me.CheckBox126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.UseVisualStyleBackColor = True
        '
        'CheckBox127
        '
        resources.ApplyResources(Me.CheckBox127, "CheckBox127")
        Me.CheckBox127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.UseVisualStyleBackColor = True
        '
        'CheckBox128
        '
        resources.ApplyResources(Me.CheckBox128, "CheckBox128")
        Me.CheckBox128.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.UseVisualStyleBackColor = True
        '
        'CheckBox129
        '
        resources.ApplyResources(Me.CheckBox129, "CheckBox129")
        Me.CheckBox129.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox129.Name = "CheckBox129"
        Me.CheckBox129.UseVisualStyleBackColor = True
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label141.Name = "Label141"
        '
        'CheckBox106
        '
        resources.ApplyResources(Me.CheckBox106, "CheckBox106")
        Me.CheckBox106.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.UseVisualStyleBackColor = True
        '
        'CheckBox107
        '
        resources.ApplyResources(Me.CheckBox107, "CheckBox107")
        Me.CheckBox107.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.UseVisualStyleBackColor = True
        '
        'CheckBox108
        '
        resources.ApplyResources(Me.CheckBox108, "CheckBox108")
        Me.CheckBox108.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.UseVisualStyleBackColor = True
        '
        'CheckBox109
        '
        resources.ApplyResources(Me.CheckBox109, "CheckBox109")
        Me.CheckBox109.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.UseVisualStyleBackColor = True
        '
        'CheckBox110
        '
        resources.ApplyResources(Me.CheckBox110, "CheckBox110")
        Me.CheckBox110.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.UseVisualStyleBackColor = True
        '
        'CheckBox111
        '
        resources.ApplyResources(Me.CheckBox111, "CheckBox111")
        Me.CheckBox111.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.UseVisualStyleBackColor = True
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label139.Name = "Label139"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage12.Controls.Add(Me.CheckBox251)
        Me.TabPage12.Controls.Add(Me.CheckBox204)
        Me.TabPage12.Controls.Add(Me.ComboBox31)
        Me.TabPage12.Controls.Add(Me.CheckBox244)
        Me.TabPage12.Controls.Add(Me.CheckBox243)
        Me.TabPage12.Controls.Add(Me.Label190)
        Me.TabPage12.Controls.Add(Me.CheckBox242)
        Me.TabPage12.Controls.Add(Me.CheckBox245)
        Me.TabPage12.Controls.Add(Me.Label172)
        Me.TabPage12.Controls.Add(Me.CheckBox236)
        Me.TabPage12.Controls.Add(Me.CheckBox237)
        Me.TabPage12.Controls.Add(Me.CheckBox238)
        Me.TabPage12.Controls.Add(Me.CheckBox239)
        Me.TabPage12.Controls.Add(Me.CheckBox240)
        Me.TabPage12.Controls.Add(Me.CheckBox241)
        Me.TabPage12.Controls.Add(Me.Label171)
        Me.TabPage12.Controls.Add(Me.CheckBox217)
        Me.TabPage12.Controls.Add(Me.CheckBox233)
        Me.TabPage12.Controls.Add(Me.CheckBox234)
        Me.TabPage12.Controls.Add(Me.CheckBox235)
        Me.TabPage12.Controls.Add(Me.CheckBox216)
        Me.TabPage12.Controls.Add(Me.CheckBox229)
        Me.TabPage12.Controls.Add(Me.CheckBox230)
        Me.TabPage12.Controls.Add(Me.CheckBox231)
        Me.TabPage12.Controls.Add(Me.CheckBox232)
        Me.TabPage12.Controls.Add(Me.Label170)
        Me.TabPage12.Controls.Add(Me.CheckBox228)
        Me.TabPage12.Controls.Add(Me.CheckBox131)
        Me.TabPage12.Controls.Add(Me.CheckBox222)
        Me.TabPage12.Controls.Add(Me.CheckBox226)
        Me.TabPage12.Controls.Add(Me.CheckBox227)
        Me.TabPage12.Controls.Add(Me.Label169)
        Me.TabPage12.Controls.Add(Me.TextBox20)
        Me.TabPage12.Controls.Add(Me.Label191)
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'CheckBox251
        '
        resources.ApplyResources(Me.CheckBox251, "CheckBox251")
        Me.CheckBox251.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.UseVisualStyleBackColor = True
        '
        'CheckBox204
        '
        resources.ApplyResources(Me.CheckBox204, "CheckBox204")
        Me.CheckBox204.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.UseVisualStyleBackColor = True
        '
        'ComboBox31
        '
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.ForeColor = System.Drawing.Color.Black
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {resources.GetString("ComboBox31.Items"), resources.GetString("ComboBox31.Items1")})
        Me.ComboBox31.Name = "ComboBox31"
        '
        'CheckBox244
        '
        resources.ApplyResources(Me.CheckBox244, "CheckBox244")
        Me.CheckBox244.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.UseVisualStyleBackColor = True
        '
        'CheckBox243
        '
        resources.ApplyResources(Me.CheckBox243, "CheckBox243")
        Me.CheckBox243.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'Label190
        '
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label190.Name = "Label190"
        '
        'CheckBox242
        '
        resources.ApplyResources(Me.CheckBox242, "CheckBox242")
        Me.CheckBox242.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'CheckBox245
        '
        resources.ApplyResources(Me.CheckBox245, "CheckBox245")
        Me.CheckBox245.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.UseVisualStyleBackColor = True
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label172.Name = "Label172"
        '
        'CheckBox236
        '
        resources.ApplyResources(Me.CheckBox236, "CheckBox236")
        Me.CheckBox236.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox236.Name = "CheckBox236"
        Me.CheckBox236.UseVisualStyleBackColor = True
        '
        'CheckBox237
        '
        resources.ApplyResources(Me.CheckBox237, "CheckBox237")
        Me.CheckBox237.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox237.Name = "CheckBox237"
        Me.CheckBox237.UseVisualStyleBackColor = True
        '
        'CheckBox238
        '
        resources.ApplyResources(Me.CheckBox238, "CheckBox238")
        Me.CheckBox238.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox238.Name = "CheckBox238"
        Me.CheckBox238.UseVisualStyleBackColor = True
        '
        'CheckBox239
        '
        resources.ApplyResources(Me.CheckBox239, "CheckBox239")
        Me.CheckBox239.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox239.Name = "CheckBox239"
        Me.CheckBox239.UseVisualStyleBackColor = True
        '
        'CheckBox240
        '
        resources.ApplyResources(Me.CheckBox240, "CheckBox240")
        Me.CheckBox240.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox240.Name = "CheckBox240"
        Me.CheckBox240.UseVisualStyleBackColor = True
        '
        'CheckBox241
        '
        resources.ApplyResources(Me.CheckBox241, "CheckBox241")
        Me.CheckBox241.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'Label171
        '
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label171.Name = "Label171"
        '
        'CheckBox217
        '
        resources.ApplyResources(Me.CheckBox217, "CheckBox217")
        Me.CheckBox217.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.UseVisualStyleBackColor = True
        '
        'CheckBox233
        '
        resources.ApplyResources(Me.CheckBox233, "CheckBox233")
        Me.CheckBox233.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox233.Name = "CheckBox233"
        Me.CheckBox233.UseVisualStyleBackColor = True
        '
        'CheckBox234
        '
        resources.ApplyResources(Me.CheckBox234, "CheckBox234")
        Me.CheckBox234.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox234.Name = "CheckBox234"
        Me.CheckBox234.UseVisualStyleBackColor = True
        '
        'CheckBox235
        '
        resources.ApplyResources(Me.CheckBox235, "CheckBox235")
        Me.CheckBox235.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox235.Name = "CheckBox235"
        Me.CheckBox235.UseVisualStyleBackColor = True
        '
        'CheckBox216
        '
        resources.ApplyResources(Me.CheckBox216, "CheckBox216")
        Me.CheckBox216.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox229
        '
        resources.ApplyResources(Me.CheckBox229, "CheckBox229")
        Me.CheckBox229.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox229.Name = "CheckBox229"
        Me.CheckBox229.UseVisualStyleBackColor = True
        '
        'CheckBox230
        '
        resources.ApplyResources(Me.CheckBox230, "CheckBox230")
        Me.CheckBox230.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox230.Name = "CheckBox230"
        Me.CheckBox230.UseVisualStyleBackColor = True
        '
        'CheckBox231
        '
        resources.ApplyResources(Me.CheckBox231, "CheckBox231")
        Me.CheckBox231.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox231.Name = "CheckBox231"
        Me.CheckBox231.UseVisualStyleBackColor = True
        '
        'CheckBox232
        '
        resources.ApplyResources(Me.CheckBox232, "CheckBox232")
        Me.CheckBox232.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox232.Name = "CheckBox232"
        Me.CheckBox232.UseVisualStyleBackColor = True
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label170.Name = "Label170"
        '
        'CheckBox228
        '
        resources.ApplyResources(Me.CheckBox228, "CheckBox228")
        Me.CheckBox228.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.UseVisualStyleBackColor = True
        '
        'CheckBox131
        '
        resources.ApplyResources(Me.CheckBox131, "CheckBox131")
        Me.CheckBox131.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.UseVisualStyleBackColor = True
        '
        'CheckBox222
        '
        resources.ApplyResources(Me.CheckBox222, "CheckBox222")
        Me.CheckBox222.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox222.Name = "CheckBox222"
        Me.CheckBox222.UseVisualStyleBackColor = True
        '
        'CheckBox226
        '
        resources.ApplyResources(Me.CheckBox226, "CheckBox226")
        Me.CheckBox226.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox226.Name = "CheckBox226"
        Me.CheckBox226.UseVisualStyleBackColor = True
        '
        'CheckBox227
        '
        resources.ApplyResources(Me.CheckBox227, "CheckBox227")
        Me.CheckBox227.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox227.Name = "CheckBox227"
        Me.CheckBox227.UseVisualStyleBackColor = True
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label169.Name = "Label169"
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        '
        'Label191
        '
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label191.Name = "Label191"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.White
        Me.TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage26.Controls.Add(Me.CloudStartMenuButton2)
        Me.TabPage26.Controls.Add(Me.sintomaspaciente)
        Me.TabPage26.Controls.Add(Me.sintoma)
        Me.TabPage26.Controls.Add(Me.Label182)
        Me.TabPage26.Controls.Add(Me.ComboBox6)
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'CloudStartMenuButton2
        '
        Me.CloudStartMenuButton2.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton2.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton2.ButtonText = "   Apagar item selecionado"
        Me.CloudStartMenuButton2.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ControlOpacity = 255
        Me.CloudStartMenuButton2.CornerRadius = 8
        Me.CloudStartMenuButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton2.DrawHoverOverIcon = False
        resources.ApplyResources(Me.CloudStartMenuButton2, "CloudStartMenuButton2")
        Me.CloudStartMenuButton2.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton2.Icon = CType(resources.GetObject("CloudStartMenuButton2.Icon"), System.Drawing.Bitmap)
        Me.CloudStartMenuButton2.IsAnimated = True
        Me.CloudStartMenuButton2.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton2.Name = "CloudStartMenuButton2"
        Me.CloudStartMenuButton2.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.StartMenuIndex = 0
        Me.CloudStartMenuButton2.TextCentered = True
        Me.CloudStartMenuButton2.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton2.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'sintomaspaciente
        '
        Me.sintomaspaciente.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.sintomaspaciente.BackColor = System.Drawing.Color.White
        Me.sintomaspaciente.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36, Me.ColumnHeader47})
        Me.sintomaspaciente.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.sintomaspaciente, "sintomaspaciente")
        Me.sintomaspaciente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sintomaspaciente.FullRowSelect = True
        Me.sintomaspaciente.GridLines = True
        Me.sintomaspaciente.HideSelection = False
        Me.sintomaspaciente.Name = "sintomaspaciente"
        Me.sintomaspaciente.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.sintomaspaciente.UseCompatibleStateImageBehavior = False
        Me.sintomaspaciente.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader26
        '
        resources.ApplyResources(Me.ColumnHeader26, "ColumnHeader26")
        '
        'ColumnHeader27
        '
        resources.ApplyResources(Me.ColumnHeader27, "ColumnHeader27")
        '
        'ColumnHeader28
        '
        resources.ApplyResources(Me.ColumnHeader28, "ColumnHeader28")
        '
        'ColumnHeader29
        '
        resources.ApplyResources(Me.ColumnHeader29, "ColumnHeader29")
        '
        'ColumnHeader30
        '
        resources.ApplyResources(Me.ColumnHeader30, "ColumnHeader30")
        '
        'ColumnHeader31
        '
        resources.ApplyResources(Me.ColumnHeader31, "ColumnHeader31")
        '
        'ColumnHeader32
        '
        resources.ApplyResources(Me.ColumnHeader32, "ColumnHeader32")
        '
        'ColumnHeader33
        '
        resources.ApplyResources(Me.ColumnHeader33, "ColumnHeader33")
        '
        'ColumnHeader34
        '
        resources.ApplyResources(Me.ColumnHeader34, "ColumnHeader34")
        '
        'ColumnHeader35
        '
        resources.ApplyResources(Me.ColumnHeader35, "ColumnHeader35")
        '
        'ColumnHeader36
        '
        resources.ApplyResources(Me.ColumnHeader36, "ColumnHeader36")
        '
        'ColumnHeader47
        '
        resources.ApplyResources(Me.ColumnHeader47, "ColumnHeader47")
        '
        'sintoma
        '
        Me.sintoma.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.sintoma.BackColor = System.Drawing.Color.White
        Me.sintoma.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader38, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41, Me.ColumnHeader42, Me.ColumnHeader43, Me.ColumnHeader44, Me.ColumnHeader45, Me.ColumnHeader46})
        Me.sintoma.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.sintoma, "sintoma")
        Me.sintoma.ForeColor = System.Drawing.Color.MidnightBlue
        Me.sintoma.FullRowSelect = True
        Me.sintoma.GridLines = True
        Me.sintoma.HideSelection = False
        Me.sintoma.MultiSelect = False
        Me.sintoma.Name = "sintoma"
        Me.sintoma.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.sintoma.UseCompatibleStateImageBehavior = False
        Me.sintoma.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader37
        '
        resources.ApplyResources(Me.ColumnHeader37, "ColumnHeader37")
        '
        'ColumnHeader38
        '
        resources.ApplyResources(Me.ColumnHeader38, "ColumnHeader38")
        '
        'ColumnHeader39
        '
        resources.ApplyResources(Me.ColumnHeader39, "ColumnHeader39")
        '
        'ColumnHeader40
        '
        resources.ApplyResources(Me.ColumnHeader40, "ColumnHeader40")
        '
        'ColumnHeader41
        '
        resources.ApplyResources(Me.ColumnHeader41, "ColumnHeader41")
        '
        'ColumnHeader42
        '
        resources.ApplyResources(Me.ColumnHeader42, "ColumnHeader42")
        '
        'ColumnHeader43
        '
        resources.ApplyResources(Me.ColumnHeader43, "ColumnHeader43")
        '
        'ColumnHeader44
        '
        resources.ApplyResources(Me.ColumnHeader44, "ColumnHeader44")
        '
        'ColumnHeader45
        '
        resources.ApplyResources(Me.ColumnHeader45, "ColumnHeader45")
        '
        'ColumnHeader46
        '
        resources.ApplyResources(Me.ColumnHeader46, "ColumnHeader46")
        '
        'Label182
        '
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label182.Name = "Label182"
        '
        'ComboBox6
        '
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3"), resources.GetString("ComboBox6.Items4"), resources.GetString("ComboBox6.Items5"), resources.GetString("ComboBox6.Items6"), resources.GetString("ComboBox6.Items7"), resources.GetString("ComboBox6.Items8"), resources.GetString("ComboBox6.Items9"), resources.GetString("ComboBox6.Items10"), resources.GetString("ComboBox6.Items11"), resources.GetString("ComboBox6.Items12"), resources.GetString("ComboBox6.Items13"), resources.GetString("ComboBox6.Items14"), resources.GetString("ComboBox6.Items15"), resources.GetString("ComboBox6.Items16"), resources.GetString("ComboBox6.Items17"), resources.GetString("ComboBox6.Items18"), resources.GetString("ComboBox6.Items19"), resources.GetString("ComboBox6.Items20")})
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Sorted = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.PictureBox8)
        Me.TabPage2.Controls.Add(Me.LIN)
        Me.TabPage2.Controls.Add(Me.PictureBox3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'LIN
        '
        resources.ApplyResources(Me.LIN, "LIN")
        Me.LIN.Controls.Add(Me.TabPage18)
        Me.LIN.Controls.Add(Me.TabPage19)
        Me.LIN.Controls.Add(Me.TabPage20)
        Me.LIN.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.LIN.HotTrack = True
        Me.LIN.Name = "LIN"
        Me.LIN.SelectedIndex = 0
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage18.Controls.Add(Me.GroupBox6)
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.Name = "TabPage18"
        Me.ToolTip1.SetToolTip(Me.TabPage18, resources.GetString("TabPage18.ToolTip"))
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CheckBox62)
        Me.GroupBox6.Controls.Add(Me.CheckBox34)
        Me.GroupBox6.Controls.Add(Me.CheckBox35)
        Me.GroupBox6.Controls.Add(Me.CheckBox30)
        Me.GroupBox6.Controls.Add(Me.CheckBox31)
        Me.GroupBox6.Controls.Add(Me.CheckBox32)
        Me.GroupBox6.Controls.Add(Me.CheckBox33)
        Me.GroupBox6.Controls.Add(Me.CheckBox26)
        Me.GroupBox6.Controls.Add(Me.CheckBox27)
        Me.GroupBox6.Controls.Add(Me.CheckBox28)
        Me.GroupBox6.Controls.Add(Me.CheckBox29)
        Me.GroupBox6.Controls.Add(Me.CheckBox22)
        Me.GroupBox6.Controls.Add(Me.CheckBox23)
        Me.GroupBox6.Controls.Add(Me.CheckBox24)
        Me.GroupBox6.Controls.Add(Me.CheckBox25)
        Me.GroupBox6.Controls.Add(Me.CheckBox20)
    End Sub

End Class
