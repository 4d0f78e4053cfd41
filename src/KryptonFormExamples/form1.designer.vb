Namespace KryptonFormExamples
Partial Class form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form1))
        Me.toolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton12 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton13 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton14 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton15 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton17 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.QMainMenu1 = New Qios.DevSuite.Components.QMainMenu
        Me.QMenuItem1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem10 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem11 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem12 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem13 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem23 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem15 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem2 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem14 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem16 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem17 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem5 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem18 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem24 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem32 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem33 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem34 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem35 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem36 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem37 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem38 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem39 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem40 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem41 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem42 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem43 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem44 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem45 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem46 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem47 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem48 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem49 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem50 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem51 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem52 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem53 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem54 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem55 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem56 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem57 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem58 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem59 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem60 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem61 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem62 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem63 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem64 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem65 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem66 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem67 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem68 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem69 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem70 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem71 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem72 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem73 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem74 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem76 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem77 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem78 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem79 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem80 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem81 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem82 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem83 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem84 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem85 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem86 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem75 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem87 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem88 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem30 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem31 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem89 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem90 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem91 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem92 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem93 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem94 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem95 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem96 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem97 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem98 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem99 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem100 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem101 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem102 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem103 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem104 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem105 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem106 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem107 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem108 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem109 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem110 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem111 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem112 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem113 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem114 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem115 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem116 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem117 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem118 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem119 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem120 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem121 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem122 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem123 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem124 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem125 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem21 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem19 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem22 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem20 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem27 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem28 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem29 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem25 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem26 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem3 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem4 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem126 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem127 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem128 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem7 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem8 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem6 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem9 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem129 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonCheckButton4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.thetaSparkle = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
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
        Me.QMenuItem130 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem131 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem132 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.toolStripContainer1.ContentPanel.SuspendLayout()
        Me.toolStripContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'toolStripContainer1
        '
        Me.toolStripContainer1.ContentPanel.BackColor = System.Drawing.Color.White
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.Label2)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.Label1)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.Panel1)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.QMainMenu1)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.KryptonButton2)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.KryptonCheckButton4)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.KryptonCheckButton5)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.thetaSparkle)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.PictureBox1)
        Me.toolStripContainer1.ContentPanel.Controls.Add(Me.MenuStrip2)
        Me.toolStripContainer1.ContentPanel.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.toolStripContainer1.ContentPanel.Size = New System.Drawing.Size(1012, 663)
        Me.toolStripContainer1.ContentPanel.Text = "FENLALOR"
        Me.toolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.toolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.toolStripContainer1.Name = "toolStripContainer1"
        Me.toolStripContainer1.Size = New System.Drawing.Size(1012, 688)
        Me.toolStripContainer1.TabIndex = 3
        Me.toolStripContainer1.Text = "toolStripContainer1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(18, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(346, 109)
        Me.Label2.TabIndex = 426
        Me.Label2.Text = "DEMO"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(500, 478)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(346, 109)
        Me.Label1.TabIndex = 425
        Me.Label1.Text = "DEMO"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.KryptonButton10)
        Me.Panel1.Controls.Add(Me.KryptonButton11)
        Me.Panel1.Controls.Add(Me.KryptonButton12)
        Me.Panel1.Controls.Add(Me.KryptonButton13)
        Me.Panel1.Controls.Add(Me.KryptonButton14)
        Me.Panel1.Controls.Add(Me.KryptonButton15)
        Me.Panel1.Controls.Add(Me.KryptonButton16)
        Me.Panel1.Controls.Add(Me.KryptonButton17)
        Me.Panel1.Location = New System.Drawing.Point(12, 225)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(988, 217)
        Me.Panel1.TabIndex = 424
        Me.Panel1.Visible = False
        '
        'KryptonButton10
        '
        Me.KryptonButton10.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton10.Location = New System.Drawing.Point(20, 16)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton10.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton10.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton10.StateCommon.Border.Rounding = 6
        Me.KryptonButton10.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton10.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton10.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton10.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton10.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton10.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton10.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton10.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton10.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton10.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton10.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton10.TabIndex = 405
        Me.KryptonButton10.Text = "Meridianos e pontos"
        Me.KryptonButton10.Values.ExtraText = ""
        Me.KryptonButton10.Values.Image = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton10.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton10.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton10.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton10.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton10.Values.Text = "Meridianos e pontos"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.AutoSize = True
        Me.KryptonButton11.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton11.Location = New System.Drawing.Point(737, 126)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton11.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton11.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton11.StateCommon.Border.Rounding = 6
        Me.KryptonButton11.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton11.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton11.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton11.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton11.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton11.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton11.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton11.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton11.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton11.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton11.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton11.TabIndex = 412
        Me.KryptonButton11.Text = "Agenda de compromisso"
        Me.KryptonButton11.Values.ExtraText = ""
        Me.KryptonButton11.Values.Image = Nothing
        Me.KryptonButton11.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton11.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton11.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton11.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton11.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton11.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton11.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton11.Values.Text = "Agenda de compromisso"
        '
        'KryptonButton12
        '
        Me.KryptonButton12.AutoSize = True
        Me.KryptonButton12.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton12.Location = New System.Drawing.Point(498, 126)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton12.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton12.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton12.StateCommon.Border.Rounding = 6
        Me.KryptonButton12.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton12.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton12.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton12.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton12.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton12.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton12.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton12.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton12.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton12.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton12.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton12.TabIndex = 411
        Me.KryptonButton12.Text = "Cliente, anamnese"
        Me.KryptonButton12.Values.ExtraText = ""
        Me.KryptonButton12.Values.Image = Nothing
        Me.KryptonButton12.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton12.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton12.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton12.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton12.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton12.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton12.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton12.Values.Text = "Cliente, anamnese"
        '
        'KryptonButton13
        '
        Me.KryptonButton13.AutoSize = True
        Me.KryptonButton13.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton13.Location = New System.Drawing.Point(259, 126)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton13.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton13.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton13.StateCommon.Border.Rounding = 6
        Me.KryptonButton13.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton13.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton13.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton13.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton13.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton13.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton13.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton13.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton13.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton13.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton13.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton13.TabIndex = 410
        Me.KryptonButton13.Text = "Criar, editar e ver aula"
        Me.KryptonButton13.Values.ExtraText = ""
        Me.KryptonButton13.Values.Image = Nothing
        Me.KryptonButton13.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton13.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton13.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton13.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton13.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton13.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton13.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton13.Values.Text = "Criar, editar e ver aula"
        '
        'KryptonButton14
        '
        Me.KryptonButton14.AutoSize = True
        Me.KryptonButton14.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton14.Location = New System.Drawing.Point(20, 126)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton14.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton14.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton14.StateCommon.Border.Rounding = 6
        Me.KryptonButton14.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton14.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton14.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton14.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton14.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton14.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton14.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton14.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton14.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton14.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton14.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton14.TabIndex = 407
        Me.KryptonButton14.Text = "Criar matéria"
        Me.KryptonButton14.Values.ExtraText = ""
        Me.KryptonButton14.Values.Image = Nothing
        Me.KryptonButton14.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton14.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton14.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton14.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton14.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton14.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton14.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton14.Values.Text = "Criar matéria"
        '
        'KryptonButton15
        '
        Me.KryptonButton15.AutoSize = True
        Me.KryptonButton15.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton15.Location = New System.Drawing.Point(737, 16)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton15.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton15.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton15.StateCommon.Border.Rounding = 6
        Me.KryptonButton15.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton15.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton15.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton15.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton15.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton15.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton15.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton15.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton15.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton15.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton15.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton15.TabIndex = 409
        Me.KryptonButton15.Text = "Língua"
        Me.KryptonButton15.Values.ExtraText = ""
        Me.KryptonButton15.Values.Image = Nothing
        Me.KryptonButton15.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton15.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton15.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton15.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton15.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton15.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton15.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton15.Values.Text = "Língua"
        '
        'KryptonButton16
        '
        Me.KryptonButton16.AutoSize = True
        Me.KryptonButton16.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton16.Location = New System.Drawing.Point(498, 16)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton16.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton16.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton16.StateCommon.Border.Rounding = 6
        Me.KryptonButton16.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton16.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton16.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton16.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton16.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton16.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton16.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton16.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton16.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton16.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton16.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton16.TabIndex = 408
        Me.KryptonButton16.Text = "Síndromes"
        Me.KryptonButton16.Values.ExtraText = ""
        Me.KryptonButton16.Values.Image = Nothing
        Me.KryptonButton16.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton16.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton16.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton16.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton16.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton16.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton16.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton16.Values.Text = "Síndromes"
        '
        'KryptonButton17
        '
        Me.KryptonButton17.AutoSize = True
        Me.KryptonButton17.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton17.Location = New System.Drawing.Point(259, 16)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton17.Size = New System.Drawing.Size(231, 75)
        Me.KryptonButton17.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton17.StateCommon.Border.Rounding = 6
        Me.KryptonButton17.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton17.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton17.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton17.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton17.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton17.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton17.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton17.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton17.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton17.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton17.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton17.TabIndex = 406
        Me.KryptonButton17.Text = "Pontos principais"
        Me.KryptonButton17.Values.ExtraText = ""
        Me.KryptonButton17.Values.Image = Nothing
        Me.KryptonButton17.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton17.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton17.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton17.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton17.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton17.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton17.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton17.Values.Text = "Pontos principais"
        '
        'QMainMenu1
        '
        Me.QMainMenu1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QMainMenu1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.Default
        Me.QMainMenu1.ChildMenuConfiguration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu1.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu1.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.Configuration.CanCustomize = False
        Me.QMainMenu1.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.Configuration.IconsVisible = True
        Me.QMainMenu1.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu1.FontScope = Qios.DevSuite.Components.QFontScope.CurrentMenu
        Me.QMainMenu1.LocalFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.QMainMenu1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem1, Me.QMenuItem2, Me.QMenuItem5, Me.QMenuItem3, Me.QMenuItem4, Me.QMenuItem7, Me.QMenuItem8, Me.QMenuItem130, Me.QMenuItem131, Me.QMenuItem132})
        Me.QMainMenu1.Name = "QMainMenu1"
        Me.QMainMenu1.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu1.Size = New System.Drawing.Size(1016, 44)
        Me.QMainMenu1.TabIndex = 423
        Me.QMainMenu1.Text = "QMainMenu1"
        '
        'QMenuItem1
        '
        Me.QMenuItem1.Icon = CType(resources.GetObject("QMenuItem1.Icon"), System.Drawing.Icon)
        Me.QMenuItem1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem10, Me.QMenuItem11, Me.QMenuItem12, Me.QMenuItem13, Me.QMenuItem23, Me.QMenuItem15})
        Me.QMenuItem1.Title = "MTC"
        '
        'QMenuItem10
        '
        Me.QMenuItem10.Icon = CType(resources.GetObject("QMenuItem10.Icon"), System.Drawing.Icon)
        Me.QMenuItem10.ItemName = "&Meridianos e Pontos, Localização, Funções e Anatomia"
        Me.QMenuItem10.Title = "&Meridianos e pontos, localização, funções e anatomia"
        '
        'QMenuItem11
        '
        Me.QMenuItem11.Icon = CType(resources.GetObject("QMenuItem11.Icon"), System.Drawing.Icon)
        Me.QMenuItem11.Title = "&Pontos principais: shu, mu, alarme, tonificar/sedar..."
        '
        'QMenuItem12
        '
        Me.QMenuItem12.Icon = CType(resources.GetObject("QMenuItem12.Icon"), System.Drawing.Icon)
        Me.QMenuItem12.Title = "Sí&ndromes"
        '
        'QMenuItem13
        '
        Me.QMenuItem13.Icon = CType(resources.GetObject("QMenuItem13.Icon"), System.Drawing.Icon)
        Me.QMenuItem13.Title = "&Língua"
        '
        'QMenuItem23
        '
        Me.QMenuItem23.IsSeparator = True
        '
        'QMenuItem15
        '
        Me.QMenuItem15.Icon = CType(resources.GetObject("QMenuItem15.Icon"), System.Drawing.Icon)
        Me.QMenuItem15.Title = "Sair"
        '
        'QMenuItem2
        '
        Me.QMenuItem2.IsSeparator = True
        Me.QMenuItem2.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem14, Me.QMenuItem16, Me.QMenuItem17})
        Me.QMenuItem2.Title = ""
        '
        'QMenuItem14
        '
        Me.QMenuItem14.Icon = CType(resources.GetObject("QMenuItem14.Icon"), System.Drawing.Icon)
        Me.QMenuItem14.Title = "Textos do FENLALOR"
        '
        'QMenuItem16
        '
        Me.QMenuItem16.Icon = CType(resources.GetObject("QMenuItem16.Icon"), System.Drawing.Icon)
        Me.QMenuItem16.Title = "Criar, Editar e Ver Textos"
        '
        'QMenuItem17
        '
        Me.QMenuItem17.Icon = CType(resources.GetObject("QMenuItem17.Icon"), System.Drawing.Icon)
        Me.QMenuItem17.Title = "Criar, Editar e Ver Aulas"
        '
        'QMenuItem5
        '
        Me.QMenuItem5.Icon = CType(resources.GetObject("QMenuItem5.Icon"), System.Drawing.Icon)
        Me.QMenuItem5.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem18, Me.QMenuItem21, Me.QMenuItem19, Me.QMenuItem22, Me.QMenuItem20, Me.QMenuItem25, Me.QMenuItem26})
        Me.QMenuItem5.Title = "AULAS - ESTUDO"
        '
        'QMenuItem18
        '
        Me.QMenuItem18.Icon = CType(resources.GetObject("QMenuItem18.Icon"), System.Drawing.Icon)
        Me.QMenuItem18.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem24, Me.QMenuItem30, Me.QMenuItem31})
        Me.QMenuItem18.Title = "Textos do FENLALOR"
        '
        'QMenuItem24
        '
        Me.QMenuItem24.Icon = CType(resources.GetObject("QMenuItem24.Icon"), System.Drawing.Icon)
        Me.QMenuItem24.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem32, Me.QMenuItem33, Me.QMenuItem34, Me.QMenuItem35, Me.QMenuItem36, Me.QMenuItem37, Me.QMenuItem38, Me.QMenuItem42, Me.QMenuItem55, Me.QMenuItem56, Me.QMenuItem76, Me.QMenuItem77, Me.QMenuItem78, Me.QMenuItem79, Me.QMenuItem80, Me.QMenuItem81, Me.QMenuItem82, Me.QMenuItem83, Me.QMenuItem75, Me.QMenuItem87, Me.QMenuItem88})
        Me.QMenuItem24.Title = "Sobre medicina ocidental"
        '
        'QMenuItem32
        '
        Me.QMenuItem32.Title = "Anatomia, resumo"
        '
        'QMenuItem33
        '
        Me.QMenuItem33.Title = "Anatomia muscular, imagem"
        '
        'QMenuItem34
        '
        Me.QMenuItem34.Title = "Dermátomos, imagem"
        '
        'QMenuItem35
        '
        Me.QMenuItem35.Title = "Divisão anatômica do sistema nervoso"
        '
        'QMenuItem36
        '
        Me.QMenuItem36.Title = "Doenças do sistema nervoso"
        '
        'QMenuItem37
        '
        Me.QMenuItem37.Title = "Histologia"
        '
        'QMenuItem38
        '
        Me.QMenuItem38.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem39, Me.QMenuItem40, Me.QMenuItem41})
        Me.QMenuItem38.Title = "Introdução ao estudo da anatomia descritiva"
        '
        'QMenuItem39
        '
        Me.QMenuItem39.Title = "Introdução"
        '
        'QMenuItem40
        '
        Me.QMenuItem40.Title = "Sistema Locomotor - Crânio"
        '
        'QMenuItem41
        '
        Me.QMenuItem41.Title = "Sistema Locomotor - Coluna"
        '
        'QMenuItem42
        '
        Me.QMenuItem42.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem43, Me.QMenuItem44, Me.QMenuItem45, Me.QMenuItem46, Me.QMenuItem47, Me.QMenuItem48, Me.QMenuItem49, Me.QMenuItem50, Me.QMenuItem51, Me.QMenuItem52, Me.QMenuItem53, Me.QMenuItem54})
        Me.QMenuItem42.Title = "Fisiologia"
        '
        'QMenuItem43
        '
        Me.QMenuItem43.Title = "Biofísica e fisiologia do edema"
        '
        'QMenuItem44
        '
        Me.QMenuItem44.Title = "Fisiologia de membranas"
        '
        'QMenuItem45
        '
        Me.QMenuItem45.Title = "Fisiologia circulatória"
        '
        'QMenuItem46
        '
        Me.QMenuItem46.Title = "Fisiologia cardiovascular"
        '
        'QMenuItem47
        '
        Me.QMenuItem47.Title = "Fisiologia renal"
        '
        'QMenuItem48
        '
        Me.QMenuItem48.Title = "Fisiologia respiratória"
        '
        'QMenuItem49
        '
        Me.QMenuItem49.Title = "Fisiologia do trato gastrintestinal"
        '
        'QMenuItem50
        '
        Me.QMenuItem50.Title = "Os rins e os líquidos corporais"
        '
        'QMenuItem51
        '
        Me.QMenuItem51.Title = "Metabolismo e regulação da temperatura"
        '
        'QMenuItem52
        '
        Me.QMenuItem52.Title = "Células do sangue"
        '
        'QMenuItem53
        '
        Me.QMenuItem53.Title = "Endocrinologia e reprodução"
        '
        'QMenuItem54
        '
        Me.QMenuItem54.Title = "Fisiologia do exercício e treinamento resistivo"
        '
        'QMenuItem55
        '
        Me.QMenuItem55.Title = "Fungos"
        '
        'QMenuItem56
        '
        Me.QMenuItem56.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem57, Me.QMenuItem58, Me.QMenuItem59, Me.QMenuItem60, Me.QMenuItem61, Me.QMenuItem62, Me.QMenuItem63, Me.QMenuItem64, Me.QMenuItem65, Me.QMenuItem66, Me.QMenuItem67, Me.QMenuItem68, Me.QMenuItem69, Me.QMenuItem70, Me.QMenuItem71, Me.QMenuItem72, Me.QMenuItem73, Me.QMenuItem74})
        Me.QMenuItem56.Title = "Medula e encéfalo"
        '
        'QMenuItem57
        '
        Me.QMenuItem57.Title = "Generalidades, forma e estrutura geral"
        '
        'QMenuItem58
        '
        Me.QMenuItem58.Title = "Conexões com os nervos espinhais, topografia vertebromedulares e envoltórios da m" & _
            "edula"
        '
        'QMenuItem59
        '
        Me.QMenuItem59.Title = "Anestesias nos espaços meníngeos"
        '
        'QMenuItem60
        '
        Me.QMenuItem60.Title = "Estrutura do sistema nervoso central"
        '
        'QMenuItem61
        '
        Me.QMenuItem61.Title = "Identificação de tractos e fascículos e vias"
        '
        'QMenuItem62
        '
        Me.QMenuItem62.Title = "Tronco encefálico"
        '
        'QMenuItem63
        '
        Me.QMenuItem63.Title = "Substância cinzenta do bulbo"
        '
        'QMenuItem64
        '
        Me.QMenuItem64.Title = "Subastância branca do bulbo"
        '
        'QMenuItem65
        '
        Me.QMenuItem65.Title = "Formação reticular do bulbo e correlações anatomoclínicas"
        '
        'QMenuItem66
        '
        Me.QMenuItem66.Title = "Tálamo"
        '
        'QMenuItem67
        '
        Me.QMenuItem67.Title = "Relações Tálamo Corticais e Considerações Funcionais sobre o Tálamo"
        '
        'QMenuItem68
        '
        Me.QMenuItem68.Title = "Córtex cerebral"
        '
        'QMenuItem69
        '
        Me.QMenuItem69.Title = "Classificação funcional do córtex"
        '
        'QMenuItem70
        '
        Me.QMenuItem70.Title = "Áreas sensitivas do córtex"
        '
        'QMenuItem71
        '
        Me.QMenuItem71.Title = "Formação reticular"
        '
        'QMenuItem72
        '
        Me.QMenuItem72.Title = "Conexões da formação reticular e controles"
        '
        'QMenuItem73
        '
        Me.QMenuItem73.Title = "Neurônios"
        '
        'QMenuItem74
        '
        Me.QMenuItem74.Title = "Hipotálamo"
        '
        'QMenuItem76
        '
        Me.QMenuItem76.Title = "Miologia"
        '
        'QMenuItem77
        '
        Me.QMenuItem77.Title = "Salmonelas"
        '
        'QMenuItem78
        '
        Me.QMenuItem78.Title = "Sistema digestório"
        '
        'QMenuItem79
        '
        Me.QMenuItem79.Title = "Sistema imunológico"
        '
        'QMenuItem80
        '
        Me.QMenuItem80.Title = "Sistema muscular"
        '
        'QMenuItem81
        '
        Me.QMenuItem81.Title = "Sistema nervoso, fisiologia"
        '
        'QMenuItem82
        '
        Me.QMenuItem82.Title = "Sistema nervoso"
        '
        'QMenuItem83
        '
        Me.QMenuItem83.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem84, Me.QMenuItem85, Me.QMenuItem86})
        Me.QMenuItem83.Title = "Sistema nervoso autônomo"
        '
        'QMenuItem84
        '
        Me.QMenuItem84.Title = "Organização mofofuncional do sistema nervoso autônomo"
        '
        'QMenuItem85
        '
        Me.QMenuItem85.Title = "Organização morfológica e diferenças anatômicas"
        '
        'QMenuItem86
        '
        Me.QMenuItem86.Title = "Aspectos funcionais do sistema nervoso autônomo"
        '
        'QMenuItem75
        '
        Me.QMenuItem75.Title = "Vermes e bactérias - doenças infecciosas"
        '
        'QMenuItem87
        '
        Me.QMenuItem87.Title = "Vírus características gerais e classificação"
        '
        'QMenuItem88
        '
        Me.QMenuItem88.Title = "Vitaminas"
        '
        'QMenuItem30
        '
        Me.QMenuItem30.IsSeparator = True
        '
        'QMenuItem31
        '
        Me.QMenuItem31.Icon = CType(resources.GetObject("QMenuItem31.Icon"), System.Drawing.Icon)
        Me.QMenuItem31.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem89, Me.QMenuItem90, Me.QMenuItem91, Me.QMenuItem99, Me.QMenuItem100, Me.QMenuItem101, Me.QMenuItem102, Me.QMenuItem103, Me.QMenuItem104, Me.QMenuItem105, Me.QMenuItem106, Me.QMenuItem107, Me.QMenuItem108, Me.QMenuItem109, Me.QMenuItem110, Me.QMenuItem111, Me.QMenuItem112, Me.QMenuItem113, Me.QMenuItem114, Me.QMenuItem115, Me.QMenuItem116, Me.QMenuItem117, Me.QMenuItem118, Me.QMenuItem119, Me.QMenuItem120, Me.QMenuItem121, Me.QMenuItem122, Me.QMenuItem123, Me.QMenuItem124, Me.QMenuItem125})
        Me.QMenuItem31.Title = "&Sobre MTC e afins"
        '
        'QMenuItem89
        '
        Me.QMenuItem89.Title = "Noções gerais de acupuntura"
        '
        'QMenuItem90
        '
        Me.QMenuItem90.Title = "Acupuntura constitucional"
        '
        'QMenuItem91
        '
        Me.QMenuItem91.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem92, Me.QMenuItem93, Me.QMenuItem94, Me.QMenuItem95, Me.QMenuItem96, Me.QMenuItem97, Me.QMenuItem98})
        Me.QMenuItem91.Title = "Auriculoterapia chinesa, francesa e protocolos de sistemas"
        '
        'QMenuItem92
        '
        Me.QMenuItem92.Title = "Definição e história"
        '
        'QMenuItem93
        '
        Me.QMenuItem93.Title = "Anatomia"
        '
        'QMenuItem94
        '
        Me.QMenuItem94.Title = "Teoria neuro humoral e diagnóstico"
        '
        'QMenuItem95
        '
        Me.QMenuItem95.Title = "Escola chinesa"
        '
        'QMenuItem96
        '
        Me.QMenuItem96.Title = "Escola francesa"
        '
        'QMenuItem97
        '
        Me.QMenuItem97.Title = "Relação das doenças na medicina ocidental com auriculoterapia"
        '
        'QMenuItem98
        '
        Me.QMenuItem98.Title = "Sistemas e tratamentos"
        '
        'QMenuItem99
        '
        Me.QMenuItem99.Title = "Avaliação psico-orgânica na MTC"
        '
        'QMenuItem100
        '
        Me.QMenuItem100.Title = "Diagnóstico da dor segundo a medicina tradicional chinesa"
        '
        'QMenuItem101
        '
        Me.QMenuItem101.Title = "Diagrama do estimulo da acupuntura, auriculoacupuntura e moxa"
        '
        'QMenuItem102
        '
        Me.QMenuItem102.Title = "Fitoterapia"
        '
        'QMenuItem103
        '
        Me.QMenuItem103.Title = "Fisiognomonia"
        '
        'QMenuItem104
        '
        Me.QMenuItem104.Title = "História da acupuntura"
        '
        'QMenuItem105
        '
        Me.QMenuItem105.Title = "Inter-relações entre zang e fu"
        '
        'QMenuItem106
        '
        Me.QMenuItem106.Title = "Iridologia"
        '
        'QMenuItem107
        '
        Me.QMenuItem107.Title = "Lian gong"
        '
        'QMenuItem108
        '
        Me.QMenuItem108.Title = "Lian gong, exercícios"
        '
        'QMenuItem109
        '
        Me.QMenuItem109.Title = "Manual de biossegurança em acupuntura"
        '
        'QMenuItem110
        '
        Me.QMenuItem110.Title = "Pontos extrameridianos"
        '
        'QMenuItem111
        '
        Me.QMenuItem111.Title = "Pulsologia"
        '
        'QMenuItem112
        '
        Me.QMenuItem112.Title = "Qi, xue e jinye"
        '
        'QMenuItem113
        '
        Me.QMenuItem113.Title = "Quiropraxia"
        '
        'QMenuItem114
        '
        Me.QMenuItem114.Title = "Relações entre zang e fu"
        '
        'QMenuItem115
        '
        Me.QMenuItem115.Title = "Sintomas de excesso e deficiência zang e fu"
        '
        'QMenuItem116
        '
        Me.QMenuItem116.Title = "Sobre os meridianos"
        '
        'QMenuItem117
        '
        Me.QMenuItem117.Title = "Tai Chi Chuan"
        '
        'QMenuItem118
        '
        Me.QMenuItem118.Title = "Tai Chi Chuan - video da forma Yang de 24 movimentos"
        '
        'QMenuItem119
        '
        Me.QMenuItem119.Title = "Teoria da ventosaterapia"
        '
        'QMenuItem120
        '
        Me.QMenuItem120.Title = "Teoria de moxabustão"
        '
        'QMenuItem121
        '
        Me.QMenuItem121.Title = "Teoria do relógio cósmico"
        '
        'QMenuItem122
        '
        Me.QMenuItem122.Title = "Teoria dos cinco elementos"
        '
        'QMenuItem123
        '
        Me.QMenuItem123.Title = "Teoria Yin e Yang"
        '
        'QMenuItem124
        '
        Me.QMenuItem124.Title = "Terapia floral de Bach"
        '
        'QMenuItem125
        '
        Me.QMenuItem125.Title = "Zang e fu"
        '
        'QMenuItem21
        '
        Me.QMenuItem21.IsSeparator = True
        '
        'QMenuItem19
        '
        Me.QMenuItem19.Icon = CType(resources.GetObject("QMenuItem19.Icon"), System.Drawing.Icon)
        Me.QMenuItem19.Title = "Criar, editar e ver textos"
        '
        'QMenuItem22
        '
        Me.QMenuItem22.IsSeparator = True
        '
        'QMenuItem20
        '
        Me.QMenuItem20.Icon = CType(resources.GetObject("QMenuItem20.Icon"), System.Drawing.Icon)
        Me.QMenuItem20.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem27, Me.QMenuItem28, Me.QMenuItem29})
        Me.QMenuItem20.Title = "Criar, editar e ver aulas"
        '
        'QMenuItem27
        '
        Me.QMenuItem27.Icon = CType(resources.GetObject("QMenuItem27.Icon"), System.Drawing.Icon)
        Me.QMenuItem27.Title = "Criar matéria"
        '
        'QMenuItem28
        '
        Me.QMenuItem28.IsSeparator = True
        '
        'QMenuItem29
        '
        Me.QMenuItem29.Icon = CType(resources.GetObject("QMenuItem29.Icon"), System.Drawing.Icon)
        Me.QMenuItem29.Title = "Editar, ver aula das matérias"
        '
        'QMenuItem25
        '
        Me.QMenuItem25.IsSeparator = True
        '
        'QMenuItem26
        '
        Me.QMenuItem26.Icon = CType(resources.GetObject("QMenuItem26.Icon"), System.Drawing.Icon)
        Me.QMenuItem26.Title = "Manual do aluno"
        '
        'QMenuItem3
        '
        Me.QMenuItem3.IsSeparator = True
        Me.QMenuItem3.Title = ""
        '
        'QMenuItem4
        '
        Me.QMenuItem4.Icon = CType(resources.GetObject("QMenuItem4.Icon"), System.Drawing.Icon)
        Me.QMenuItem4.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem126, Me.QMenuItem127, Me.QMenuItem128})
        Me.QMenuItem4.Title = "CLIENTE"
        '
        'QMenuItem126
        '
        Me.QMenuItem126.Icon = CType(resources.GetObject("QMenuItem126.Icon"), System.Drawing.Icon)
        Me.QMenuItem126.Title = "Cliente e anamnese"
        '
        'QMenuItem127
        '
        Me.QMenuItem127.IsSeparator = True
        '
        'QMenuItem128
        '
        Me.QMenuItem128.Icon = CType(resources.GetObject("QMenuItem128.Icon"), System.Drawing.Icon)
        Me.QMenuItem128.Title = "Agenda de compromissos"
        '
        'QMenuItem7
        '
        Me.QMenuItem7.IsSeparator = True
        '
        'QMenuItem8
        '
        Me.QMenuItem8.Icon = CType(resources.GetObject("QMenuItem8.Icon"), System.Drawing.Icon)
        Me.QMenuItem8.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem6, Me.QMenuItem9, Me.QMenuItem129})
        Me.QMenuItem8.Title = "SOBRE O FENLALOR - PESSOAL"
        '
        'QMenuItem6
        '
        Me.QMenuItem6.Icon = CType(resources.GetObject("QMenuItem6.Icon"), System.Drawing.Icon)
        Me.QMenuItem6.Title = "Bibliografia"
        '
        'QMenuItem9
        '
        Me.QMenuItem9.Enabled = False
        Me.QMenuItem9.Icon = CType(resources.GetObject("QMenuItem9.Icon"), System.Drawing.Icon)
        Me.QMenuItem9.Title = "Cadastro pessoal"
        '
        'QMenuItem129
        '
        Me.QMenuItem129.Icon = CType(resources.GetObject("QMenuItem129.Icon"), System.Drawing.Icon)
        Me.QMenuItem129.Title = "Sobre o FENLALOR"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.AutoSize = True
        Me.KryptonButton2.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton2.Location = New System.Drawing.Point(945, 627)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton2.Size = New System.Drawing.Size(64, 27)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateCommon.Border.Rounding = 3
        Me.KryptonButton2.TabIndex = 398
        Me.KryptonButton2.Text = "Left"
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.Text = "Left"
        Me.KryptonButton2.Visible = False
        '
        'KryptonCheckButton4
        '
        Me.KryptonCheckButton4.ButtonStyle = CType(4, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonCheckButton4.Location = New System.Drawing.Point(12, 579)
        Me.KryptonCheckButton4.Name = "KryptonCheckButton4"
        Me.KryptonCheckButton4.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonCheckButton4.Size = New System.Drawing.Size(205, 75)
        Me.KryptonCheckButton4.StateCheckedTracking.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StateCheckedTracking.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StateCheckedTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonCheckButton4.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonCheckButton4.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonCheckButton4.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonCheckButton4.StateNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonCheckButton4.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonCheckButton4.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonCheckButton4.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonCheckButton4.TabIndex = 394
        Me.KryptonCheckButton4.Text = "Agenda de compromisso"
        Me.KryptonCheckButton4.UseMnemonic = False
        Me.KryptonCheckButton4.Values.ExtraText = ""
        Me.KryptonCheckButton4.Values.Image = Nothing
        Me.KryptonCheckButton4.Values.Text = "Agenda de compromisso"
        Me.KryptonCheckButton4.Visible = False
        '
        'KryptonCheckButton5
        '
        Me.KryptonCheckButton5.Checked = True
        Me.KryptonCheckButton5.Location = New System.Drawing.Point(12, 523)
        Me.KryptonCheckButton5.Name = "KryptonCheckButton5"
        Me.KryptonCheckButton5.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonCheckButton5.Size = New System.Drawing.Size(108, 25)
        Me.KryptonCheckButton5.TabIndex = 391
        Me.KryptonCheckButton5.Text = "Teste de controles"
        Me.KryptonCheckButton5.Values.ExtraText = ""
        Me.KryptonCheckButton5.Values.Image = Nothing
        Me.KryptonCheckButton5.Values.Text = "Teste de controles"
        Me.KryptonCheckButton5.Visible = False
        '
        'thetaSparkle
        '
        Me.thetaSparkle.Location = New System.Drawing.Point(12, 492)
        Me.thetaSparkle.Name = "thetaSparkle"
        Me.thetaSparkle.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.thetaSparkle.Size = New System.Drawing.Size(108, 25)
        Me.thetaSparkle.TabIndex = 8
        Me.thetaSparkle.Text = "Teste de controles"
        Me.thetaSparkle.Values.ExtraText = ""
        Me.thetaSparkle.Values.Image = Nothing
        Me.thetaSparkle.Values.Text = "Teste de controles"
        Me.thetaSparkle.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.LOGOaicb
        Me.PictureBox1.Location = New System.Drawing.Point(166, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(680, 616)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 385
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip2
        '
        Me.MenuStrip2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem4, Me.JToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(1014, 28)
        Me.MenuStrip2.TabIndex = 1
        Me.MenuStrip2.Text = "MenuStrip2"
        Me.MenuStrip2.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ANANToolStripMenuItem})
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(69, 24)
        Me.ToolStripMenuItem1.Text = "Cliente"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem2.Text = "Cliente, anamnese"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem3.Text = "Agenda de compromissos"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem6.Text = "2"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem7.Text = "3"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem8.Text = "4"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem9.Text = "5"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem10.Text = "6"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(259, 24)
        Me.ToolStripMenuItem11.Text = "7"
        '
        'ANANToolStripMenuItem
        '
        Me.ANANToolStripMenuItem.Name = "ANANToolStripMenuItem"
        Me.ANANToolStripMenuItem.Size = New System.Drawing.Size(259, 24)
        Me.ANANToolStripMenuItem.Text = "ANAN"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(62, 24)
        Me.ToolStripMenuItem4.Text = "Ajuda"
        '
        'JToolStripMenuItem
        '
        Me.JToolStripMenuItem.Name = "JToolStripMenuItem"
        Me.JToolStripMenuItem.Size = New System.Drawing.Size(22, 24)
        Me.JToolStripMenuItem.Text = "j"
        '
        'kryptonCheckSetPalettes
        '
        '
        'kryptonCheckSetStyles
        '
        '
        'kryptonManager
        '
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "&New"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "&Open"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "&Save"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "&Print"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "C&ut"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "&Copy"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton7.Text = "&Paste"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "He&lp"
        '
        'QMenuItem130
        '
        Me.QMenuItem130.IsSeparator = True
        '
        'QMenuItem131
        '
        Me.QMenuItem131.IsSeparator = True
        '
        'QMenuItem132
        '
        Me.QMenuItem132.Title = "DEMO"
        '
        'form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 688)
        Me.Controls.Add(Me.toolStripContainer1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(1022, 724)
        Me.MinimumSize = New System.Drawing.Size(634, 431)
        Me.Name = "form1"
        Me.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateActive.Header.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateActive.Header.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StateCommon.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.StateCommon.Header.Back.ColorStyle = CType(17, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateCommon.Header.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.StateCommon.Header.Content.LongText.Color2 = System.Drawing.Color.Silver
        Me.StateCommon.Header.Content.LongText.ColorStyle = CType(5, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.StateCommon.Header.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateCommon.Header.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.StateCommon.Header.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.StateCommon.Header.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = "FENLALOR DEMO - Acupuntura Integrada às Ciências Biomédicas"
        Me.TextExtra = "[Esc] Abre/fecha menu de acesso rápido"
        Me.toolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.toolStripContainer1.ContentPanel.PerformLayout()
        Me.toolStripContainer1.ResumeLayout(False)
        Me.toolStripContainer1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
