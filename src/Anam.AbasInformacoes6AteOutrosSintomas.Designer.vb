Partial Class Anam
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anam))
        Me.QTabPage19.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage19.Controls.Add(Me.Panel12)
        resources.ApplyResources(Me.QTabPage19, "QTabPage19")
        Me.QTabPage19.Name = "QTabPage19"
        Me.QTabPage19.PersistGuid = New System.Guid("24b82430-3041-43f9-866b-ff59dfb099c6")
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.quesenteouvidos)
        Me.Panel12.Controls.Add(Me.Label178)
        Me.Panel12.Controls.Add(Me.senteouvidu)
        Me.Panel12.Controls.Add(Me.Label179)
        Me.Panel12.Controls.Add(Me.ComboBox22)
        Me.Panel12.Controls.Add(Me.Label183)
        Me.Panel12.Controls.Add(Me.TextBox10)
        Me.Panel12.Controls.Add(Me.Label156)
        Me.Panel12.Controls.Add(Me.ComboBox20)
        Me.Panel12.Controls.Add(Me.Label151)
        Me.Panel12.Controls.Add(Me.ComboBox18)
        Me.Panel12.Controls.Add(Me.Label154)
        Me.Panel12.Controls.Add(Me.ComboBox17)
        Me.Panel12.Controls.Add(Me.Label155)
        Me.Panel12.Controls.Add(Me.ComboBox16)
        Me.Panel12.Controls.Add(Me.Label153)
        Me.Panel12.Controls.Add(Me.ComboBox15)
        Me.Panel12.Controls.Add(Me.ComboBox14)
        Me.Panel12.Controls.Add(Me.Label152)
        Me.Panel12.Controls.Add(Me.Label169)
        Me.Panel12.Controls.Add(Me.comosaosonhos)
        Me.Panel12.Controls.Add(Me.Label211)
        Me.Panel12.Controls.Add(Me.sonh)
        Me.Panel12.Controls.Add(Me.Label170)
        Me.Panel12.Controls.Add(Me.comodorm)
        Me.Panel12.Controls.Add(Me.dormerapid)
        Me.Panel12.Controls.Add(Me.Label171)
        Me.Panel12.Controls.Add(Me.Label172)
        Me.Panel12.Controls.Add(Me.TextBox6)
        Me.Panel12.Controls.Add(Me.Label182)
        resources.ApplyResources(Me.Panel12, "Panel12")
        Me.Panel12.Name = "Panel12"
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
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label151.Name = "Label151"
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
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label169.Name = "Label169"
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
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label170.Name = "Label170"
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
        'Label171
        '
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label171.Name = "Label171"
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label172.Name = "Label172"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label182
        '
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label182.Name = "Label182"
        '
        'QTabPage20
        '
        Me.QTabPage20.ButtonOrder = 6
        Me.QTabPage20.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage20.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage20.Controls.Add(Me.Panel13)
        resources.ApplyResources(Me.QTabPage20, "QTabPage20")
        Me.QTabPage20.Name = "QTabPage20"
        Me.QTabPage20.PersistGuid = New System.Guid("a889753e-f8cb-469d-aea3-54440d3c1d2a")
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.CheckBox207)
        Me.Panel13.Controls.Add(Me.CheckBox208)
        Me.Panel13.Controls.Add(Me.CheckBox205)
        Me.Panel13.Controls.Add(Me.CheckBox206)
        Me.Panel13.Controls.Add(Me.CheckBox146)
        Me.Panel13.Controls.Add(Me.CheckBox147)
        Me.Panel13.Controls.Add(Me.CheckBox148)
        Me.Panel13.Controls.Add(Me.CheckBox149)
        Me.Panel13.Controls.Add(Me.CheckBox150)
        Me.Panel13.Controls.Add(Me.CheckBox151)
        Me.Panel13.Controls.Add(Me.CheckBox124)
        Me.Panel13.Controls.Add(Me.CheckBox125)
        Me.Panel13.Controls.Add(Me.CheckBox126)
        Me.Panel13.Controls.Add(Me.CheckBox127)
        Me.Panel13.Controls.Add(Me.CheckBox128)
        Me.Panel13.Controls.Add(Me.CheckBox129)
        Me.Panel13.Controls.Add(Me.CheckBox130)
        Me.Panel13.Controls.Add(Me.Label184)
        Me.Panel13.Controls.Add(Me.CheckBox131)
        Me.Panel13.Controls.Add(Me.CheckBox132)
        Me.Panel13.Controls.Add(Me.CheckBox133)
        Me.Panel13.Controls.Add(Me.CheckBox135)
        Me.Panel13.Controls.Add(Me.CheckBox136)
        Me.Panel13.Controls.Add(Me.CheckBox137)
        Me.Panel13.Controls.Add(Me.CheckBox204)
        Me.Panel13.Controls.Add(Me.CheckBox209)
        Me.Panel13.Controls.Add(Me.CheckBox210)
        Me.Panel13.Controls.Add(Me.CheckBox211)
        Me.Panel13.Controls.Add(Me.Label185)
        Me.Panel13.Controls.Add(Me.sentenosolhos)
        Me.Panel13.Controls.Add(Me.algoolhos)
        Me.Panel13.Controls.Add(Me.ComboBox25)
        Me.Panel13.Controls.Add(Me.Label189)
        Me.Panel13.Controls.Add(Me.Label190)
        Me.Panel13.Controls.Add(Me.Label191)
        resources.ApplyResources(Me.Panel13, "Panel13")
        Me.Panel13.Name = "Panel13"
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
        'CheckBox130
        '
        resources.ApplyResources(Me.CheckBox130, "CheckBox130")
        Me.CheckBox130.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox130.Name = "CheckBox130"
        Me.CheckBox130.UseVisualStyleBackColor = True
        '
        'Label184
        '
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label184.Name = "Label184"
        '
        'CheckBox131
        '
        resources.ApplyResources(Me.CheckBox131, "CheckBox131")
        Me.CheckBox131.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox131.Name = "CheckBox131"
        Me.CheckBox131.UseVisualStyleBackColor = True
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
        'CheckBox204
        '
        resources.ApplyResources(Me.CheckBox204, "CheckBox204")
        Me.CheckBox204.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox204.Name = "CheckBox204"
        Me.CheckBox204.UseVisualStyleBackColor = True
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
        'CheckBox211
        '
        resources.ApplyResources(Me.CheckBox211, "CheckBox211")
        Me.CheckBox211.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox211.Name = "CheckBox211"
        Me.CheckBox211.UseVisualStyleBackColor = True
        '
        'Label185
        '
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label185.Name = "Label185"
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
        'Label189
        '
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label189.Name = "Label189"
        '
        'Label190
        '
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label190.Name = "Label190"
        '
        'Label191
        '
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label191.Name = "Label191"
        '
        'QTabPage21
        '
        Me.QTabPage21.ButtonOrder = 7
        Me.QTabPage21.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage21.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage21.Controls.Add(Me.Panel14)
        resources.ApplyResources(Me.QTabPage21, "QTabPage21")
        Me.QTabPage21.Name = "QTabPage21"
        Me.QTabPage21.PersistGuid = New System.Guid("663fe7cd-af49-4fc5-9bd7-3c39ab657af9")
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.CheckBox249)
        Me.Panel14.Controls.Add(Me.CheckBox212)
        Me.Panel14.Controls.Add(Me.CheckBox225)
        Me.Panel14.Controls.Add(Me.CheckBox224)
        Me.Panel14.Controls.Add(Me.CheckBox223)
        Me.Panel14.Controls.Add(Me.CheckBox218)
        Me.Panel14.Controls.Add(Me.CheckBox219)
        Me.Panel14.Controls.Add(Me.CheckBox220)
        Me.Panel14.Controls.Add(Me.CheckBox221)
        Me.Panel14.Controls.Add(Me.TextBox2)
        Me.Panel14.Controls.Add(Me.Label235)
        Me.Panel14.Controls.Add(Me.CheckBox215)
        Me.Panel14.Controls.Add(Me.CheckBox213)
        Me.Panel14.Controls.Add(Me.CheckBox214)
        Me.Panel14.Controls.Add(Me.CheckBox216)
        Me.Panel14.Controls.Add(Me.CheckBox217)
        Me.Panel14.Controls.Add(Me.CheckBox222)
        Me.Panel14.Controls.Add(Me.CheckBox226)
        Me.Panel14.Controls.Add(Me.CheckBox227)
        Me.Panel14.Controls.Add(Me.CheckBox228)
        Me.Panel14.Controls.Add(Me.CheckBox229)
        Me.Panel14.Controls.Add(Me.CheckBox230)
        Me.Panel14.Controls.Add(Me.CheckBox231)
        Me.Panel14.Controls.Add(Me.CheckBox232)
        Me.Panel14.Controls.Add(Me.Label236)
        Me.Panel14.Controls.Add(Me.CheckBox233)
        Me.Panel14.Controls.Add(Me.CheckBox234)
        Me.Panel14.Controls.Add(Me.CheckBox235)
        Me.Panel14.Controls.Add(Me.CheckBox236)
        Me.Panel14.Controls.Add(Me.CheckBox237)
        Me.Panel14.Controls.Add(Me.CheckBox238)
        Me.Panel14.Controls.Add(Me.CheckBox239)
        Me.Panel14.Controls.Add(Me.CheckBox240)
        Me.Panel14.Controls.Add(Me.Label237)
        Me.Panel14.Controls.Add(Me.CheckBox241)
        Me.Panel14.Controls.Add(Me.CheckBox242)
        Me.Panel14.Controls.Add(Me.CheckBox243)
        Me.Panel14.Controls.Add(Me.CheckBox244)
        Me.Panel14.Controls.Add(Me.CheckBox245)
        Me.Panel14.Controls.Add(Me.CheckBox251)
        Me.Panel14.Controls.Add(Me.Label238)
        resources.ApplyResources(Me.Panel14, "Panel14")
        Me.Panel14.Name = "Panel14"
        '
        'CheckBox249
        '
        resources.ApplyResources(Me.CheckBox249, "CheckBox249")
        Me.CheckBox249.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox249.Name = "CheckBox249"
        Me.CheckBox249.UseVisualStyleBackColor = True
        '
        'CheckBox212
        '
        resources.ApplyResources(Me.CheckBox212, "CheckBox212")
        Me.CheckBox212.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox212.Name = "CheckBox212"
        Me.CheckBox212.UseVisualStyleBackColor = True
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
        'Label235
        '
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label235.Name = "Label235"
        '
        'CheckBox215
        '
        resources.ApplyResources(Me.CheckBox215, "CheckBox215")
        Me.CheckBox215.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox215.Name = "CheckBox215"
        Me.CheckBox215.UseVisualStyleBackColor = True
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
        'CheckBox216
        '
        resources.ApplyResources(Me.CheckBox216, "CheckBox216")
        Me.CheckBox216.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox216.Name = "CheckBox216"
        Me.CheckBox216.UseVisualStyleBackColor = True
        '
        'CheckBox217
        '
        resources.ApplyResources(Me.CheckBox217, "CheckBox217")
        Me.CheckBox217.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox217.Name = "CheckBox217"
        Me.CheckBox217.UseVisualStyleBackColor = True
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
        'CheckBox228
        '
        resources.ApplyResources(Me.CheckBox228, "CheckBox228")
        Me.CheckBox228.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox228.Name = "CheckBox228"
        Me.CheckBox228.UseVisualStyleBackColor = True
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
        'Label236
        '
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label236.Name = "Label236"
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
        'Label237
        '
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label237.Name = "Label237"
        '
        'CheckBox241
        '
        resources.ApplyResources(Me.CheckBox241, "CheckBox241")
        Me.CheckBox241.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox241.Name = "CheckBox241"
        Me.CheckBox241.UseVisualStyleBackColor = True
        '
        'CheckBox242
        '
        resources.ApplyResources(Me.CheckBox242, "CheckBox242")
        Me.CheckBox242.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox242.Name = "CheckBox242"
        Me.CheckBox242.UseVisualStyleBackColor = True
        '
        'CheckBox243
        '
        resources.ApplyResources(Me.CheckBox243, "CheckBox243")
        Me.CheckBox243.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox243.Name = "CheckBox243"
        Me.CheckBox243.UseVisualStyleBackColor = True
        '
        'CheckBox244
        '
        resources.ApplyResources(Me.CheckBox244, "CheckBox244")
        Me.CheckBox244.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox244.Name = "CheckBox244"
        Me.CheckBox244.UseVisualStyleBackColor = True
        '
        'CheckBox245
        '
        resources.ApplyResources(Me.CheckBox245, "CheckBox245")
        Me.CheckBox245.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox245.Name = "CheckBox245"
        Me.CheckBox245.UseVisualStyleBackColor = True
        '
        'CheckBox251
        '
        resources.ApplyResources(Me.CheckBox251, "CheckBox251")
        Me.CheckBox251.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox251.Name = "CheckBox251"
        Me.CheckBox251.UseVisualStyleBackColor = True
        '
        'Label238
        '
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label238.Name = "Label238"
        '
        'QTabPage22
        '
        Me.QTabPage22.ButtonOrder = 8
        Me.QTabPage22.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage22.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage22.Controls.Add(Me.Panel15)
        resources.ApplyResources(Me.QTabPage22, "QTabPage22")
        Me.QTabPage22.Name = "QTabPage22"
        Me.QTabPage22.PersistGuid = New System.Guid("b2cdb58b-2c33-44bd-8b66-f0b5748c532c")
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.CheckBox258)
        Me.Panel15.Controls.Add(Me.CheckBox259)
        Me.Panel15.Controls.Add(Me.ComboBox31)
        Me.Panel15.Controls.Add(Me.CheckBox260)
        Me.Panel15.Controls.Add(Me.CheckBox261)
        Me.Panel15.Controls.Add(Me.Label239)
        Me.Panel15.Controls.Add(Me.CheckBox262)
        Me.Panel15.Controls.Add(Me.CheckBox263)
        Me.Panel15.Controls.Add(Me.Label240)
        Me.Panel15.Controls.Add(Me.CheckBox264)
        Me.Panel15.Controls.Add(Me.CheckBox265)
        Me.Panel15.Controls.Add(Me.CheckBox266)
        Me.Panel15.Controls.Add(Me.CheckBox267)
        Me.Panel15.Controls.Add(Me.CheckBox268)
        Me.Panel15.Controls.Add(Me.CheckBox269)
        Me.Panel15.Controls.Add(Me.Label241)
        Me.Panel15.Controls.Add(Me.CheckBox270)
        Me.Panel15.Controls.Add(Me.CheckBox271)
        Me.Panel15.Controls.Add(Me.CheckBox272)
        Me.Panel15.Controls.Add(Me.CheckBox273)
        Me.Panel15.Controls.Add(Me.CheckBox274)
        Me.Panel15.Controls.Add(Me.CheckBox275)
        Me.Panel15.Controls.Add(Me.CheckBox276)
        Me.Panel15.Controls.Add(Me.CheckBox277)
        Me.Panel15.Controls.Add(Me.CheckBox278)
        Me.Panel15.Controls.Add(Me.Label242)
        Me.Panel15.Controls.Add(Me.CheckBox279)
        Me.Panel15.Controls.Add(Me.CheckBox280)
        Me.Panel15.Controls.Add(Me.CheckBox281)
        Me.Panel15.Controls.Add(Me.CheckBox282)
        Me.Panel15.Controls.Add(Me.CheckBox283)
        Me.Panel15.Controls.Add(Me.Label243)
        Me.Panel15.Controls.Add(Me.TextBox20)
        Me.Panel15.Controls.Add(Me.Label244)
        resources.ApplyResources(Me.Panel15, "Panel15")
        Me.Panel15.Name = "Panel15"
        '
        'CheckBox258
        '
        resources.ApplyResources(Me.CheckBox258, "CheckBox258")
        Me.CheckBox258.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox258.Name = "CheckBox258"
        Me.CheckBox258.UseVisualStyleBackColor = True
        '
        'CheckBox259
        '
        resources.ApplyResources(Me.CheckBox259, "CheckBox259")
        Me.CheckBox259.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox259.Name = "CheckBox259"
        Me.CheckBox259.UseVisualStyleBackColor = True
        '
        'ComboBox31
        '
        resources.ApplyResources(Me.ComboBox31, "ComboBox31")
        Me.ComboBox31.ForeColor = System.Drawing.Color.Black
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {resources.GetString("ComboBox31.Items"), resources.GetString("ComboBox31.Items1")})
        Me.ComboBox31.Name = "ComboBox31"
        '
        'CheckBox260
        '
        resources.ApplyResources(Me.CheckBox260, "CheckBox260")
        Me.CheckBox260.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox260.Name = "CheckBox260"
        Me.CheckBox260.UseVisualStyleBackColor = True
        '
        'CheckBox261
        '
        resources.ApplyResources(Me.CheckBox261, "CheckBox261")
        Me.CheckBox261.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox261.Name = "CheckBox261"
        Me.CheckBox261.UseVisualStyleBackColor = True
        '
        'Label239
        '
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label239.Name = "Label239"
        '
        'CheckBox262
        '
        resources.ApplyResources(Me.CheckBox262, "CheckBox262")
        Me.CheckBox262.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox262.Name = "CheckBox262"
        Me.CheckBox262.UseVisualStyleBackColor = True
        '
        'CheckBox263
        '
        resources.ApplyResources(Me.CheckBox263, "CheckBox263")
        Me.CheckBox263.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox263.Name = "CheckBox263"
        Me.CheckBox263.UseVisualStyleBackColor = True
        '
        'Label240
        '
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label240.Name = "Label240"
        '
        'CheckBox264
        '
        resources.ApplyResources(Me.CheckBox264, "CheckBox264")
        Me.CheckBox264.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox264.Name = "CheckBox264"
        Me.CheckBox264.UseVisualStyleBackColor = True
        '
        'CheckBox265
        '
        resources.ApplyResources(Me.CheckBox265, "CheckBox265")
        Me.CheckBox265.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox265.Name = "CheckBox265"
        Me.CheckBox265.UseVisualStyleBackColor = True
        '
        'CheckBox266
        '
        resources.ApplyResources(Me.CheckBox266, "CheckBox266")
        Me.CheckBox266.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox266.Name = "CheckBox266"
        Me.CheckBox266.UseVisualStyleBackColor = True
        '
        'CheckBox267
        '
        resources.ApplyResources(Me.CheckBox267, "CheckBox267")
        Me.CheckBox267.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox267.Name = "CheckBox267"
        Me.CheckBox267.UseVisualStyleBackColor = True
        '
        'CheckBox268
        '
        resources.ApplyResources(Me.CheckBox268, "CheckBox268")
        Me.CheckBox268.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox268.Name = "CheckBox268"
        Me.CheckBox268.UseVisualStyleBackColor = True
        '
        'CheckBox269
        '
        resources.ApplyResources(Me.CheckBox269, "CheckBox269")
        Me.CheckBox269.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox269.Name = "CheckBox269"
        Me.CheckBox269.UseVisualStyleBackColor = True
        '
        'Label241
        '
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label241.Name = "Label241"
        '
        'CheckBox270
        '
        resources.ApplyResources(Me.CheckBox270, "CheckBox270")
        Me.CheckBox270.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox270.Name = "CheckBox270"
        Me.CheckBox270.UseVisualStyleBackColor = True
        '
        'CheckBox271
        '
        resources.ApplyResources(Me.CheckBox271, "CheckBox271")
        Me.CheckBox271.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox271.Name = "CheckBox271"
        Me.CheckBox271.UseVisualStyleBackColor = True
        '
        'CheckBox272
        '
        resources.ApplyResources(Me.CheckBox272, "CheckBox272")
        Me.CheckBox272.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox272.Name = "CheckBox272"
        Me.CheckBox272.UseVisualStyleBackColor = True
        '
        'CheckBox273
        '
        resources.ApplyResources(Me.CheckBox273, "CheckBox273")
        Me.CheckBox273.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox273.Name = "CheckBox273"
        Me.CheckBox273.UseVisualStyleBackColor = True
        '
        'CheckBox274
        '
        resources.ApplyResources(Me.CheckBox274, "CheckBox274")
        Me.CheckBox274.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox274.Name = "CheckBox274"
        Me.CheckBox274.UseVisualStyleBackColor = True
        '
        'CheckBox275
        '
        resources.ApplyResources(Me.CheckBox275, "CheckBox275")
        Me.CheckBox275.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox275.Name = "CheckBox275"
        Me.CheckBox275.UseVisualStyleBackColor = True
        '
        'CheckBox276
        '
        resources.ApplyResources(Me.CheckBox276, "CheckBox276")
        Me.CheckBox276.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox276.Name = "CheckBox276"
        Me.CheckBox276.UseVisualStyleBackColor = True
        '
        'CheckBox277
        '
        resources.ApplyResources(Me.CheckBox277, "CheckBox277")
        Me.CheckBox277.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox277.Name = "CheckBox277"
        Me.CheckBox277.UseVisualStyleBackColor = True
        '
        'CheckBox278
        '
        resources.ApplyResources(Me.CheckBox278, "CheckBox278")
        Me.CheckBox278.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox278.Name = "CheckBox278"
        Me.CheckBox278.UseVisualStyleBackColor = True
        '
        'Label242
        '
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label242.Name = "Label242"
        '
        'CheckBox279
        '
        resources.ApplyResources(Me.CheckBox279, "CheckBox279")
        Me.CheckBox279.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox279.Name = "CheckBox279"
        Me.CheckBox279.UseVisualStyleBackColor = True
        '
        'CheckBox280
        '
        resources.ApplyResources(Me.CheckBox280, "CheckBox280")
        Me.CheckBox280.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox280.Name = "CheckBox280"
        Me.CheckBox280.UseVisualStyleBackColor = True
        '
        'CheckBox281
        '
        resources.ApplyResources(Me.CheckBox281, "CheckBox281")
        Me.CheckBox281.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox281.Name = "CheckBox281"
        Me.CheckBox281.UseVisualStyleBackColor = True
        '
        'CheckBox282
        '
        resources.ApplyResources(Me.CheckBox282, "CheckBox282")
        Me.CheckBox282.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox282.Name = "CheckBox282"
        Me.CheckBox282.UseVisualStyleBackColor = True
        '
        'CheckBox283
        '
        resources.ApplyResources(Me.CheckBox283, "CheckBox283")
        Me.CheckBox283.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox283.Name = "CheckBox283"
        Me.CheckBox283.UseVisualStyleBackColor = True
        '
        'Label243
        '
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label243.Name = "Label243"
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        '
        'Label244
        '
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label244.Name = "Label244"
        '
        'QTabPage23
        '
        Me.QTabPage23.ButtonOrder = 9
        Me.QTabPage23.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage23.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage23.Controls.Add(Me.Panel16)
        resources.ApplyResources(Me.QTabPage23, "QTabPage23")
        Me.QTabPage23.Name = "QTabPage23"
        Me.QTabPage23.PersistGuid = New System.Guid("da3d19b9-098c-4518-80c7-877519d41af7")
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.CloudStartMenuButton2)
        Me.Panel16.Controls.Add(Me.sintomaspaciente)
        Me.Panel16.Controls.Add(Me.sintoma)
        Me.Panel16.Controls.Add(Me.Label245)
        Me.Panel16.Controls.Add(Me.ComboBox6)
        resources.ApplyResources(Me.Panel16, "Panel16")
        Me.Panel16.Name = "Panel16"
        '
        'CloudStartMenuButton2
        '
        Me.CloudStartMenuButton2.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton2.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton2.ButtonText = "   Apagar item selecionado"
        Me.CloudStartMenuButton2.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton2.CornerRadius = CType(8, Byte)
        Me.CloudStartMenuButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton2.DrawHoverOverIcon = False
        resources.ApplyResources(Me.CloudStartMenuButton2, "CloudStartMenuButton2")
        Me.CloudStartMenuButton2.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton2.Icon = CType(resources.GetObject("CloudStartMenuButton2.Icon"), System.Drawing.Bitmap)
        Me.CloudStartMenuButton2.IsAnimated = True
        Me.CloudStartMenuButton2.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton2.Name = "CloudStartMenuButton2"
        Me.CloudStartMenuButton2.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton2.StartMenuIndex = 0
        Me.CloudStartMenuButton2.TextCentered = True
        Me.CloudStartMenuButton2.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton2.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.AutoSize_TextOnly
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
        'Label245
        '
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label245.Name = "Label245"
        '
        'ComboBox6
        '
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3"), resources.GetString("ComboBox6.Items4"), resources.GetString("ComboBox6.Items5"), resources.GetString("ComboBox6.Items6"), resources.GetString("ComboBox6.Items7"), resources.GetString("ComboBox6.Items8"), resources.GetString("ComboBox6.Items9"), resources.GetString("ComboBox6.Items10"), resources.GetString("ComboBox6.Items11"), resources.GetString("ComboBox6.Items12"), resources.GetString("ComboBox6.Items13"), resources.GetString("ComboBox6.Items14"), resources.GetString("ComboBox6.Items15"), resources.GetString("ComboBox6.Items16"), resources.GetString("ComboBox6.Items17"), resources.GetString("ComboBox6.Items18"), resources.GetString("ComboBox6.Items19"), resources.GetString("ComboBox6.Items20")})
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Sorted = True
        '
        'QTabPage2
        '
        Me.QTabPage2.ButtonOrder = 1
        Me.QTabPage2.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage2.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage2.Controls.Add(Me.LIN)
        Me.QTabPage2.Controls.Add(Me.fundu1)
        resources.ApplyResources(Me.QTabPage2, "QTabPage2")
        Me.QTabPage2.Name = "QTabPage2"
        Me.QTabPage2.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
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
        'fundu1
        '
        Me.fundu1.Controls.Add(Me.PictureBox8)
        Me.fundu1.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.fundu1, "fundu1")
        Me.fundu1.Name = "fundu1"
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'QTabPage3
        '
        Me.QTabPage3.ButtonOrder = 2
        Me.QTabPage3.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.Controls.Add(Me.fundu2)
        resources.ApplyResources(Me.QTabPage3, "QTabPage3")
        Me.QTabPage3.Name = "QTabPage3"
        Me.QTabPage3.PersistGuid = New System.Guid("2470f6b5-750e-47db-8f8a-2bf39b1e0603")
        '
        'fundu2
        '
        Me.fundu2.Controls.Add(Me.CheckBox1)
        Me.fundu2.Controls.Add(Me.CheckBox2)
        Me.fundu2.Controls.Add(Me.CheckBox5)
        Me.fundu2.Controls.Add(Me.CheckBox6)
    End Sub

End Class
