Partial Class Anam
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anam))
        '
        'CheckBox170
        '
        Me.CheckBox170.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox170.Name = "CheckBox170"
        Me.CheckBox170.UseVisualStyleBackColor = True
        '
        'CheckBox171
        '
        resources.ApplyResources(Me.CheckBox171, "CheckBox171")
        Me.CheckBox171.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox171.Name = "CheckBox171"
        Me.CheckBox171.UseVisualStyleBackColor = True
        '
        'CheckBox172
        '
        resources.ApplyResources(Me.CheckBox172, "CheckBox172")
        Me.CheckBox172.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox172.Name = "CheckBox172"
        Me.CheckBox172.UseVisualStyleBackColor = True
        '
        'CheckBox173
        '
        resources.ApplyResources(Me.CheckBox173, "CheckBox173")
        Me.CheckBox173.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox173.Name = "CheckBox173"
        Me.CheckBox173.UseVisualStyleBackColor = True
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label165.Name = "Label165"
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label166.Name = "Label166"
        '
        'TableLayoutPanel112
        '
        Me.TableLayoutPanel112.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel112, "TableLayoutPanel112")
        Me.TableLayoutPanel112.Controls.Add(Me.RadioButton197, 1, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.RadioButton198, 2, 0)
        Me.TableLayoutPanel112.Controls.Add(Me.Label167, 0, 0)
        Me.TableLayoutPanel112.Name = "TableLayoutPanel112"
        '
        'RadioButton197
        '
        resources.ApplyResources(Me.RadioButton197, "RadioButton197")
        Me.RadioButton197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton197.Name = "RadioButton197"
        Me.RadioButton197.UseVisualStyleBackColor = True
        '
        'RadioButton198
        '
        resources.ApplyResources(Me.RadioButton198, "RadioButton198")
        Me.RadioButton198.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton198.Name = "RadioButton198"
        Me.RadioButton198.UseVisualStyleBackColor = True
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label167.Name = "Label167"
        '
        'TableLayoutPanel113
        '
        Me.TableLayoutPanel113.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel113, "TableLayoutPanel113")
        Me.TableLayoutPanel113.Controls.Add(Me.RadioButton199, 1, 0)
        Me.TableLayoutPanel113.Controls.Add(Me.RadioButton200, 2, 0)
        Me.TableLayoutPanel113.Controls.Add(Me.Label168, 0, 0)
        Me.TableLayoutPanel113.Name = "TableLayoutPanel113"
        '
        'RadioButton199
        '
        resources.ApplyResources(Me.RadioButton199, "RadioButton199")
        Me.RadioButton199.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton199.Name = "RadioButton199"
        Me.RadioButton199.UseVisualStyleBackColor = True
        '
        'RadioButton200
        '
        resources.ApplyResources(Me.RadioButton200, "RadioButton200")
        Me.RadioButton200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton200.Name = "RadioButton200"
        Me.RadioButton200.UseVisualStyleBackColor = True
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label168.Name = "Label168"
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'unir
        '
        resources.ApplyResources(Me.unir, "unir")
        Me.unir.Name = "unir"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        resources.ApplyResources(Me.PrintPreviewDialog1, "PrintPreviewDialog1")
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        '
        'QRibbonCaption1
        '
        Me.QRibbonCaption1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.TopStretch
        Me.QRibbonCaption1.CaptionFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QRibbonCaption1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeMarkupText1)
        resources.ApplyResources(Me.QRibbonCaption1, "QRibbonCaption1")
        Me.QRibbonCaption1.Name = "QRibbonCaption1"
        '
        'QCompositeMarkupText1
        '
        Me.QCompositeMarkupText1.ItemName = ""
        resources.ApplyResources(Me.QCompositeMarkupText1, "QCompositeMarkupText1")
        '
        'tabe1
        '
        Me.tabe1.ActiveTabPage = Me.QTabPage1
        Me.tabe1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.tabe1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.tabe1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.tabe1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.tabe1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.tabe1.Controls.Add(Me.QTabPage1)
        Me.tabe1.Controls.Add(Me.QTabPage2)
        Me.tabe1.Controls.Add(Me.QTabPage3)
        Me.tabe1.Controls.Add(Me.QTabPage4)
        Me.tabe1.Controls.Add(Me.QTabPage5)
        Me.tabe1.Controls.Add(Me.QTabPage6)
        Me.tabe1.Controls.Add(Me.QTabPage7)
        resources.ApplyResources(Me.tabe1, "tabe1")
        Me.tabe1.Name = "tabe1"
        Me.tabe1.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.tabe1.TabStripBottomConfiguration.ButtonConfiguration.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabe1.TabStripBottomConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(true, false, false, true)
        Me.tabe1.TabStripRightConfiguration.ButtonConfiguration.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabe1.TabStripRightConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(true, false, false, true)
        Me.tabe1.TabStripTopConfiguration.ButtonAreaMargin = New Qios.DevSuite.Components.QMargin(0, 5, 15, 0)
        Me.tabe1.TabStripTopConfiguration.ButtonSpacing = -7
        Me.tabe1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(true, false, false, true)
        Me.tabe1.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.UseActiveTabWithFixedTabWidth
        Me.tabe1.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage1
        '
        Me.QTabPage1.ButtonOrder = 0
        Me.QTabPage1.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.Controls.Add(Me.fundu)
        resources.ApplyResources(Me.QTabPage1, "QTabPage1")
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        '
        'fundu
        '
        Me.fundu.Controls.Add(Me.Tabe2)
        resources.ApplyResources(Me.fundu, "fundu")
        Me.fundu.Name = "fundu"
        '
        'Tabe2
        '
        Me.Tabe2.ActiveTabPage = Me.QTabPage14
        Me.Tabe2.ColorScheme.CurrentTheme = "LunaBlue"
        Me.Tabe2.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.Tabe2.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.Tabe2.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.Tabe2.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.Tabe2.Controls.Add(Me.QTabPage14)
        Me.Tabe2.Controls.Add(Me.QTabPage15)
        Me.Tabe2.Controls.Add(Me.QTabPage16)
        Me.Tabe2.Controls.Add(Me.QTabPage17)
        Me.Tabe2.Controls.Add(Me.QTabPage18)
        Me.Tabe2.Controls.Add(Me.QTabPage19)
        Me.Tabe2.Controls.Add(Me.QTabPage20)
        Me.Tabe2.Controls.Add(Me.QTabPage21)
        Me.Tabe2.Controls.Add(Me.QTabPage22)
        Me.Tabe2.Controls.Add(Me.QTabPage23)
        resources.ApplyResources(Me.Tabe2, "Tabe2")
        Me.Tabe2.Name = "Tabe2"
        Me.Tabe2.PersistGuid = New System.Guid("c19bf7b6-1396-4bad-ac62-1c64c1707deb")
        Me.Tabe2.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(true, false, false, true)
        Me.Tabe2.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.UseActiveTabWithFixedTabWidth
        Me.Tabe2.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage14
        '
        Me.QTabPage14.ButtonOrder = 0
        Me.QTabPage14.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage14.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage14.Controls.Add(Me.Panel7)
        resources.ApplyResources(Me.QTabPage14, "QTabPage14")
        Me.QTabPage14.Name = "QTabPage14"
        Me.QTabPage14.PersistGuid = New System.Guid("99193eeb-bcb3-4452-bdee-dcd3e5b941ef")
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label247)
        Me.Panel7.Controls.Add(Me.RichTextBox2)
        Me.Panel7.Controls.Add(Me.Label187)
        Me.Panel7.Controls.Add(Me.GroupBox21)
        Me.Panel7.Controls.Add(Me.RichTextBox3)
        Me.Panel7.Controls.Add(Me.Label141)
        Me.Panel7.Controls.Add(Me.RichTextBox1)
        Me.Panel7.Controls.Add(Me.Label142)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'RichTextBox2
        '
        resources.ApplyResources(Me.RichTextBox2, "RichTextBox2")
        Me.RichTextBox2.Name = "RichTextBox2"
        '
        'Label187
        '
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label187.Name = "Label187"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label192)
        Me.GroupBox21.Controls.Add(Me.escala)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'Label192
        '
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label192.Name = "Label192"
        '
        'escala
        '
        Me.escala.BackColor = System.Drawing.Color.White
        Me.escala.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.escala, "escala")
        Me.escala.LargeChange = 10
        Me.escala.Name = "escala"
        '
        'RichTextBox3
        '
        resources.ApplyResources(Me.RichTextBox3, "RichTextBox3")
        Me.RichTextBox3.Name = "RichTextBox3"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label141.Name = "Label141"
        '
        'RichTextBox1
        '
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label142.Name = "Label142"
        '
        'QTabPage15
        '
        Me.QTabPage15.ButtonOrder = 1
        Me.QTabPage15.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage15.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage15.Controls.Add(Me.Panel8)
        resources.ApplyResources(Me.QTabPage15, "QTabPage15")
        Me.QTabPage15.Name = "QTabPage15"
        Me.QTabPage15.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label246)
        Me.Panel8.Controls.Add(Me.lesa)
        Me.Panel8.Controls.Add(Me.Label174)
        Me.Panel8.Controls.Add(Me.funca)
        Me.Panel8.Controls.Add(Me.Label173)
        Me.Panel8.Controls.Add(Me.humo)
        Me.Panel8.Controls.Add(Me.Label158)
        Me.Panel8.Controls.Add(Me.afetafun)
        Me.Panel8.Controls.Add(Me.ComboBox8)
        Me.Panel8.Controls.Add(Me.afetahumor)
        Me.Panel8.Controls.Add(Me.Label143)
        Me.Panel8.Controls.Add(Me.ComboBox21)
        Me.Panel8.Controls.Add(Me.Label150)
        Me.Panel8.Controls.Add(Me.ComboBox19)
        Me.Panel8.Controls.Add(Me.Label145)
        Me.Panel8.Controls.Add(Me.ComboBox5)
        Me.Panel8.Controls.Add(Me.Label195)
        Me.Panel8.Controls.Add(Me.Label157)
        Me.Panel8.Controls.Add(Me.Label193)
        Me.Panel8.Controls.Add(Me.ComboBox2)
        Me.Panel8.Controls.Add(Me.Label194)
        Me.Panel8.Controls.Add(Me.Label200)
        Me.Panel8.Controls.Add(Me.houvele)
        Me.Panel8.Controls.Add(Me.ComboBox13)
        Me.Panel8.Controls.Add(Me.ComboBox12)
        Me.Panel8.Controls.Add(Me.Label199)
        Me.Panel8.Controls.Add(Me.estadodegeneracao)
        Me.Panel8.Controls.Add(Me.ComboBox4)
        Me.Panel8.Controls.Add(Me.Label144)
        Me.Panel8.Controls.Add(Me.ComboBox3)
        Me.Panel8.Controls.Add(Me.Label146)
        Me.Panel8.Controls.Add(Me.Label198)
        Me.Panel8.Controls.Add(Me.emoco)
        Me.Panel8.Controls.Add(Me.Label201)
        Me.Panel8.Controls.Add(Me.Label196)
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.Name = "Panel8"
        '
        'lesa
        '
        Me.lesa.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.lesa, "lesa")
        Me.lesa.ForeColor = System.Drawing.Color.Black
        Me.lesa.FormattingEnabled = True
        Me.lesa.Items.AddRange(New Object() {resources.GetString("lesa.Items"), resources.GetString("lesa.Items1")})
        Me.lesa.Name = "lesa"
        '
        'Label174
        '
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label174.Name = "Label174"
        '
        'funca
        '
        Me.funca.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.funca, "funca")
        Me.funca.ForeColor = System.Drawing.Color.Black
        Me.funca.FormattingEnabled = True
        Me.funca.Items.AddRange(New Object() {resources.GetString("funca.Items"), resources.GetString("funca.Items1")})
        Me.funca.Name = "funca"
        '
        'Label173
        '
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label173.Name = "Label173"
        '
        'humo
        '
        Me.humo.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.humo, "humo")
        Me.humo.ForeColor = System.Drawing.Color.Black
        Me.humo.FormattingEnabled = True
        Me.humo.Items.AddRange(New Object() {resources.GetString("humo.Items"), resources.GetString("humo.Items1")})
        Me.humo.Name = "humo"
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label158.Name = "Label158"
        '
        'afetafun
        '
        Me.afetafun.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.afetafun, "afetafun")
        Me.afetafun.ForeColor = System.Drawing.Color.Black
        Me.afetafun.FormattingEnabled = True
        Me.afetafun.Items.AddRange(New Object() {resources.GetString("afetafun.Items"), resources.GetString("afetafun.Items1")})
        Me.afetafun.Name = "afetafun"
        '
        'ComboBox8
        '
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1")})
        Me.ComboBox8.Name = "ComboBox8"
        '
        'afetahumor
        '
        Me.afetahumor.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.afetahumor, "afetahumor")
        Me.afetahumor.ForeColor = System.Drawing.Color.Black
        Me.afetahumor.FormattingEnabled = True
        Me.afetahumor.Items.AddRange(New Object() {resources.GetString("afetahumor.Items"), resources.GetString("afetahumor.Items1")})
        Me.afetahumor.Name = "afetahumor"
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label143.Name = "Label143"
        '
        'ComboBox21
        '
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.ForeColor = System.Drawing.Color.Black
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1"), resources.GetString("ComboBox21.Items2"), resources.GetString("ComboBox21.Items3"), resources.GetString("ComboBox21.Items4"), resources.GetString("ComboBox21.Items5")})
        Me.ComboBox21.Name = "ComboBox21"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label150.Name = "Label150"
        '
        'ComboBox19
        '
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.ForeColor = System.Drawing.Color.Black
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1")})
        Me.ComboBox19.Name = "ComboBox19"
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label145.Name = "Label145"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {resources.GetString("ComboBox5.Items"), resources.GetString("ComboBox5.Items1"), resources.GetString("ComboBox5.Items2"), resources.GetString("ComboBox5.Items3"), resources.GetString("ComboBox5.Items4")})
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label195
        '
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label195.Name = "Label195"
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label157.Name = "Label157"
        '
        'Label193
        '
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label193.Name = "Label193"
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {resources.GetString("ComboBox2.Items"), resources.GetString("ComboBox2.Items1"), resources.GetString("ComboBox2.Items2"), resources.GetString("ComboBox2.Items3"), resources.GetString("ComboBox2.Items4"), resources.GetString("ComboBox2.Items5")})
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label194
        '
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label194.Name = "Label194"
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label200.Name = "Label200"
        '
        'houvele
        '
        Me.houvele.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.houvele, "houvele")
        Me.houvele.ForeColor = System.Drawing.Color.Black
        Me.houvele.FormattingEnabled = True
        Me.houvele.Items.AddRange(New Object() {resources.GetString("houvele.Items"), resources.GetString("houvele.Items1")})
        Me.houvele.Name = "houvele"
        '
        'ComboBox13
        '
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.ForeColor = System.Drawing.Color.Black
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1")})
        Me.ComboBox13.Name = "ComboBox13"
        '
        'ComboBox12
        '
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.ForeColor = System.Drawing.Color.Black
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {resources.GetString("ComboBox12.Items"), resources.GetString("ComboBox12.Items1")})
        Me.ComboBox12.Name = "ComboBox12"
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label199.Name = "Label199"
        '
        'estadodegeneracao
        '
        resources.ApplyResources(Me.estadodegeneracao, "estadodegeneracao")
        Me.estadodegeneracao.ForeColor = System.Drawing.Color.Black
        Me.estadodegeneracao.FormattingEnabled = True
        Me.estadodegeneracao.Items.AddRange(New Object() {resources.GetString("estadodegeneracao.Items"), resources.GetString("estadodegeneracao.Items1")})
        Me.estadodegeneracao.Name = "estadodegeneracao"
        '
        'ComboBox4
        '
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {resources.GetString("ComboBox4.Items"), resources.GetString("ComboBox4.Items1"), resources.GetString("ComboBox4.Items2"), resources.GetString("ComboBox4.Items3"), resources.GetString("ComboBox4.Items4"), resources.GetString("ComboBox4.Items5")})
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label144.Name = "Label144"
        '
        'ComboBox3
        '
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2"), resources.GetString("ComboBox3.Items3"), resources.GetString("ComboBox3.Items4")})
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label146.Name = "Label146"
        '
        'Label198
        '
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label198.Name = "Label198"
        '
        'emoco
        '
        resources.ApplyResources(Me.emoco, "emoco")
        Me.emoco.ForeColor = System.Drawing.Color.Black
        Me.emoco.FormattingEnabled = True
        Me.emoco.Items.AddRange(New Object() {resources.GetString("emoco.Items"), resources.GetString("emoco.Items1"), resources.GetString("emoco.Items2"), resources.GetString("emoco.Items3"), resources.GetString("emoco.Items4")})
        Me.emoco.Name = "emoco"
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label201.Name = "Label201"
        '
        'Label196
        '
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label196.Name = "Label196"
        '
        'QTabPage16
        '
        Me.QTabPage16.ButtonOrder = 2
        Me.QTabPage16.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage16.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage16.Controls.Add(Me.Panel9)
        resources.ApplyResources(Me.QTabPage16, "QTabPage16")
        Me.QTabPage16.Name = "QTabPage16"
        Me.QTabPage16.PersistGuid = New System.Guid("2470f6b5-750e-47db-8f8a-2bf39b1e0603")
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.ComboBox1)
        Me.Panel9.Controls.Add(Me.CloudStartMenuButton1)
        Me.Panel9.Controls.Add(Me.dorpaciente)
        Me.Panel9.Controls.Add(Me.RichTextBox4)
        Me.Panel9.Controls.Add(Me.Label147)
        Me.Panel9.Controls.Add(Me.dortodas)
        Me.Panel9.Controls.Add(Me.Label148)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.AnimationOpacityChange = 0.1R
        Me.CloudStartMenuButton1.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton1.ButtonText = "   Apagar item selecionado"
        Me.CloudStartMenuButton1.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ControlOpacity = 255
        Me.CloudStartMenuButton1.CornerRadius = 8
        Me.CloudStartMenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton1.DrawHoverOverIcon = False
        resources.ApplyResources(Me.CloudStartMenuButton1, "CloudStartMenuButton1")
        Me.CloudStartMenuButton1.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton1.Icon = CType(resources.GetObject("CloudStartMenuButton1.Icon"), System.Drawing.Bitmap)
        Me.CloudStartMenuButton1.IsAnimated = True
        Me.CloudStartMenuButton1.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.StartMenuIndex = 0
        Me.CloudStartMenuButton1.TextCentered = True
        Me.CloudStartMenuButton1.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton1.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text_above_image
        '
        'dorpaciente
        '
        Me.dorpaciente.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.dorpaciente.BackColor = System.Drawing.Color.White
        Me.dorpaciente.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22})
        Me.dorpaciente.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.dorpaciente, "dorpaciente")
        Me.dorpaciente.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dorpaciente.FullRowSelect = True
        Me.dorpaciente.GridLines = True
        Me.dorpaciente.HideSelection = False
        Me.dorpaciente.Name = "dorpaciente"
        Me.dorpaciente.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.dorpaciente.UseCompatibleStateImageBehavior = False
        Me.dorpaciente.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        resources.ApplyResources(Me.ColumnHeader5, "ColumnHeader5")
        '
        'ColumnHeader6
        '
        resources.ApplyResources(Me.ColumnHeader6, "ColumnHeader6")
        '
        'ColumnHeader7
        '
        resources.ApplyResources(Me.ColumnHeader7, "ColumnHeader7")
        '
        'ColumnHeader8
        '
        resources.ApplyResources(Me.ColumnHeader8, "ColumnHeader8")
        '
        'ColumnHeader16
        '
        resources.ApplyResources(Me.ColumnHeader16, "ColumnHeader16")
        '
        'ColumnHeader17
        '
        resources.ApplyResources(Me.ColumnHeader17, "ColumnHeader17")
        '
        'ColumnHeader18
        '
        resources.ApplyResources(Me.ColumnHeader18, "ColumnHeader18")
        '
        'ColumnHeader19
        '
        resources.ApplyResources(Me.ColumnHeader19, "ColumnHeader19")
        '
        'ColumnHeader20
        '
        resources.ApplyResources(Me.ColumnHeader20, "ColumnHeader20")
        '
        'ColumnHeader21
        '
        resources.ApplyResources(Me.ColumnHeader21, "ColumnHeader21")
        '
        'ColumnHeader22
        '
        resources.ApplyResources(Me.ColumnHeader22, "ColumnHeader22")
        '
        'RichTextBox4
        '
        resources.ApplyResources(Me.RichTextBox4, "RichTextBox4")
        Me.RichTextBox4.Name = "RichTextBox4"
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label147.Name = "Label147"
        '
        'dortodas
        '
        Me.dortodas.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.dortodas.BackColor = System.Drawing.Color.White
        Me.dortodas.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.dortodas.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.dortodas, "dortodas")
        Me.dortodas.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dortodas.FullRowSelect = True
        Me.dortodas.GridLines = True
        Me.dortodas.HideSelection = False
        Me.dortodas.MultiSelect = False
        Me.dortodas.Name = "dortodas"
        Me.dortodas.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.dortodas.UseCompatibleStateImageBehavior = False
        Me.dortodas.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        '
        'ColumnHeader3
        '
        resources.ApplyResources(Me.ColumnHeader3, "ColumnHeader3")
        '
        'ColumnHeader4
        '
        resources.ApplyResources(Me.ColumnHeader4, "ColumnHeader4")
        '
        'ColumnHeader1
        '
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        '
        'ColumnHeader9
        '
        resources.ApplyResources(Me.ColumnHeader9, "ColumnHeader9")
        '
        'ColumnHeader10
        '
        resources.ApplyResources(Me.ColumnHeader10, "ColumnHeader10")
        '
        'ColumnHeader11
        '
        resources.ApplyResources(Me.ColumnHeader11, "ColumnHeader11")
        '
        'ColumnHeader12
        '
        resources.ApplyResources(Me.ColumnHeader12, "ColumnHeader12")
        '
        'ColumnHeader13
        '
        resources.ApplyResources(Me.ColumnHeader13, "ColumnHeader13")
        '
        'ColumnHeader14
        '
        resources.ApplyResources(Me.ColumnHeader14, "ColumnHeader14")
        '
        'ColumnHeader15
        '
        resources.ApplyResources(Me.ColumnHeader15, "ColumnHeader15")
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label148.Name = "Label148"
        '
        'QTabPage17
        '
        Me.QTabPage17.ButtonOrder = 3
        Me.QTabPage17.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage17.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage17.Controls.Add(Me.Panel10)
        resources.ApplyResources(Me.QTabPage17, "QTabPage17")
        Me.QTabPage17.Name = "QTabPage17"
        Me.QTabPage17.PersistGuid = New System.Guid("4e8a41af-911f-4441-a186-6c303ab98c11")
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label248)
        Me.Panel10.Controls.Add(Me.CheckBox250)
        Me.Panel10.Controls.Add(Me.CheckBox248)
        Me.Panel10.Controls.Add(Me.CheckBox175)
        Me.Panel10.Controls.Add(Me.CheckBox174)
        Me.Panel10.Controls.Add(Me.CheckBox176)
        Me.Panel10.Controls.Add(Me.trism)
        Me.Panel10.Controls.Add(Me.CheckBox177)
        Me.Panel10.Controls.Add(Me.Label204)
        Me.Panel10.Controls.Add(Me.CheckBox157)
        Me.Panel10.Controls.Add(Me.Label206)
        Me.Panel10.Controls.Add(Me.CheckBox156)
        Me.Panel10.Controls.Add(Me.Label203)
        Me.Panel10.Controls.Add(Me.CheckBox155)
        Me.Panel10.Controls.Add(Me.CheckBox154)
        Me.Panel10.Controls.Add(Me.CheckBox140)
        Me.Panel10.Controls.Add(Me.CheckBox141)
        Me.Panel10.Controls.Add(Me.CheckBox142)
        Me.Panel10.Controls.Add(Me.CheckBox143)
        Me.Panel10.Controls.Add(Me.CheckBox144)
        Me.Panel10.Controls.Add(Me.CheckBox145)
        Me.Panel10.Controls.Add(Me.CheckBox153)
        Me.Panel10.Controls.Add(Me.Label202)
        Me.Panel10.Controls.Add(Me.CheckBox139)
        Me.Panel10.Controls.Add(Me.CheckBox138)
        Me.Panel10.Controls.Add(Me.CheckBox134)
        Me.Panel10.Controls.Add(Me.CheckBox118)
        Me.Panel10.Controls.Add(Me.CheckBox119)
        Me.Panel10.Controls.Add(Me.CheckBox120)
        Me.Panel10.Controls.Add(Me.CheckBox121)
        Me.Panel10.Controls.Add(Me.Label149)
        Me.Panel10.Controls.Add(Me.CheckBox114)
        Me.Panel10.Controls.Add(Me.CheckBox115)
        Me.Panel10.Controls.Add(Me.CheckBox116)
        Me.Panel10.Controls.Add(Me.CheckBox117)
        Me.Panel10.Controls.Add(Me.Label159)
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
        '
        'CheckBox250
        '
        resources.ApplyResources(Me.CheckBox250, "CheckBox250")
        Me.CheckBox250.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox250.Name = "CheckBox250"
        Me.CheckBox250.UseVisualStyleBackColor = True
        '
        'CheckBox248
        '
        resources.ApplyResources(Me.CheckBox248, "CheckBox248")
        Me.CheckBox248.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox248.Name = "CheckBox248"
        Me.CheckBox248.UseVisualStyleBackColor = True
        '
        'CheckBox175
        '
        resources.ApplyResources(Me.CheckBox175, "CheckBox175")
        Me.CheckBox175.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox175.Name = "CheckBox175"
        Me.CheckBox175.UseVisualStyleBackColor = True
        '
        'CheckBox174
        '
        resources.ApplyResources(Me.CheckBox174, "CheckBox174")
        Me.CheckBox174.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox174.Name = "CheckBox174"
        Me.CheckBox174.UseVisualStyleBackColor = True
        '
        'CheckBox176
        '
        resources.ApplyResources(Me.CheckBox176, "CheckBox176")
        Me.CheckBox176.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox176.Name = "CheckBox176"
        Me.CheckBox176.UseVisualStyleBackColor = True
        '
        'trism
        '
        resources.ApplyResources(Me.trism, "trism")
        Me.trism.ForeColor = System.Drawing.Color.Black
        Me.trism.FormattingEnabled = True
        Me.trism.Items.AddRange(New Object() {resources.GetString("trism.Items"), resources.GetString("trism.Items1")})
        Me.trism.Name = "trism"
        '
        'CheckBox177
        '
        resources.ApplyResources(Me.CheckBox177, "CheckBox177")
        Me.CheckBox177.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox177.Name = "CheckBox177"
        Me.CheckBox177.UseVisualStyleBackColor = True
        '
        'Label204
        '
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label204.Name = "Label204"
        '
        'CheckBox157
        '
        resources.ApplyResources(Me.CheckBox157, "CheckBox157")
        Me.CheckBox157.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox157.Name = "CheckBox157"
        Me.CheckBox157.UseVisualStyleBackColor = True
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label206.Name = "Label206"
        '
        'CheckBox156
        '
        resources.ApplyResources(Me.CheckBox156, "CheckBox156")
        Me.CheckBox156.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox156.Name = "CheckBox156"
        Me.CheckBox156.UseVisualStyleBackColor = True
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label203.Name = "Label203"
        '
        'CheckBox155
        '
        resources.ApplyResources(Me.CheckBox155, "CheckBox155")
        Me.CheckBox155.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox155.Name = "CheckBox155"
        Me.CheckBox155.UseVisualStyleBackColor = True
        '
        'CheckBox154
        '
        resources.ApplyResources(Me.CheckBox154, "CheckBox154")
        Me.CheckBox154.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox154.Name = "CheckBox154"
        Me.CheckBox154.UseVisualStyleBackColor = True
        '
        'CheckBox140
        '
        resources.ApplyResources(Me.CheckBox140, "CheckBox140")
        Me.CheckBox140.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox140.Name = "CheckBox140"
        Me.CheckBox140.UseVisualStyleBackColor = True
        '
        'CheckBox141
        '
        resources.ApplyResources(Me.CheckBox141, "CheckBox141")
        Me.CheckBox141.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox141.Name = "CheckBox141"
        Me.CheckBox141.UseVisualStyleBackColor = True
        '
        'CheckBox142
        '
        resources.ApplyResources(Me.CheckBox142, "CheckBox142")
        Me.CheckBox142.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox142.Name = "CheckBox142"
        Me.CheckBox142.UseVisualStyleBackColor = True
        '
        'CheckBox143
        '
        resources.ApplyResources(Me.CheckBox143, "CheckBox143")
        Me.CheckBox143.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox143.Name = "CheckBox143"
        Me.CheckBox143.UseVisualStyleBackColor = True
        '
        'CheckBox144
        '
        resources.ApplyResources(Me.CheckBox144, "CheckBox144")
        Me.CheckBox144.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox144.Name = "CheckBox144"
        Me.CheckBox144.UseVisualStyleBackColor = True
        '
        'CheckBox145
        '
        resources.ApplyResources(Me.CheckBox145, "CheckBox145")
        Me.CheckBox145.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox145.Name = "CheckBox145"
        Me.CheckBox145.UseVisualStyleBackColor = True
        '
        'CheckBox153
        '
        resources.ApplyResources(Me.CheckBox153, "CheckBox153")
        Me.CheckBox153.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox153.Name = "CheckBox153"
        Me.CheckBox153.UseVisualStyleBackColor = True
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label202.Name = "Label202"
        '
        'CheckBox139
        '
        resources.ApplyResources(Me.CheckBox139, "CheckBox139")
        Me.CheckBox139.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox139.Name = "CheckBox139"
        Me.CheckBox139.UseVisualStyleBackColor = True
        '
        'CheckBox138
        '
        resources.ApplyResources(Me.CheckBox138, "CheckBox138")
        Me.CheckBox138.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox138.Name = "CheckBox138"
        Me.CheckBox138.UseVisualStyleBackColor = True
        '
        'CheckBox134
        '
        resources.ApplyResources(Me.CheckBox134, "CheckBox134")
        Me.CheckBox134.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox134.Name = "CheckBox134"
        Me.CheckBox134.UseVisualStyleBackColor = True
        '
        'CheckBox118
        '
        resources.ApplyResources(Me.CheckBox118, "CheckBox118")
        Me.CheckBox118.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.UseVisualStyleBackColor = True
        '
        'CheckBox119
        '
        resources.ApplyResources(Me.CheckBox119, "CheckBox119")
        Me.CheckBox119.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.UseVisualStyleBackColor = True
        '
        'CheckBox120
        '
        resources.ApplyResources(Me.CheckBox120, "CheckBox120")
        Me.CheckBox120.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.UseVisualStyleBackColor = True
        '
        'CheckBox121
        '
        resources.ApplyResources(Me.CheckBox121, "CheckBox121")
        Me.CheckBox121.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.UseVisualStyleBackColor = True
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label149.Name = "Label149"
        '
        'CheckBox114
        '
        resources.ApplyResources(Me.CheckBox114, "CheckBox114")
        Me.CheckBox114.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.UseVisualStyleBackColor = True
        '
        'CheckBox115
        '
        resources.ApplyResources(Me.CheckBox115, "CheckBox115")
        Me.CheckBox115.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.UseVisualStyleBackColor = True
        '
        'CheckBox116
        '
        resources.ApplyResources(Me.CheckBox116, "CheckBox116")
        Me.CheckBox116.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.UseVisualStyleBackColor = True
        '
        'CheckBox117
        '
        resources.ApplyResources(Me.CheckBox117, "CheckBox117")
        Me.CheckBox117.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.UseVisualStyleBackColor = True
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label159.Name = "Label159"
        '
        'QTabPage18
        '
        Me.QTabPage18.ButtonOrder = 4
        Me.QTabPage18.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage18.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage18.Controls.Add(Me.Panel11)
        resources.ApplyResources(Me.QTabPage18, "QTabPage18")
        Me.QTabPage18.Name = "QTabPage18"
        Me.QTabPage18.PersistGuid = New System.Guid("c8643ae5-0644-4362-8c22-1b09c1f5b5bb")
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.CheckBox247)
        Me.Panel11.Controls.Add(Me.CheckBox246)
        Me.Panel11.Controls.Add(Me.CheckBox113)
        Me.Panel11.Controls.Add(Me.CheckBox122)
        Me.Panel11.Controls.Add(Me.CheckBox123)
        Me.Panel11.Controls.Add(Me.CheckBox192)
        Me.Panel11.Controls.Add(Me.CheckBox199)
        Me.Panel11.Controls.Add(Me.CheckBox200)
        Me.Panel11.Controls.Add(Me.CheckBox201)
        Me.Panel11.Controls.Add(Me.CheckBox202)
        Me.Panel11.Controls.Add(Me.CheckBox203)
        Me.Panel11.Controls.Add(Me.CheckBox193)
        Me.Panel11.Controls.Add(Me.CheckBox194)
        Me.Panel11.Controls.Add(Me.CheckBox195)
        Me.Panel11.Controls.Add(Me.CheckBox196)
        Me.Panel11.Controls.Add(Me.CheckBox197)
        Me.Panel11.Controls.Add(Me.CheckBox198)
        Me.Panel11.Controls.Add(Me.Label209)
        Me.Panel11.Controls.Add(Me.ComboBox7)
        Me.Panel11.Controls.Add(Me.Label208)
        Me.Panel11.Controls.Add(Me.CheckBox185)
        Me.Panel11.Controls.Add(Me.CheckBox186)
        Me.Panel11.Controls.Add(Me.CheckBox187)
        Me.Panel11.Controls.Add(Me.CheckBox188)
        Me.Panel11.Controls.Add(Me.CheckBox189)
        Me.Panel11.Controls.Add(Me.CheckBox190)
        Me.Panel11.Controls.Add(Me.CheckBox191)
        Me.Panel11.Controls.Add(Me.Label207)
        Me.Panel11.Controls.Add(Me.CheckBox178)
        Me.Panel11.Controls.Add(Me.CheckBox179)
        Me.Panel11.Controls.Add(Me.CheckBox180)
        Me.Panel11.Controls.Add(Me.CheckBox181)
        Me.Panel11.Controls.Add(Me.CheckBox182)
        Me.Panel11.Controls.Add(Me.CheckBox183)
        Me.Panel11.Controls.Add(Me.CheckBox184)
        Me.Panel11.Controls.Add(Me.Label205)
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.Name = "Panel11"
        '
        'CheckBox247
        '
        resources.ApplyResources(Me.CheckBox247, "CheckBox247")
        Me.CheckBox247.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox247.Name = "CheckBox247"
        Me.CheckBox247.UseVisualStyleBackColor = True
        '
        'CheckBox246
        '
        resources.ApplyResources(Me.CheckBox246, "CheckBox246")
        Me.CheckBox246.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox246.Name = "CheckBox246"
        Me.CheckBox246.UseVisualStyleBackColor = True
        '
        'CheckBox113
        '
        resources.ApplyResources(Me.CheckBox113, "CheckBox113")
        Me.CheckBox113.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.UseVisualStyleBackColor = True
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
        'CheckBox192
        '
        resources.ApplyResources(Me.CheckBox192, "CheckBox192")
        Me.CheckBox192.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox192.Name = "CheckBox192"
        Me.CheckBox192.UseVisualStyleBackColor = True
        '
        'CheckBox199
        '
        resources.ApplyResources(Me.CheckBox199, "CheckBox199")
        Me.CheckBox199.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox199.Name = "CheckBox199"
        Me.CheckBox199.UseVisualStyleBackColor = True
        '
        'CheckBox200
        '
        resources.ApplyResources(Me.CheckBox200, "CheckBox200")
        Me.CheckBox200.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox200.Name = "CheckBox200"
        Me.CheckBox200.UseVisualStyleBackColor = True
        '
        'CheckBox201
        '
        resources.ApplyResources(Me.CheckBox201, "CheckBox201")
        Me.CheckBox201.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox201.Name = "CheckBox201"
        Me.CheckBox201.UseVisualStyleBackColor = True
        '
        'CheckBox202
        '
        resources.ApplyResources(Me.CheckBox202, "CheckBox202")
        Me.CheckBox202.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox202.Name = "CheckBox202"
        Me.CheckBox202.UseVisualStyleBackColor = True
        '
        'CheckBox203
        '
        resources.ApplyResources(Me.CheckBox203, "CheckBox203")
        Me.CheckBox203.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox203.Name = "CheckBox203"
        Me.CheckBox203.UseVisualStyleBackColor = True
        '
        'CheckBox193
        '
        resources.ApplyResources(Me.CheckBox193, "CheckBox193")
        Me.CheckBox193.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox193.Name = "CheckBox193"
        Me.CheckBox193.UseVisualStyleBackColor = True
        '
        'CheckBox194
        '
        resources.ApplyResources(Me.CheckBox194, "CheckBox194")
        Me.CheckBox194.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox194.Name = "CheckBox194"
        Me.CheckBox194.UseVisualStyleBackColor = True
        '
        'CheckBox195
        '
        resources.ApplyResources(Me.CheckBox195, "CheckBox195")
        Me.CheckBox195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox195.Name = "CheckBox195"
        Me.CheckBox195.UseVisualStyleBackColor = True
        '
        'CheckBox196
        '
        resources.ApplyResources(Me.CheckBox196, "CheckBox196")
        Me.CheckBox196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox196.Name = "CheckBox196"
        Me.CheckBox196.UseVisualStyleBackColor = True
        '
        'CheckBox197
        '
        resources.ApplyResources(Me.CheckBox197, "CheckBox197")
        Me.CheckBox197.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox197.Name = "CheckBox197"
        Me.CheckBox197.UseVisualStyleBackColor = True
        '
        'CheckBox198
        '
        resources.ApplyResources(Me.CheckBox198, "CheckBox198")
        Me.CheckBox198.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox198.Name = "CheckBox198"
        Me.CheckBox198.UseVisualStyleBackColor = True
        '
        'Label209
        '
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label209.Name = "Label209"
        '
        'ComboBox7
        '
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1"), resources.GetString("ComboBox7.Items2"), resources.GetString("ComboBox7.Items3"), resources.GetString("ComboBox7.Items4"), resources.GetString("ComboBox7.Items5"), resources.GetString("ComboBox7.Items6"), resources.GetString("ComboBox7.Items7"), resources.GetString("ComboBox7.Items8"), resources.GetString("ComboBox7.Items9"), resources.GetString("ComboBox7.Items10")})
        Me.ComboBox7.Name = "ComboBox7"
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label208.Name = "Label208"
        '
        'CheckBox185
        '
        resources.ApplyResources(Me.CheckBox185, "CheckBox185")
        Me.CheckBox185.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox185.Name = "CheckBox185"
        Me.CheckBox185.UseVisualStyleBackColor = True
        '
        'CheckBox186
        '
        resources.ApplyResources(Me.CheckBox186, "CheckBox186")
        Me.CheckBox186.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox186.Name = "CheckBox186"
        Me.CheckBox186.UseVisualStyleBackColor = True
        '
        'CheckBox187
        '
        resources.ApplyResources(Me.CheckBox187, "CheckBox187")
        Me.CheckBox187.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox187.Name = "CheckBox187"
        Me.CheckBox187.UseVisualStyleBackColor = True
        '
        'CheckBox188
        '
        resources.ApplyResources(Me.CheckBox188, "CheckBox188")
        Me.CheckBox188.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox188.Name = "CheckBox188"
        Me.CheckBox188.UseVisualStyleBackColor = True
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
        'QTabPage19
        '
        Me.QTabPage19.ButtonOrder = 5
        Me.QTabPage19.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)

    End Sub

End Class
