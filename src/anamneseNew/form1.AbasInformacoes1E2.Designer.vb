Namespace anamneseNew
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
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
        Me.Label162 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.RibbonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Listquiro = New System.Windows.Forms.ListView
        Me.ColumnHeader54 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader55 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader56 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.quantdef = New System.Windows.Forms.Label
        Me.quanttrat = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.quiropra3 = New System.Windows.Forms.ListView
        Me.ColumnHeader53 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.quiropra2 = New System.Windows.Forms.ListView
        Me.ColumnHeader52 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.quiropra1 = New System.Windows.Forms.ListView
        Me.ColumnHeader51 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.pontostratado = New System.Windows.Forms.ListView
        Me.ColumnHeader48 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader49 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader50 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader57 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.tratamento = New System.Windows.Forms.ListView
        Me.ColumnHeader23 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = DirectCast(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.dt = New System.Windows.Forms.TextBox
        Me.unir = New System.Windows.Forms.RichTextBox
        Me.tud = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.CloudStartMenuButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ANANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.JToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.kryptonCheckSetPalettes = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.kryptonCheckSetStyles = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.kryptonManager = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.toolStripContainer1.ContentPanel.SuspendLayout()
        Me.toolStripContainer1.SuspendLayout()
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
        Me.fundu1.SuspendLayout()
        CType(Me.QTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl2.SuspendLayout()
        Me.QTabPage24.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.QTabPage25.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.QTabPage26.SuspendLayout()
        Me.Panel19.SuspendLayout()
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
        Me.TabPage17.SuspendLayout()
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
        Me.MenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'toolStripContainer1
        '
        '
        'toolStripContainer1.ContentPanel
        '
        Me.toolStripContainer1.ContentPanel.BackColor = System.Drawing.Color.White
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.Button6)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.CloudStartMenuButton5)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.CloudStartMenuButton4)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.tabe1)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.dt)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.unir)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.tud)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.TextBox1)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.Label10)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.Label20)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.CloudStartMenuButton3)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.MenuStrip2)
        Me.toolStripContainer1.ContentPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.toolStripContainer1.ContentPanel.Size = New System.Drawing.Size(1012, 667)
        Me.toolStripContainer1.ContentPanel.Text = "FENLALOR"
        Me.toolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.toolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.toolStripContainer1.Name = "toolStripContainer1"
        Me.toolStripContainer1.Size = New System.Drawing.Size(1012, 692)
        Me.toolStripContainer1.TabIndex = 3
        Me.toolStripContainer1.Text = "toolStripContainer1"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(976, 643)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 39)
        Me.Button6.TabIndex = 428
        Me.Button6.Text = "    Imprimir avaliação"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'CloudStartMenuButton5
        '
        Me.CloudStartMenuButton5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton5.Enabled = False
        Me.CloudStartMenuButton5.Location = New System.Drawing.Point(632, 638)
        Me.CloudStartMenuButton5.Name = "CloudStartMenuButton5"
        Me.CloudStartMenuButton5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.CloudStartMenuButton5.Size = New System.Drawing.Size(135, 47)
        Me.CloudStartMenuButton5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CloudStartMenuButton5.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton5.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton5.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton5.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton5.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton5.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton5.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton5.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton5.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton5.TabIndex = 427
        Me.CloudStartMenuButton5.Text = "Imprimir"
        Me.CloudStartMenuButton5.Values.ExtraText = ""
        Me.CloudStartMenuButton5.Values.Image = Nothing
        Me.CloudStartMenuButton5.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton5.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton5.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton5.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton5.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton5.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton5.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton5.Values.Text = "Imprimir"
        '
        'CloudStartMenuButton4
        '
        Me.CloudStartMenuButton4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton4.Location = New System.Drawing.Point(395, 636)
        Me.CloudStartMenuButton4.Name = "CloudStartMenuButton4"
        Me.CloudStartMenuButton4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.CloudStartMenuButton4.Size = New System.Drawing.Size(189, 47)
        Me.CloudStartMenuButton4.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CloudStartMenuButton4.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton4.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton4.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton4.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton4.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton4.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton4.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton4.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton4.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton4.TabIndex = 426
        Me.CloudStartMenuButton4.Text = "Dados do cliente"
        Me.CloudStartMenuButton4.Values.ExtraText = ""
        Me.CloudStartMenuButton4.Values.Image = Nothing
        Me.CloudStartMenuButton4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton4.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton4.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton4.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton4.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton4.Values.Text = "Dados do cliente"
        '
        'tabe1
        '
        Me.tabe1.ActiveTabPage = Me.QTabPage1
        Me.tabe1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.tabe1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.tabe1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.tabe1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.tabe1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.tabe1.ColorScheme.TabControlBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer)), False)
        Me.tabe1.ColorScheme.TabControlBorder.SetColor("LunaBlue", System.Drawing.Color.Black, False)
        Me.tabe1.Controls.Add(Me.QTabPage1)
        Me.tabe1.Controls.Add(Me.QTabPage2)
        Me.tabe1.Controls.Add(Me.QTabPage3)
        Me.tabe1.Controls.Add(Me.QTabPage4)
        Me.tabe1.Controls.Add(Me.QTabPage5)
        Me.tabe1.Controls.Add(Me.QTabPage6)
        Me.tabe1.Controls.Add(Me.QTabPage7)
        Me.tabe1.FontScope = Qios.DevSuite.Components.QFontScope.LocalToControl
        Me.tabe1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabe1.Location = New System.Drawing.Point(-4, 31)
        Me.tabe1.Name = "tabe1"
        Me.tabe1.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.tabe1.Size = New System.Drawing.Size(1019, 600)
        Me.tabe1.TabIndex = 425
        Me.tabe1.TabStripBottomConfiguration.ButtonConfiguration.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabe1.TabStripBottomConfiguration.FontStyleActive = New Qios.DevSuite.Components.QFontStyle(True, False, True, False)
        Me.tabe1.TabStripBottomConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.tabe1.TabStripRightConfiguration.ButtonConfiguration.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.tabe1.TabStripRightConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.tabe1.TabStripTopConfiguration.ButtonAreaMargin = New Qios.DevSuite.Components.QMargin(0, 5, 15, 0)
        Me.tabe1.TabStripTopConfiguration.ButtonSpacing = -16
        Me.tabe1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.tabe1.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.GrowShrink
        Me.tabe1.Text = "QTabControl1"
        Me.tabe1.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage1
        '
        Me.QTabPage1.ButtonOrder = 0
        Me.QTabPage1.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.Controls.Add(Me.fundu)
        Me.QTabPage1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QTabPage1.Location = New System.Drawing.Point(0, 51)
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage1.Size = New System.Drawing.Size(1017, 547)
        Me.QTabPage1.Text = "Anamnese"
        '
        'fundu
        '
        Me.fundu.Controls.Add(Me.Tabe2)
        Me.fundu.Location = New System.Drawing.Point(0, 0)
        Me.fundu.Name = "fundu"
        Me.fundu.Size = New System.Drawing.Size(1013, 548)
        Me.fundu.TabIndex = 0
        '
        'Tabe2
        '
        Me.Tabe2.ActiveTabPage = Me.QTabPage14
        Me.Tabe2.ColorScheme.CurrentTheme = "LunaBlue"
        Me.Tabe2.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.Tabe2.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.Tabe2.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.Tabe2.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.Tabe2.ColorScheme.TabControlBorder.SetColor("LunaBlue", System.Drawing.Color.White, False)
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
        Me.Tabe2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Tabe2.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabe2.Location = New System.Drawing.Point(3, -3)
        Me.Tabe2.Name = "Tabe2"
        Me.Tabe2.PersistGuid = New System.Guid("f4d551d0-c982-40ca-a319-39e565b1f986")
        Me.Tabe2.Size = New System.Drawing.Size(1008, 536)
        Me.Tabe2.TabIndex = 1
        Me.Tabe2.TabStripBottomConfiguration.ButtonConfiguration.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.Tabe2.TabStripBottomConfiguration.FontStyleActive = New Qios.DevSuite.Components.QFontStyle(True, False, True, False)
        Me.Tabe2.TabStripBottomConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.Tabe2.TabStripRightConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.Tabe2.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.Tabe2.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.GrowShrink
        Me.Tabe2.ToolTipConfiguration.BalloonWindowAppearance.Shape = New Qios.DevSuite.Components.QShape(Qios.DevSuite.Components.QBaseShapeType.RoundedRectangle)
        Me.Tabe2.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage14
        '
        Me.QTabPage14.ButtonOrder = 0
        Me.QTabPage14.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage14.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage14.Controls.Add(Me.Panel7)
        Me.QTabPage14.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QTabPage14.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage14.Name = "QTabPage14"
        Me.QTabPage14.PersistGuid = New System.Guid("f66284f3-16c7-43fe-a332-97f2018b97f3")
        Me.QTabPage14.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage14.Text = "Informações 1"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.Label135)
        Me.Panel7.Controls.Add(Me.RichTextBox2)
        Me.Panel7.Controls.Add(Me.Label187)
        Me.Panel7.Controls.Add(Me.GroupBox21)
        Me.Panel7.Controls.Add(Me.RichTextBox3)
        Me.Panel7.Controls.Add(Me.Label141)
        Me.Panel7.Controls.Add(Me.RichTextBox1)
        Me.Panel7.Controls.Add(Me.Label142)
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1006, 507)
        Me.Panel7.TabIndex = 2
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Location = New System.Drawing.Point(552, 127)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(98, 31)
        Me.Label135.TabIndex = 427
        Me.Label135.Text = "DEMO"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox2.Location = New System.Drawing.Point(37, 158)
        Me.RichTextBox2.MaxLength = 2000
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(935, 168)
        Me.RichTextBox2.TabIndex = 391
        Me.RichTextBox2.Text = ""
        '
        'Label187
        '
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label187.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label187.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label187.Location = New System.Drawing.Point(34, 139)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(355, 24)
        Me.Label187.TabIndex = 396
        Me.Label187.Text = "H.M.A. / Observações"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label192)
        Me.GroupBox21.Controls.Add(Me.escala)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.GroupBox21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox21.Location = New System.Drawing.Point(345, 416)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(319, 76)
        Me.GroupBox21.TabIndex = 395
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Escala analógica"
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label192.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label192.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label192.Location = New System.Drawing.Point(15, 43)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(290, 25)
        Me.Label192.TabIndex = 383
        Me.Label192.Text = "  0    1     2     3     4    5     6    7     8    9   10"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'escala
        '
        Me.escala.BackColor = System.Drawing.Color.White
        Me.escala.Cursor = System.Windows.Forms.Cursors.Hand
        Me.escala.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.escala.LargeChange = 10
        Me.escala.Location = New System.Drawing.Point(15, 18)
        Me.escala.Name = "escala"
        Me.escala.Size = New System.Drawing.Size(289, 42)
        Me.escala.TabIndex = 381
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox3.Location = New System.Drawing.Point(37, 353)
        Me.RichTextBox3.MaxLength = 254
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(935, 61)
        Me.RichTextBox3.TabIndex = 392
        Me.RichTextBox3.Text = ""
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label141.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label141.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label141.Location = New System.Drawing.Point(34, 334)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(293, 16)
        Me.Label141.TabIndex = 394
        Me.Label141.Text = "Quais medicamentos foram prescritos?"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox1.Location = New System.Drawing.Point(37, 34)
        Me.RichTextBox1.MaxLength = 254
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(935, 95)
        Me.RichTextBox1.TabIndex = 390
        Me.RichTextBox1.Text = ""
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label142.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label142.Location = New System.Drawing.Point(34, 15)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(136, 16)
        Me.Label142.TabIndex = 393
        Me.Label142.Text = "Queixa principal"
        '
        'QTabPage15
        '
        Me.QTabPage15.ButtonOrder = 1
        Me.QTabPage15.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage15.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage15.Controls.Add(Me.Panel8)
        Me.QTabPage15.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage15.Name = "QTabPage15"
        Me.QTabPage15.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage15.Size = New System.Drawing.Size(1006, 507)
        Me.QTabPage15.Text = "Inf. 2"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label149)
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
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1006, 507)
        Me.Panel8.TabIndex = 3
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Blue
        Me.Label149.Location = New System.Drawing.Point(454, 238)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(98, 31)
        Me.Label149.TabIndex = 456
        Me.Label149.Text = "DEMO"
        '
        'lesa
        '
        Me.lesa.BackColor = System.Drawing.Color.White
        Me.lesa.Enabled = False
        Me.lesa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lesa.ForeColor = System.Drawing.Color.Black
        Me.lesa.FormattingEnabled = True
        Me.lesa.Items.AddRange(New Object() {"Yin -", "Yang -"})
        Me.lesa.Location = New System.Drawing.Point(356, 154)
        Me.lesa.Name = "lesa"
        Me.lesa.Size = New System.Drawing.Size(92, 24)
        Me.lesa.TabIndex = 455
        '
        'Label174
        '
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label174.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label174.Location = New System.Drawing.Point(288, 149)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(56, 25)
        Me.Label174.TabIndex = 454
        Me.Label174.Text = "Lesão"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'funca
        '
        Me.funca.BackColor = System.Drawing.Color.White
        Me.funca.Enabled = False
        Me.funca.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.funca.ForeColor = System.Drawing.Color.Black
        Me.funca.FormattingEnabled = True
        Me.funca.Items.AddRange(New Object() {"Yin -", "Yang -"})
        Me.funca.Location = New System.Drawing.Point(356, 119)
        Me.funca.Name = "funca"
        Me.funca.Size = New System.Drawing.Size(92, 24)
        Me.funca.TabIndex = 453
        '
        'Label173
        '
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label173.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label173.Location = New System.Drawing.Point(288, 114)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(71, 25)
        Me.Label173.TabIndex = 452
        Me.Label173.Text = "Função"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'humo
        '
        Me.humo.BackColor = System.Drawing.Color.White
        Me.humo.Enabled = False
        Me.humo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.humo.ForeColor = System.Drawing.Color.Black
        Me.humo.FormattingEnabled = True
        Me.humo.Items.AddRange(New Object() {"Yin -", "Yang -"})
        Me.humo.Location = New System.Drawing.Point(356, 86)
        Me.humo.Name = "humo"
        Me.humo.Size = New System.Drawing.Size(92, 24)
        Me.humo.TabIndex = 451
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label158.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label158.Location = New System.Drawing.Point(288, 81)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(56, 25)
        Me.Label158.TabIndex = 450
        Me.Label158.Text = "Humor"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'afetafun
        '
        Me.afetafun.BackColor = System.Drawing.Color.White
        Me.afetafun.Enabled = False
        Me.afetafun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.afetafun.ForeColor = System.Drawing.Color.Black
        Me.afetafun.FormattingEnabled = True
        Me.afetafun.Items.AddRange(New Object() {"Sim", "Não"})
        Me.afetafun.Location = New System.Drawing.Point(144, 119)
        Me.afetafun.Name = "afetafun"
        Me.afetafun.Size = New System.Drawing.Size(92, 24)
        Me.afetafun.TabIndex = 447
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Yin +", "Yang +"})
        Me.ComboBox8.Location = New System.Drawing.Point(205, 19)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(92, 24)
        Me.ComboBox8.TabIndex = 446
        '
        'afetahumor
        '
        Me.afetahumor.BackColor = System.Drawing.Color.White
        Me.afetahumor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.afetahumor.ForeColor = System.Drawing.Color.Black
        Me.afetahumor.FormattingEnabled = True
        Me.afetahumor.Items.AddRange(New Object() {"Sim", "Não"})
        Me.afetahumor.Location = New System.Drawing.Point(144, 86)
        Me.afetahumor.Name = "afetahumor"
        Me.afetahumor.Size = New System.Drawing.Size(92, 24)
        Me.afetahumor.TabIndex = 448
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label143.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label143.Location = New System.Drawing.Point(10, 14)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(219, 25)
        Me.Label143.TabIndex = 422
        Me.Label143.Text = "1. O cliente apresenta-se"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ComboBox21
        '
        Me.ComboBox21.Enabled = False
        Me.ComboBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ComboBox21.ForeColor = System.Drawing.Color.Black
        Me.ComboBox21.FormattingEnabled = True
    End Sub

End Class
End Namespace
