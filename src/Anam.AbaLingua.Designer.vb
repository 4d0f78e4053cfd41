Partial Class Anam
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anam))
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.Label14 = New System.Windows.Forms.Label
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.Label15 = New System.Windows.Forms.Label
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label121 = New System.Windows.Forms.Label
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.QTabPage7 = New Qios.DevSuite.Components.QTabPage
        Me.fundu6 = New System.Windows.Forms.Panel
        Me.tratei = New Qios.DevSuite.Components.QTabControl
        Me.QTabPage11 = New Qios.DevSuite.Components.QTabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Myang = New System.Windows.Forms.MaskedTextBox
        Me.Myin = New System.Windows.Forms.MaskedTextBox
        Me.yinmais = New System.Windows.Forms.MaskedTextBox
        Me.yangmais = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.MaskedTextBox21 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox22 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox23 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox24 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox17 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox18 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox19 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox20 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox13 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox14 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox15 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox16 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox9 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox10 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox11 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox12 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox7 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox8 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DIAGYINYANG = New System.Windows.Forms.TextBox
        Me.DIAG2 = New System.Windows.Forms.TextBox
        Me.DIAG = New System.Windows.Forms.TextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.QTabPage12 = New Qios.DevSuite.Components.QTabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.objeyinyang = New System.Windows.Forms.TextBox
        Me.obje2 = New System.Windows.Forms.TextBox
        Me.obje1 = New System.Windows.Forms.TextBox
        Me.oyang = New System.Windows.Forms.MaskedTextBox
        Me.oyin = New System.Windows.Forms.MaskedTextBox
        Me.otamais = New System.Windows.Forms.MaskedTextBox
        Me.otamenos = New System.Windows.Forms.MaskedTextBox
        Me.opcmais = New System.Windows.Forms.MaskedTextBox
        Me.opcmenos = New System.Windows.Forms.MaskedTextBox
        Me.obmais = New System.Windows.Forms.MaskedTextBox
        Me.obmenos = New System.Windows.Forms.MaskedTextBox
        Me.ormais = New System.Windows.Forms.MaskedTextBox
        Me.ormenos = New System.Windows.Forms.MaskedTextBox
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
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.QTabPage13 = New Qios.DevSuite.Components.QTabPage
        Me.Panel6 = New System.Windows.Forms.Panel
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
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.CheckBox256 = New System.Windows.Forms.CheckBox
        Me.CheckBox255 = New System.Windows.Forms.CheckBox
        Me.CheckBox254 = New System.Windows.Forms.CheckBox
        Me.CheckBox253 = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.CheckBox85 = New System.Windows.Forms.CheckBox
        Me.CheckBox86 = New System.Windows.Forms.CheckBox
        Me.CheckBox80 = New System.Windows.Forms.CheckBox
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.CheckBox82 = New System.Windows.Forms.CheckBox
        Me.CheckBox83 = New System.Windows.Forms.CheckBox
        Me.CheckBox84 = New System.Windows.Forms.CheckBox
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.CheckBox78 = New System.Windows.Forms.CheckBox
        Me.CheckBox79 = New System.Windows.Forms.CheckBox
        Me.CheckBox74 = New System.Windows.Forms.CheckBox
        Me.CheckBox75 = New System.Windows.Forms.CheckBox
        Me.CheckBox76 = New System.Windows.Forms.CheckBox
        Me.CheckBox71 = New System.Windows.Forms.CheckBox
        Me.CheckBox72 = New System.Windows.Forms.CheckBox
        Me.CheckBox73 = New System.Windows.Forms.CheckBox
        Me.CheckBox68 = New System.Windows.Forms.CheckBox
        Me.CheckBox69 = New System.Windows.Forms.CheckBox
        Me.CheckBox70 = New System.Windows.Forms.CheckBox
        Me.CheckBox65 = New System.Windows.Forms.CheckBox
        Me.CheckBox66 = New System.Windows.Forms.CheckBox
        Me.CheckBox67 = New System.Windows.Forms.CheckBox
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.ContextMenuStrip3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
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
        CType(Me.tabe1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabe1.SuspendLayout()
        Me.QTabPage1.SuspendLayout()
        Me.fundu.SuspendLayout()
        CType(Me.Tabe2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabe2.SuspendLayout()
        Me.QTabPage14.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.escala, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage15.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.QTabPage16.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.QTabPage17.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.QTabPage18.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.QTabPage19.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.QTabPage20.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.QTabPage21.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.QTabPage22.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.QTabPage23.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.QTabPage2.SuspendLayout()
        Me.LIN.SuspendLayout()
        Me.fundu1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage3.SuspendLayout()
        Me.fundu2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage4.SuspendLayout()
        Me.fundu3.SuspendLayout()
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl1.SuspendLayout()
        Me.QTabPage8.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.QTabPage9.SuspendLayout()
        Me.Panel2.SuspendLayout()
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
        Me.QTabPage10.SuspendLayout()
        Me.Panel3.SuspendLayout()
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
        Me.QTabPage5.SuspendLayout()
        Me.fundu4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage6.SuspendLayout()
        Me.fundu5.SuspendLayout()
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
        Me.QTabPage7.SuspendLayout()
        Me.fundu6.SuspendLayout()
        CType(Me.tratei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tratei.SuspendLayout()
        Me.QTabPage11.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage12.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabPage13.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Name = "Label10"
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Name = "Label20"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem7, Me.ToolStripMenuItem6})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        resources.ApplyResources(Me.ContextMenuStrip3, "ContextMenuStrip3")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton5)
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton4)
        Me.GroupBox5.Controls.Add(Me.CloudStartMenuButton3)
        Me.GroupBox5.Controls.Add(Me.Button6)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'CloudStartMenuButton5
        '
        Me.CloudStartMenuButton5.AnimationOpacityChange = 0.1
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
        Me.CloudStartMenuButton5.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton5.Name = "CloudStartMenuButton5"
        Me.CloudStartMenuButton5.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton5.StartMenuIndex = 0
        Me.CloudStartMenuButton5.TextCentered = True
        Me.CloudStartMenuButton5.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton5.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text
        '
        'CloudStartMenuButton4
        '
        Me.CloudStartMenuButton4.AnimationOpacityChange = 0.1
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
        Me.CloudStartMenuButton4.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton4.Name = "CloudStartMenuButton4"
        Me.CloudStartMenuButton4.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton4.StartMenuIndex = 0
        Me.CloudStartMenuButton4.TextCentered = True
        Me.CloudStartMenuButton4.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton4.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.AnimationOpacityChange = 0.1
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
        Me.CloudStartMenuButton3.MaximumGlowOpacity = 0.8
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton3.StartMenuIndex = 0
        Me.CloudStartMenuButton3.TextCentered = True
        Me.CloudStartMenuButton3.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton3.TextIconRelation = CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum.Text
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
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
        'RibbonButton6
        '
        Me.RibbonButton6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RibbonButton6, "RibbonButton6")
        Me.RibbonButton6.IsFlat = True
        Me.RibbonButton6.IsPressed = False
        Me.RibbonButton6.Name = "RibbonButton6"
        Me.ToolTip1.SetToolTip(Me.RibbonButton6, resources.GetString("RibbonButton6.ToolTip"))
        '
        'RibbonButton5
        '
        Me.RibbonButton5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RibbonButton5, "RibbonButton5")
        Me.RibbonButton5.IsFlat = True
        Me.RibbonButton5.IsPressed = False
        Me.RibbonButton5.Name = "RibbonButton5"
        Me.ToolTip1.SetToolTip(Me.RibbonButton5, resources.GetString("RibbonButton5.ToolTip"))
        '
        'RibbonButton4
        '
        Me.RibbonButton4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RibbonButton4, "RibbonButton4")
        Me.RibbonButton4.IsFlat = True
        Me.RibbonButton4.IsPressed = False
        Me.RibbonButton4.Name = "RibbonButton4"
        Me.ToolTip1.SetToolTip(Me.RibbonButton4, resources.GetString("RibbonButton4.ToolTip"))
        '
        'RibbonButton3
        '
        Me.RibbonButton3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RibbonButton3, "RibbonButton3")
        Me.RibbonButton3.IsFlat = True
        Me.RibbonButton3.IsPressed = False
        Me.RibbonButton3.Name = "RibbonButton3"
        Me.ToolTip1.SetToolTip(Me.RibbonButton3, resources.GetString("RibbonButton3.ToolTip"))
        '
        'RibbonButton2
        '
        Me.RibbonButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RibbonButton2, "RibbonButton2")
        Me.RibbonButton2.IsFlat = True
        Me.RibbonButton2.IsPressed = False
        Me.RibbonButton2.Name = "RibbonButton2"
        Me.ToolTip1.SetToolTip(Me.RibbonButton2, resources.GetString("RibbonButton2.ToolTip"))
        '
        'RibbonButton1
        '
        Me.RibbonButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RibbonButton1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.RibbonButton1, "RibbonButton1")
        Me.RibbonButton1.IsFlat = True
        Me.RibbonButton1.IsPressed = False
        Me.RibbonButton1.Name = "RibbonButton1"
        Me.ToolTip1.SetToolTip(Me.RibbonButton1, resources.GetString("RibbonButton1.ToolTip"))
        '
        'pontostratado
        '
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
        '
        'ColumnHeader48
        '
        resources.ApplyResources(Me.ColumnHeader48, "ColumnHeader48")
        '
        'ColumnHeader49
        '
        resources.ApplyResources(Me.ColumnHeader49, "ColumnHeader49")
        '
        'ColumnHeader50
        '
        resources.ApplyResources(Me.ColumnHeader50, "ColumnHeader50")
        '
        'ColumnHeader57
        '
        resources.ApplyResources(Me.ColumnHeader57, "ColumnHeader57")
        '
        'tratamento
        '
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
        '
        'ColumnHeader23
        '
        resources.ApplyResources(Me.ColumnHeader23, "ColumnHeader23")
        '
        'ColumnHeader24
        '
        resources.ApplyResources(Me.ColumnHeader24, "ColumnHeader24")
        '
        'ColumnHeader25
        '
        resources.ApplyResources(Me.ColumnHeader25, "ColumnHeader25")
        '
        'TableLayoutPanel37
        '
        resources.ApplyResources(Me.TableLayoutPanel37, "TableLayoutPanel37")
        Me.TableLayoutPanel37.Controls.Add(Me.RadioButton67, 2, 0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        '
        'RadioButton67
        '
        resources.ApplyResources(Me.RadioButton67, "RadioButton67")
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.TabStop = True
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label60.Name = "Label60"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'tud
        '
        Me.tud.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.tud, "tud")
        Me.tud.Name = "tud"
        Me.tud.ReadOnly = True
        '
        'dt
        '
        Me.dt.BackColor = System.Drawing.Color.White
        Me.dt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.dt, "dt")
        Me.dt.Name = "dt"
        Me.dt.ReadOnly = True
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        '
        'GroupBox2
        '
        Me.GroupBox2.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        '
        'GroupBox3
        '
        Me.GroupBox3.ForeColor = System.Drawing.Color.MidnightBlue
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label160.Name = "Label160"
        '
        'TableLayoutPanel107
        '
        Me.TableLayoutPanel107.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel107, "TableLayoutPanel107")
        Me.TableLayoutPanel107.Controls.Add(Me.RadioButton193, 1, 0)
        Me.TableLayoutPanel107.Controls.Add(Me.RadioButton194, 2, 0)
        Me.TableLayoutPanel107.Controls.Add(Me.Label161, 0, 0)
        Me.TableLayoutPanel107.Name = "TableLayoutPanel107"
        '
        'RadioButton193
        '
        resources.ApplyResources(Me.RadioButton193, "RadioButton193")
        Me.RadioButton193.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton193.Name = "RadioButton193"
        Me.RadioButton193.UseVisualStyleBackColor = True
        '
        'RadioButton194
        '
        resources.ApplyResources(Me.RadioButton194, "RadioButton194")
        Me.RadioButton194.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton194.Name = "RadioButton194"
        Me.RadioButton194.UseVisualStyleBackColor = True
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label161.Name = "Label161"
        '
        'TableLayoutPanel108
        '
        Me.TableLayoutPanel108.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel108, "TableLayoutPanel108")
        Me.TableLayoutPanel108.Controls.Add(Me.RadioButton195, 1, 0)
        Me.TableLayoutPanel108.Controls.Add(Me.RadioButton196, 2, 0)
        Me.TableLayoutPanel108.Controls.Add(Me.Label162, 0, 0)
        Me.TableLayoutPanel108.Name = "TableLayoutPanel108"
        '
        'RadioButton195
        '
        resources.ApplyResources(Me.RadioButton195, "RadioButton195")
        Me.RadioButton195.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton195.Name = "RadioButton195"
        Me.RadioButton195.UseVisualStyleBackColor = True
        '
        'RadioButton196
        '
        resources.ApplyResources(Me.RadioButton196, "RadioButton196")
        Me.RadioButton196.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton196.Name = "RadioButton196"
        Me.RadioButton196.UseVisualStyleBackColor = True
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label162.Name = "Label162"
        '
        'TableLayoutPanel109
        '
        Me.TableLayoutPanel109.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TableLayoutPanel109, "TableLayoutPanel109")
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox152, 5, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox158, 4, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox159, 3, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox160, 2, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.CheckBox161, 1, 0)
        Me.TableLayoutPanel109.Controls.Add(Me.Label163, 0, 0)
        Me.TableLayoutPanel109.Name = "TableLayoutPanel109"
        '
        'CheckBox152
        '
        resources.ApplyResources(Me.CheckBox152, "CheckBox152")
        Me.CheckBox152.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox152.Name = "CheckBox152"
        Me.CheckBox152.UseVisualStyleBackColor = True
        '
        'CheckBox158
        '
        resources.ApplyResources(Me.CheckBox158, "CheckBox158")
        Me.CheckBox158.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox158.Name = "CheckBox158"
        Me.CheckBox158.UseVisualStyleBackColor = True
        '
        'CheckBox159
        '
        resources.ApplyResources(Me.CheckBox159, "CheckBox159")
        Me.CheckBox159.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox159.Name = "CheckBox159"
        Me.CheckBox159.UseVisualStyleBackColor = True
        '
        'CheckBox160
        '
        resources.ApplyResources(Me.CheckBox160, "CheckBox160")
        Me.CheckBox160.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox160.Name = "CheckBox160"
        Me.CheckBox160.UseVisualStyleBackColor = True
        '
        'CheckBox161
        '
        resources.ApplyResources(Me.CheckBox161, "CheckBox161")
        Me.CheckBox161.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox161.Name = "CheckBox161"
        Me.CheckBox161.UseVisualStyleBackColor = True
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label163.Name = "Label163"
        '
        'TableLayoutPanel110
        '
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
        '
        'CheckBox162
        '
        resources.ApplyResources(Me.CheckBox162, "CheckBox162")
        Me.CheckBox162.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox162.Name = "CheckBox162"
        Me.CheckBox162.UseVisualStyleBackColor = True
        '
        'CheckBox163
        '
        resources.ApplyResources(Me.CheckBox163, "CheckBox163")
        Me.CheckBox163.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox163.Name = "CheckBox163"
        Me.CheckBox163.UseVisualStyleBackColor = True
        '
        'CheckBox164
        '
        resources.ApplyResources(Me.CheckBox164, "CheckBox164")
        Me.CheckBox164.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox164.Name = "CheckBox164"
        Me.CheckBox164.UseVisualStyleBackColor = True
        '
        'CheckBox165
        '
        resources.ApplyResources(Me.CheckBox165, "CheckBox165")
        Me.CheckBox165.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox165.Name = "CheckBox165"
        Me.CheckBox165.UseVisualStyleBackColor = True
        '
        'CheckBox166
        '
        resources.ApplyResources(Me.CheckBox166, "CheckBox166")
        Me.CheckBox166.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox166.Name = "CheckBox166"
        Me.CheckBox166.UseVisualStyleBackColor = True
        '
        'CheckBox167
        '
        resources.ApplyResources(Me.CheckBox167, "CheckBox167")
        Me.CheckBox167.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox167.Name = "CheckBox167"
        Me.CheckBox167.UseVisualStyleBackColor = True
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label164.Name = "Label164"
        '
        'TableLayoutPanel111
        '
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
        '
        'CheckBox168
        '
        resources.ApplyResources(Me.CheckBox168, "CheckBox168")
        Me.CheckBox168.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox168.Name = "CheckBox168"
        Me.CheckBox168.UseVisualStyleBackColor = True
        '
        'CheckBox169
        '
        resources.ApplyResources(Me.CheckBox169, "CheckBox169")
        Me.CheckBox169.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CheckBox169.Name = "CheckBox169"
        Me.CheckBox169.UseVisualStyleBackColor = True
        '
        'CheckBox170
        '
        resources.ApplyResources(Me.CheckBox170, "CheckBox170")
    End Sub

End Class
