Partial Class Anamnese
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anamnese))
        Me.ovbmais = New System.Windows.Forms.MaskedTextBox
        Me.ovbmenos = New System.Windows.Forms.MaskedTextBox
        Me.ofmais = New System.Windows.Forms.MaskedTextBox
        Me.ofmenos = New System.Windows.Forms.MaskedTextBox
        Me.oigmais = New System.Windows.Forms.MaskedTextBox
        Me.oigmenos = New System.Windows.Forms.MaskedTextBox
        Me.opmais = New System.Windows.Forms.MaskedTextBox
        Me.opmenos = New System.Windows.Forms.MaskedTextBox
        Me.oemais = New System.Windows.Forms.MaskedTextBox
        Me.oemenos = New System.Windows.Forms.MaskedTextBox
        Me.obpmais = New System.Windows.Forms.MaskedTextBox
        Me.obpmenos = New System.Windows.Forms.MaskedTextBox
        Me.ocmais = New System.Windows.Forms.MaskedTextBox
        Me.ocmenos = New System.Windows.Forms.MaskedTextBox
        Me.oidmais = New System.Windows.Forms.MaskedTextBox
        Me.oidmenos = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox27 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox28 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox45 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox46 = New System.Windows.Forms.MaskedTextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.RibbonButton6 = New mRibbon.RibbonButton
        Me.RibbonButton5 = New mRibbon.RibbonButton
        Me.RibbonButton4 = New mRibbon.RibbonButton
        Me.RibbonButton3 = New mRibbon.RibbonButton
        Me.RibbonButton2 = New mRibbon.RibbonButton
        Me.RibbonButton1 = New mRibbon.RibbonButton
        Me.Listquiro = New System.Windows.Forms.ListView
        Me.ColumnHeader54 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader55 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader56 = New System.Windows.Forms.ColumnHeader
        Me.quantdef = New System.Windows.Forms.Label
        Me.quanttrat = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.quiropra3 = New System.Windows.Forms.ListView
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader
        Me.quiropra2 = New System.Windows.Forms.ListView
        Me.ColumnHeader52 = New System.Windows.Forms.ColumnHeader
        Me.quiropra1 = New System.Windows.Forms.ListView
        Me.ColumnHeader51 = New System.Windows.Forms.ColumnHeader
        Me.pontostratado = New System.Windows.Forms.ListView
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader49 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader50 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader57 = New System.Windows.Forms.ColumnHeader
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.tratamento = New System.Windows.Forms.ListView
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CloudStartMenuButton5 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton4 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton3 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.Button6 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel37 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton67 = New System.Windows.Forms.RadioButton
        Me.Label60 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tud = New System.Windows.Forms.TextBox
        Me.dt = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.TableLayoutPanel107 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton193 = New System.Windows.Forms.RadioButton
        Me.RadioButton194 = New System.Windows.Forms.RadioButton
        Me.Label161 = New System.Windows.Forms.Label
        Me.TableLayoutPanel108 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton195 = New System.Windows.Forms.RadioButton
        Me.RadioButton196 = New System.Windows.Forms.RadioButton
        Me.Label162 = New System.Windows.Forms.Label
        Me.TableLayoutPanel109 = New System.Windows.Forms.TableLayoutPanel
        Me.CheckBox152 = New System.Windows.Forms.CheckBox
        Me.CheckBox158 = New System.Windows.Forms.CheckBox
        Me.CheckBox159 = New System.Windows.Forms.CheckBox
        Me.CheckBox160 = New System.Windows.Forms.CheckBox
        Me.CheckBox161 = New System.Windows.Forms.CheckBox
        Me.Label163 = New System.Windows.Forms.Label
        Me.TableLayoutPanel110 = New System.Windows.Forms.TableLayoutPanel
        Me.CheckBox162 = New System.Windows.Forms.CheckBox
        Me.CheckBox163 = New System.Windows.Forms.CheckBox
        Me.CheckBox164 = New System.Windows.Forms.CheckBox
        Me.CheckBox165 = New System.Windows.Forms.CheckBox
        Me.CheckBox166 = New System.Windows.Forms.CheckBox
        Me.CheckBox167 = New System.Windows.Forms.CheckBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.TableLayoutPanel111 = New System.Windows.Forms.TableLayoutPanel
        Me.CheckBox168 = New System.Windows.Forms.CheckBox
        Me.CheckBox169 = New System.Windows.Forms.CheckBox
        Me.CheckBox170 = New System.Windows.Forms.CheckBox
        Me.CheckBox171 = New System.Windows.Forms.CheckBox
        Me.CheckBox172 = New System.Windows.Forms.CheckBox
        Me.CheckBox173 = New System.Windows.Forms.CheckBox
        Me.Label165 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label166 = New System.Windows.Forms.Label
        Me.TableLayoutPanel112 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton197 = New System.Windows.Forms.RadioButton
        Me.RadioButton198 = New System.Windows.Forms.RadioButton
        Me.Label167 = New System.Windows.Forms.Label
        Me.TableLayoutPanel113 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton199 = New System.Windows.Forms.RadioButton
        Me.RadioButton200 = New System.Windows.Forms.RadioButton
        Me.Label168 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.unir = New System.Windows.Forms.RichTextBox
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.QRibbonCaption1 = New Qios.DevSuite.Components.Ribbon.QRibbonCaption
        Me.QCompositeMarkupText1 = New Qios.DevSuite.Components.QCompositeMarkupText
        Me.tabe1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabe2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.escala, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LIN.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel47.SuspendLayout()
        Me.TableLayoutPanel48.SuspendLayout()
        Me.TableLayoutPanel49.SuspendLayout()
        Me.TableLayoutPanel50.SuspendLayout()
        Me.TableLayoutPanel68.SuspendLayout()
        Me.TableLayoutPanel60.SuspendLayout()
        Me.TableLayoutPanel61.SuspendLayout()
        Me.TableLayoutPanel62.SuspendLayout()
        Me.TableLayoutPanel63.SuspendLayout()
        Me.TableLayoutPanel64.SuspendLayout()
        Me.TableLayoutPanel65.SuspendLayout()
        Me.TableLayoutPanel66.SuspendLayout()
        Me.TableLayoutPanel67.SuspendLayout()
        Me.TableLayoutPanel51.SuspendLayout()
        Me.TableLayoutPanel52.SuspendLayout()
        Me.TableLayoutPanel53.SuspendLayout()
        Me.TableLayoutPanel54.SuspendLayout()
        Me.TableLayoutPanel55.SuspendLayout()
        Me.TableLayoutPanel56.SuspendLayout()
        Me.TableLayoutPanel57.SuspendLayout()
        Me.TableLayoutPanel58.SuspendLayout()
        Me.TableLayoutPanel59.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TableLayoutPanel34.SuspendLayout()
        Me.TableLayoutPanel35.SuspendLayout()
        Me.TableLayoutPanel33.SuspendLayout()
        Me.TableLayoutPanel36.SuspendLayout()
        Me.TableLayoutPanel38.SuspendLayout()
        Me.TableLayoutPanel42.SuspendLayout()
        Me.TableLayoutPanel41.SuspendLayout()
        Me.TableLayoutPanel40.SuspendLayout()
        Me.TableLayoutPanel39.SuspendLayout()
        Me.TableLayoutPanel46.SuspendLayout()
        Me.TableLayoutPanel45.SuspendLayout()
        Me.TableLayoutPanel44.SuspendLayout()
        Me.TableLayoutPanel43.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TableLayoutPanel69.SuspendLayout()
        Me.TableLayoutPanel70.SuspendLayout()
        Me.TableLayoutPanel71.SuspendLayout()
        Me.TableLayoutPanel72.SuspendLayout()
        Me.TableLayoutPanel73.SuspendLayout()
        Me.TableLayoutPanel74.SuspendLayout()
        Me.TableLayoutPanel75.SuspendLayout()
        Me.TableLayoutPanel76.SuspendLayout()
        Me.TableLayoutPanel77.SuspendLayout()
        Me.TableLayoutPanel78.SuspendLayout()
        Me.TableLayoutPanel79.SuspendLayout()
        Me.TableLayoutPanel80.SuspendLayout()
        Me.TableLayoutPanel81.SuspendLayout()
        Me.TableLayoutPanel82.SuspendLayout()
        Me.TableLayoutPanel83.SuspendLayout()
        Me.TableLayoutPanel84.SuspendLayout()
        Me.TableLayoutPanel85.SuspendLayout()
        Me.TableLayoutPanel86.SuspendLayout()
        Me.TableLayoutPanel87.SuspendLayout()
        Me.TableLayoutPanel88.SuspendLayout()
        Me.TableLayoutPanel89.SuspendLayout()
        Me.TableLayoutPanel90.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel27.SuspendLayout()
        Me.TableLayoutPanel28.SuspendLayout()
        Me.TableLayoutPanel29.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.TableLayoutPanel31.SuspendLayout()
        Me.TableLayoutPanel32.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.tratei.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TableLayoutPanel37.SuspendLayout()
        Me.TableLayoutPanel107.SuspendLayout()
        Me.TableLayoutPanel108.SuspendLayout()
        Me.TableLayoutPanel109.SuspendLayout()
        Me.TableLayoutPanel110.SuspendLayout()
        Me.TableLayoutPanel111.SuspendLayout()
        Me.TableLayoutPanel112.SuspendLayout()
        Me.TableLayoutPanel113.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabe1
        '
        Me.tabe1.Controls.Add(Me.TabPage1)
        Me.tabe1.Controls.Add(Me.TabPage2)
        Me.tabe1.Controls.Add(Me.TabPage3)
        Me.tabe1.Controls.Add(Me.TabPage4)
        Me.tabe1.Controls.Add(Me.TabPage5)
        Me.tabe1.Controls.Add(Me.TabPage7)
        Me.tabe1.Controls.Add(Me.TabPage9)
        Me.tabe1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        resources.ApplyResources(Me.tabe1, "tabe1")
        Me.tabe1.HotTrack = True
        Me.tabe1.Multiline = True
        Me.tabe1.Name = "tabe1"
        Me.tabe1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.tabe2)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tabe2
        '
        resources.ApplyResources(Me.tabe2, "tabe2")
        Me.tabe2.Controls.Add(Me.TabPage11)
        Me.tabe2.Controls.Add(Me.TabPage14)
        Me.tabe2.Controls.Add(Me.TabPage23)
        Me.tabe2.Controls.Add(Me.TabPage16)
        Me.tabe2.Controls.Add(Me.TabPage25)
        Me.tabe2.Controls.Add(Me.TabPage24)
        Me.tabe2.Controls.Add(Me.TabPage13)
        Me.tabe2.Controls.Add(Me.TabPage15)
        Me.tabe2.Controls.Add(Me.TabPage12)
        Me.tabe2.Controls.Add(Me.TabPage26)
        Me.tabe2.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.tabe2.HotTrack = True
        Me.tabe2.Name = "tabe2"
        Me.tabe2.SelectedIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.White
        Me.TabPage11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage11.Controls.Add(Me.RichTextBox2)
        Me.TabPage11.Controls.Add(Me.Label187)
        Me.TabPage11.Controls.Add(Me.GroupBox4)
        Me.TabPage11.Controls.Add(Me.RichTextBox3)
        Me.TabPage11.Controls.Add(Me.Label121)
        Me.TabPage11.Controls.Add(Me.RichTextBox1)
        Me.TabPage11.Controls.Add(Me.Label8)
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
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
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label192)
        Me.GroupBox4.Controls.Add(Me.escala)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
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
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label121.Name = "Label121"
        '
        'RichTextBox1
        '
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Name = "Label8"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.White
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage14.Controls.Add(Me.lesa)
        Me.TabPage14.Controls.Add(Me.Label174)
        Me.TabPage14.Controls.Add(Me.funca)
        Me.TabPage14.Controls.Add(Me.Label173)
        Me.TabPage14.Controls.Add(Me.humo)
        Me.TabPage14.Controls.Add(Me.Label158)
        Me.TabPage14.Controls.Add(Me.afetafun)
        Me.TabPage14.Controls.Add(Me.ComboBox8)
        Me.TabPage14.Controls.Add(Me.afetahumor)
        Me.TabPage14.Controls.Add(Me.Label9)
        Me.TabPage14.Controls.Add(Me.ComboBox21)
        Me.TabPage14.Controls.Add(Me.Label150)
        Me.TabPage14.Controls.Add(Me.ComboBox19)
        Me.TabPage14.Controls.Add(Me.Label145)
        Me.TabPage14.Controls.Add(Me.ComboBox5)
        Me.TabPage14.Controls.Add(Me.Label195)
        Me.TabPage14.Controls.Add(Me.Label157)
        Me.TabPage14.Controls.Add(Me.Label193)
        Me.TabPage14.Controls.Add(Me.ComboBox2)
        Me.TabPage14.Controls.Add(Me.Label194)
        Me.TabPage14.Controls.Add(Me.Label200)
        Me.TabPage14.Controls.Add(Me.houvele)
        Me.TabPage14.Controls.Add(Me.ComboBox13)
        Me.TabPage14.Controls.Add(Me.ComboBox12)
        Me.TabPage14.Controls.Add(Me.Label199)
        Me.TabPage14.Controls.Add(Me.estadodegeneracao)
        Me.TabPage14.Controls.Add(Me.ComboBox4)
        Me.TabPage14.Controls.Add(Me.Label143)
        Me.TabPage14.Controls.Add(Me.ComboBox3)
        Me.TabPage14.Controls.Add(Me.Label140)
        Me.TabPage14.Controls.Add(Me.Label198)
        Me.TabPage14.Controls.Add(Me.emoco)
        Me.TabPage14.Controls.Add(Me.Label201)
        Me.TabPage14.Controls.Add(Me.Label196)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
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
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Name = "Label9"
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
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label143.Name = "Label143"
        '
        'ComboBox3
        '
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1"), resources.GetString("ComboBox3.Items2"), resources.GetString("ComboBox3.Items3"), resources.GetString("ComboBox3.Items4")})
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label140.Name = "Label140"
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
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.Color.White
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage23.Controls.Add(Me.CloudStartMenuButton1)
        Me.TabPage23.Controls.Add(Me.dorpaciente)
        Me.TabPage23.Controls.Add(Me.RichTextBox4)
        Me.TabPage23.Controls.Add(Me.Label123)
        Me.TabPage23.Controls.Add(Me.dortodas)
        Me.TabPage23.Controls.Add(Me.Label124)
        Me.TabPage23.Controls.Add(Me.ComboBox1)
        resources.ApplyResources(Me.TabPage23, "TabPage23")
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.AnimationOpacityChange = 0.1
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
        Me.CloudStartMenuButton1.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.StartMenuIndex = 0
        Me.CloudStartMenuButton1.TextCentered = True
        Me.CloudStartMenuButton1.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton1.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.TextNextToIcon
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
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label123.Name = "Label123"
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
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label124.Name = "Label124"
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {resources.GetString("ComboBox1.Items"), resources.GetString("ComboBox1.Items1"), resources.GetString("ComboBox1.Items2"), resources.GetString("ComboBox1.Items3"), resources.GetString("ComboBox1.Items4"), resources.GetString("ComboBox1.Items5")})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.White
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage16.Controls.Add(Me.CheckBox250)
        Me.TabPage16.Controls.Add(Me.CheckBox248)
        Me.TabPage16.Controls.Add(Me.CheckBox175)
        Me.TabPage16.Controls.Add(Me.CheckBox174)
        Me.TabPage16.Controls.Add(Me.CheckBox176)
        Me.TabPage16.Controls.Add(Me.trism)
        Me.TabPage16.Controls.Add(Me.CheckBox177)
        Me.TabPage16.Controls.Add(Me.Label204)
        Me.TabPage16.Controls.Add(Me.CheckBox157)
        Me.TabPage16.Controls.Add(Me.Label206)
        Me.TabPage16.Controls.Add(Me.CheckBox156)
        Me.TabPage16.Controls.Add(Me.Label203)
        Me.TabPage16.Controls.Add(Me.CheckBox155)
        Me.TabPage16.Controls.Add(Me.CheckBox154)
        Me.TabPage16.Controls.Add(Me.CheckBox140)
        Me.TabPage16.Controls.Add(Me.CheckBox141)
        Me.TabPage16.Controls.Add(Me.CheckBox142)
        Me.TabPage16.Controls.Add(Me.CheckBox143)
        Me.TabPage16.Controls.Add(Me.CheckBox144)
        Me.TabPage16.Controls.Add(Me.CheckBox145)
        Me.TabPage16.Controls.Add(Me.CheckBox153)
        Me.TabPage16.Controls.Add(Me.Label202)
        Me.TabPage16.Controls.Add(Me.CheckBox139)
        Me.TabPage16.Controls.Add(Me.CheckBox138)
        Me.TabPage16.Controls.Add(Me.CheckBox134)
        Me.TabPage16.Controls.Add(Me.CheckBox118)
        Me.TabPage16.Controls.Add(Me.CheckBox119)
        Me.TabPage16.Controls.Add(Me.CheckBox120)
        Me.TabPage16.Controls.Add(Me.CheckBox121)
        Me.TabPage16.Controls.Add(Me.Label144)
        Me.TabPage16.Controls.Add(Me.CheckBox114)
        Me.TabPage16.Controls.Add(Me.CheckBox115)
        Me.TabPage16.Controls.Add(Me.CheckBox116)
        Me.TabPage16.Controls.Add(Me.CheckBox117)
        Me.TabPage16.Controls.Add(Me.Label159)
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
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
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label144.Name = "Label144"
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
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage25.Controls.Add(Me.CheckBox247)
        Me.TabPage25.Controls.Add(Me.CheckBox246)
        Me.TabPage25.Controls.Add(Me.CheckBox112)
        Me.TabPage25.Controls.Add(Me.CheckBox103)
        Me.TabPage25.Controls.Add(Me.CheckBox104)
        Me.TabPage25.Controls.Add(Me.CheckBox192)
        Me.TabPage25.Controls.Add(Me.CheckBox199)
        Me.TabPage25.Controls.Add(Me.CheckBox200)
        Me.TabPage25.Controls.Add(Me.CheckBox201)
        Me.TabPage25.Controls.Add(Me.CheckBox202)
        Me.TabPage25.Controls.Add(Me.CheckBox203)
        Me.TabPage25.Controls.Add(Me.CheckBox193)
        Me.TabPage25.Controls.Add(Me.CheckBox194)
        Me.TabPage25.Controls.Add(Me.CheckBox195)
        Me.TabPage25.Controls.Add(Me.CheckBox196)
        Me.TabPage25.Controls.Add(Me.CheckBox197)
        Me.TabPage25.Controls.Add(Me.CheckBox198)
        Me.TabPage25.Controls.Add(Me.Label209)
        Me.TabPage25.Controls.Add(Me.ComboBox7)
        Me.TabPage25.Controls.Add(Me.Label208)
        Me.TabPage25.Controls.Add(Me.CheckBox185)
        Me.TabPage25.Controls.Add(Me.CheckBox186)
        Me.TabPage25.Controls.Add(Me.CheckBox187)
        Me.TabPage25.Controls.Add(Me.CheckBox188)
        Me.TabPage25.Controls.Add(Me.CheckBox189)
        Me.TabPage25.Controls.Add(Me.CheckBox190)
        Me.TabPage25.Controls.Add(Me.CheckBox191)
        Me.TabPage25.Controls.Add(Me.Label207)
        Me.TabPage25.Controls.Add(Me.CheckBox178)
        Me.TabPage25.Controls.Add(Me.CheckBox179)
        Me.TabPage25.Controls.Add(Me.CheckBox180)
        Me.TabPage25.Controls.Add(Me.CheckBox181)
        Me.TabPage25.Controls.Add(Me.CheckBox182)
        Me.TabPage25.Controls.Add(Me.CheckBox183)
        Me.TabPage25.Controls.Add(Me.CheckBox184)
        Me.TabPage25.Controls.Add(Me.Label205)
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.UseVisualStyleBackColor = True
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
        'CheckBox112
        '
        resources.ApplyResources(Me.CheckBox112, "CheckBox112")
        Me.CheckBox112.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.UseVisualStyleBackColor = True
        '
        'CheckBox103
        '
        resources.ApplyResources(Me.CheckBox103, "CheckBox103")
        Me.CheckBox103.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.UseVisualStyleBackColor = True
        '
        'CheckBox104
        '
        resources.ApplyResources(Me.CheckBox104, "CheckBox104")
        Me.CheckBox104.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.UseVisualStyleBackColor = True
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
    End Sub

End Class
