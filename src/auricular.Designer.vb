Partial Class auricular
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(auricular))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pontoauricular = New System.Windows.Forms.ListView
        Me.ColumnHeader48 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.RadioButton23 = New System.Windows.Forms.RadioButton
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.RadioButton41 = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.RadioButton42 = New System.Windows.Forms.RadioButton
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.RadioButton43 = New System.Windows.Forms.RadioButton
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.RadioButton44 = New System.Windows.Forms.RadioButton
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.RadioButton45 = New System.Windows.Forms.RadioButton
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.RadioButton46 = New System.Windows.Forms.RadioButton
        Me.Panel47 = New System.Windows.Forms.Panel
        Me.RadioButton47 = New System.Windows.Forms.RadioButton
        Me.Panel48 = New System.Windows.Forms.Panel
        Me.RadioButton48 = New System.Windows.Forms.RadioButton
        Me.Panel49 = New System.Windows.Forms.Panel
        Me.RadioButton49 = New System.Windows.Forms.RadioButton
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.RadioButton50 = New System.Windows.Forms.RadioButton
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.RadioButton51 = New System.Windows.Forms.RadioButton
        Me.Panel52 = New System.Windows.Forms.Panel
        Me.RadioButton52 = New System.Windows.Forms.RadioButton
        Me.Panel53 = New System.Windows.Forms.Panel
        Me.RadioButton53 = New System.Windows.Forms.RadioButton
        Me.Panel54 = New System.Windows.Forms.Panel
        Me.RadioButton54 = New System.Windows.Forms.RadioButton
        Me.Panel56 = New System.Windows.Forms.Panel
        Me.RadioButton56 = New System.Windows.Forms.RadioButton
        Me.Panel57 = New System.Windows.Forms.Panel
        Me.RadioButton57 = New System.Windows.Forms.RadioButton
        Me.Panel58 = New System.Windows.Forms.Panel
        Me.RadioButton58 = New System.Windows.Forms.RadioButton
        Me.Panel60 = New System.Windows.Forms.Panel
        Me.RadioButton60 = New System.Windows.Forms.RadioButton
        Me.Panel61 = New System.Windows.Forms.Panel
        Me.RadioButton61 = New System.Windows.Forms.RadioButton
        Me.Panel62 = New System.Windows.Forms.Panel
        Me.RadioButton62 = New System.Windows.Forms.RadioButton
        Me.Panel63 = New System.Windows.Forms.Panel
        Me.RadioButton63 = New System.Windows.Forms.RadioButton
        Me.Panel64 = New System.Windows.Forms.Panel
        Me.RadioButton64 = New System.Windows.Forms.RadioButton
        Me.Panel65 = New System.Windows.Forms.Panel
        Me.RadioButton65 = New System.Windows.Forms.RadioButton
        Me.Panel66 = New System.Windows.Forms.Panel
        Me.RadioButton66 = New System.Windows.Forms.RadioButton
        Me.Panel67 = New System.Windows.Forms.Panel
        Me.RadioButton67 = New System.Windows.Forms.RadioButton
        Me.Panel68 = New System.Windows.Forms.Panel
        Me.RadioButton68 = New System.Windows.Forms.RadioButton
        Me.Panel69 = New System.Windows.Forms.Panel
        Me.RadioButton69 = New System.Windows.Forms.RadioButton
        Me.Panel70 = New System.Windows.Forms.Panel
        Me.RadioButton70 = New System.Windows.Forms.RadioButton
        Me.Panel71 = New System.Windows.Forms.Panel
        Me.RadioButton71 = New System.Windows.Forms.RadioButton
        Me.Panel72 = New System.Windows.Forms.Panel
        Me.RadioButton72 = New System.Windows.Forms.RadioButton
        Me.Panel73 = New System.Windows.Forms.Panel
        Me.RadioButton73 = New System.Windows.Forms.RadioButton
        Me.Panel74 = New System.Windows.Forms.Panel
        Me.RadioButton74 = New System.Windows.Forms.RadioButton
        Me.Panel75 = New System.Windows.Forms.Panel
        Me.RadioButton75 = New System.Windows.Forms.RadioButton
        Me.Panel76 = New System.Windows.Forms.Panel
        Me.RadioButton76 = New System.Windows.Forms.RadioButton
        Me.Panel77 = New System.Windows.Forms.Panel
        Me.RadioButton77 = New System.Windows.Forms.RadioButton
        Me.Panel78 = New System.Windows.Forms.Panel
        Me.RadioButton78 = New System.Windows.Forms.RadioButton
        Me.Panel79 = New System.Windows.Forms.Panel
        Me.RadioButton79 = New System.Windows.Forms.RadioButton
        Me.Panel80 = New System.Windows.Forms.Panel
        Me.RadioButton80 = New System.Windows.Forms.RadioButton
        Me.Panel81 = New System.Windows.Forms.Panel
        Me.RadioButton81 = New System.Windows.Forms.RadioButton
        Me.Panel82 = New System.Windows.Forms.Panel
        Me.RadioButton82 = New System.Windows.Forms.RadioButton
        Me.Panel83 = New System.Windows.Forms.Panel
        Me.RadioButton83 = New System.Windows.Forms.RadioButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RadioButton59 = New System.Windows.Forms.RadioButton
        Me.RadioButton85 = New System.Windows.Forms.RadioButton
        Me.RadioButton86 = New System.Windows.Forms.RadioButton
        Me.RadioButton55 = New System.Windows.Forms.RadioButton
        Me.Panel55 = New System.Windows.Forms.Panel
        Me.Panel59 = New System.Windows.Forms.Panel
        Me.Panel85 = New System.Windows.Forms.Panel
        Me.Panel86 = New System.Windows.Forms.Panel
        Me.quanttrat = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CloudStartMenuButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel75.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.Panel83.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(52, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(463, 664)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'pontoauricular
        '
        Me.pontoauricular.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.pontoauricular.BackColor = System.Drawing.Color.White
        Me.pontoauricular.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader48, Me.ColumnHeader1, Me.ColumnHeader2})
        Me.pontoauricular.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pontoauricular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.pontoauricular.ForeColor = System.Drawing.Color.MidnightBlue
        Me.pontoauricular.FullRowSelect = True
        Me.pontoauricular.GridLines = True
        Me.pontoauricular.HideSelection = False
        Me.pontoauricular.Location = New System.Drawing.Point(536, 30)
        Me.pontoauricular.MultiSelect = False
        Me.pontoauricular.Name = "pontoauricular"
        Me.pontoauricular.RightToLeftLayout = True
        Me.pontoauricular.Size = New System.Drawing.Size(310, 625)
        Me.pontoauricular.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.pontoauricular.TabIndex = 329
        Me.pontoauricular.UseCompatibleStateImageBehavior = False
        Me.pontoauricular.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "Pontos"
        Me.ColumnHeader48.Width = 300
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.RadioButton8)
        Me.Panel1.Location = New System.Drawing.Point(240, 163)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(14, 13)
        Me.Panel1.TabIndex = 349
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton8.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.ForeColor = System.Drawing.Color.Red
        Me.RadioButton8.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton8, "Ação e indicação - Ponto que deve ser usado em todos os" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "procedimentos auriculares, pôr se tratar de um ponto antálgico")
        Me.RadioButton8.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.RadioButton3)
        Me.Panel5.Location = New System.Drawing.Point(241, 191)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(14, 13)
        Me.Panel5.TabIndex = 350
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton3.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.ForeColor = System.Drawing.Color.Red
        Me.RadioButton3.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Ação e indicação - Distúrbios geniturinários, dores pélvicas, impotência, inferti" & _
                "lidade, esterilidade")
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.RadioButton5)
        Me.Panel6.Location = New System.Drawing.Point(195, 115)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(14, 13)
        Me.Panel6.TabIndex = 350
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton5.Enabled = False
        Me.RadioButton5.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.ForeColor = System.Drawing.Color.Red
        Me.RadioButton5.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton5, "Hipotensor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ação e indicação - Regularizar " & _
                "a pressão arterial")
        Me.RadioButton5.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.RadioButton6)
        Me.Panel7.Location = New System.Drawing.Point(129, 180)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(14, 13)
        Me.Panel7.TabIndex = 350
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton6.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton6.ForeColor = System.Drawing.Color.Red
        Me.RadioButton6.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton6.TabIndex = 1
        Me.RadioButton6.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton6, "Ação e indicação - Genitais externos, vulva e escroto, ejaculação precoce," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "varicocele, impot" & _
                "ência sexual e pruridos")
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.RadioButton12)
        Me.Panel8.Location = New System.Drawing.Point(257, 61)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(14, 13)
        Me.Panel8.TabIndex = 350
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton12.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton12.ForeColor = System.Drawing.Color.Red
        Me.RadioButton12.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton12, "Ação e indicação - Alergia, fígado, pressão arterial (alta ou baixa)," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "febre analgesia e do" & _
                "enças auto-imunes")
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.RadioButton13)
        Me.Panel9.Location = New System.Drawing.Point(395, 126)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(14, 13)
        Me.Panel9.TabIndex = 350
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton13.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton13.ForeColor = System.Drawing.Color.Red
        Me.RadioButton13.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton13.TabIndex = 1
        Me.RadioButton13.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton13, "Ação e indicação - Fígado, dores hepáticas," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "doenças auto-imunes")
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.RadioButton14)
        Me.Panel10.Location = New System.Drawing.Point(429, 153)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(14, 13)
        Me.Panel10.TabIndex = 350
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton14.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton14.ForeColor = System.Drawing.Color.Red
        Me.RadioButton14.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton14.TabIndex = 1
        Me.RadioButton14.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton14, "Ação e indicação - doenças auto-imunes, amidalites laringites e" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tabagismo assoc" & _
                "iado com os outros 5 pontos da hélix")
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.RadioButton15)
        Me.Panel11.Location = New System.Drawing.Point(445, 184)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(14, 13)
        Me.Panel11.TabIndex = 350
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton15.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton15.ForeColor = System.Drawing.Color.Red
        Me.RadioButton15.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton15, "Ação e indicação - Psoríase, distúrbios mentais, esquecimentos," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "amnésias, coceira e idem yang" & _
                " do fígado superior")
        Me.RadioButton15.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.Controls.Add(Me.RadioButton16)
        Me.Panel12.Enabled = False
        Me.Panel12.Location = New System.Drawing.Point(458, 246)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(14, 13)
        Me.Panel12.TabIndex = 351
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton16.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton16.ForeColor = System.Drawing.Color.Red
        Me.RadioButton16.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton16.TabIndex = 1
        Me.RadioButton16.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton16, "Ação e indicação - Amigdalite e laringites")
        Me.RadioButton16.UseVisualStyleBackColor = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Controls.Add(Me.RadioButton17)
        Me.Panel13.Enabled = False
        Me.Panel13.Location = New System.Drawing.Point(441, 428)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(14, 13)
        Me.Panel13.TabIndex = 352
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton17.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton17.ForeColor = System.Drawing.Color.Red
        Me.RadioButton17.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton17, "Ação e indicação - Amigdalite e laringites")
        Me.RadioButton17.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.Controls.Add(Me.RadioButton18)
        Me.Panel14.Enabled = False
        Me.Panel14.Location = New System.Drawing.Point(380, 525)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(14, 13)
        Me.Panel14.TabIndex = 353
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton18.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton18.ForeColor = System.Drawing.Color.Red
        Me.RadioButton18.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton18.TabIndex = 1
        Me.RadioButton18.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton18, "Ação e indicação - Amigdalite e laringites")
        Me.RadioButton18.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Controls.Add(Me.RadioButton19)
        Me.Panel15.Location = New System.Drawing.Point(179, 149)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(14, 13)
        Me.Panel15.TabIndex = 354
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton19.Enabled = False
        Me.RadioButton19.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton19.ForeColor = System.Drawing.Color.Red
        Me.RadioButton19.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton19.TabIndex = 1
        Me.RadioButton19.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton19, "Ação e indicação - útero micro-policistico, miomas, cistos," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hemorragias distúrbios da m" & _
                "enstruação, distúrbios relacionados" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ao útero")
        Me.RadioButton19.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.Controls.Add(Me.RadioButton20)
        Me.Panel16.Location = New System.Drawing.Point(238, 113)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(14, 13)
        Me.Panel16.TabIndex = 355
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton20.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton20.ForeColor = System.Drawing.Color.Red
        Me.RadioButton20.Location = New System.Drawing.Point(1, 3)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton20.TabIndex = 1
        Me.RadioButton20.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton20, "Tornozelo")
        Me.RadioButton20.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.Controls.Add(Me.RadioButton21)
        Me.Panel17.Location = New System.Drawing.Point(241, 104)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(14, 13)
        Me.Panel17.TabIndex = 356
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton21.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton21.ForeColor = System.Drawing.Color.Red
        Me.RadioButton21.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton21.TabIndex = 1
        Me.RadioButton21.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton21, "Ação e indicação - Dores do calcanhar, edemas, erupções")
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.Controls.Add(Me.RadioButton22)
        Me.Panel18.Location = New System.Drawing.Point(258, 135)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(14, 13)
        Me.Panel18.TabIndex = 357
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton22.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton22.ForeColor = System.Drawing.Color.Red
        Me.RadioButton22.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton22.TabIndex = 1
        Me.RadioButton22.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton22, "Ação e indicação - Joelho, artrite, luxação, edemas")
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.Controls.Add(Me.RadioButton23)
        Me.Panel19.Location = New System.Drawing.Point(326, 115)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(14, 13)
        Me.Panel19.TabIndex = 358
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton23.Enabled = False
        Me.RadioButton23.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton23.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton23.ForeColor = System.Drawing.Color.Red
        Me.RadioButton23.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton23, "Ação e indicação - Dores, inflamação, artrite, artrose")
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Controls.Add(Me.RadioButton24)
        Me.Panel20.Location = New System.Drawing.Point(373, 172)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(14, 13)
        Me.Panel20.TabIndex = 359
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton24.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton24.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton24.ForeColor = System.Drawing.Color.Red
        Me.RadioButton24.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton24.TabIndex = 1
        Me.RadioButton24.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton24, "Ação e indicação - Síndrome do túnel do canal do carpo, DORT, dores parestesias, " & _
                "paralisias")
        Me.RadioButton24.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Controls.Add(Me.RadioButton25)
        Me.Panel21.Location = New System.Drawing.Point(319, 201)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(14, 13)
        Me.Panel21.TabIndex = 360
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton25.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton25.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton25.ForeColor = System.Drawing.Color.Red
        Me.RadioButton25.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton25.TabIndex = 1
        Me.RadioButton25.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton25, "Ação e indicação - Joelho, artrite, luxação, edemas")
        Me.RadioButton25.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Controls.Add(Me.RadioButton26)
        Me.Panel22.Location = New System.Drawing.Point(267, 211)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(14, 13)
        Me.Panel22.TabIndex = 361
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton26.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton26.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton26.ForeColor = System.Drawing.Color.Red
        Me.RadioButton26.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton26.TabIndex = 1
        Me.RadioButton26.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton26, "Ação e indicação - Dores lombares, lombociatalgia")
        Me.RadioButton26.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.Controls.Add(Me.RadioButton27)
        Me.Panel23.Location = New System.Drawing.Point(151, 210)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(14, 13)
        Me.Panel23.TabIndex = 350
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton27.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton27.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton27.ForeColor = System.Drawing.Color.Red
        Me.RadioButton27.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton27, "Ação e indicação - Simpático, analgésico, antitérmico, regulador geral," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "doenças digestivas, circ" & _
                "ulatórias, ponto analgésico, auxiliar em cirurgia" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "torácica e de abdome")
        Me.RadioButton27.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.Controls.Add(Me.RadioButton28)
        Me.Panel24.Enabled = False
        Me.Panel24.Location = New System.Drawing.Point(386, 246)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(14, 13)
        Me.Panel24.TabIndex = 362
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton28.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton28.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton28.ForeColor = System.Drawing.Color.Red
        Me.RadioButton28.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton28.TabIndex = 1
        Me.RadioButton28.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton28, "Ação e indicação - Dores, cotovelo de tenista (Elbow), edemas, artrites")
        Me.RadioButton28.UseVisualStyleBackColor = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.Controls.Add(Me.RadioButton29)
        Me.Panel25.Enabled = False
        Me.Panel25.Location = New System.Drawing.Point(324, 237)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(14, 13)
        Me.Panel25.TabIndex = 363
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton29.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton29.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton29.ForeColor = System.Drawing.Color.Red
        Me.RadioButton29.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton29.TabIndex = 1
        Me.RadioButton29.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton29, "Ação e indicação - Dores abdominais, doenças digestivas, distúrbios ginecológicos")
        Me.RadioButton29.UseVisualStyleBackColor = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.Controls.Add(Me.RadioButton30)
        Me.Panel26.Enabled = False
        Me.Panel26.Location = New System.Drawing.Point(230, 235)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(14, 13)
        Me.Panel26.TabIndex = 364
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton30.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton30.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton30.ForeColor = System.Drawing.Color.Red
        Me.RadioButton30.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton30.TabIndex = 1
        Me.RadioButton30.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton30, "Ação e indicação - distúrbios da região glútea, ciatalgias," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "processos inflamatórios da r" & _
                "egião glútea")
        Me.RadioButton30.UseVisualStyleBackColor = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.Controls.Add(Me.RadioButton31)
        Me.Panel27.Location = New System.Drawing.Point(182, 222)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(14, 13)
        Me.Panel27.TabIndex = 365
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton31.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton31.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton31.ForeColor = System.Drawing.Color.Red
        Me.RadioButton31.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton31.TabIndex = 1
        Me.RadioButton31.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton31, "Ciatalgia, hérnia discal, lombalgia")
        Me.RadioButton31.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.Controls.Add(Me.RadioButton32)
        Me.Panel28.Enabled = False
        Me.Panel28.Location = New System.Drawing.Point(400, 315)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(14, 13)
        Me.Panel28.TabIndex = 366
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton32.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton32.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton32.ForeColor = System.Drawing.Color.Red
        Me.RadioButton32.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton32.TabIndex = 1
        Me.RadioButton32.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton32, "Ação e indicação - Bursite, dores, mobilidade")
        Me.RadioButton32.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.Controls.Add(Me.RadioButton33)
        Me.Panel29.Enabled = False
        Me.Panel29.Location = New System.Drawing.Point(337, 299)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(14, 13)
        Me.Panel29.TabIndex = 367
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton33.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton33.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton33.ForeColor = System.Drawing.Color.Red
        Me.RadioButton33.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton33.TabIndex = 1
        Me.RadioButton33.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton33, "Ação e indicação - Dores abdominais, doenças digestivas, distúrbios ginecológicos")
        Me.RadioButton33.UseVisualStyleBackColor = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.Controls.Add(Me.RadioButton34)
        Me.Panel30.Enabled = False
        Me.Panel30.Location = New System.Drawing.Point(284, 276)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(14, 13)
        Me.Panel30.TabIndex = 368
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton34.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton34.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton34.ForeColor = System.Drawing.Color.Red
        Me.RadioButton34.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton34.TabIndex = 1
        Me.RadioButton34.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton34, "Ação e indicação - Dores lombares, lombociatalgia")
        Me.RadioButton34.UseVisualStyleBackColor = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.Controls.Add(Me.RadioButton35)
        Me.Panel31.Enabled = False
        Me.Panel31.Location = New System.Drawing.Point(247, 253)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(14, 13)
        Me.Panel31.TabIndex = 369
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton35.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton35.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton35.ForeColor = System.Drawing.Color.Red
        Me.RadioButton35.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton35.TabIndex = 1
        Me.RadioButton35.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton35, "Ação e indicação - Dores lombares, lombociatalgia")
        Me.RadioButton35.UseVisualStyleBackColor = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.Controls.Add(Me.RadioButton36)
        Me.Panel32.Enabled = False
        Me.Panel32.Location = New System.Drawing.Point(131, 315)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(14, 13)
        Me.Panel32.TabIndex = 370
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton36.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton36.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton36.ForeColor = System.Drawing.Color.Red
        Me.RadioButton36.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton36.TabIndex = 1
        Me.RadioButton36.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton36, "Ação e indicação - Hemorróidas - fissuras, dores, distúrbios do reto")
        Me.RadioButton36.UseVisualStyleBackColor = False
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.Controls.Add(Me.RadioButton37)
        Me.Panel33.Enabled = False
        Me.Panel33.Location = New System.Drawing.Point(197, 345)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(14, 13)
        Me.Panel33.TabIndex = 371
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton37.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton37.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton37.ForeColor = System.Drawing.Color.Red
        Me.RadioButton37.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton37.TabIndex = 1
        Me.RadioButton37.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton37, "Ação e indicação - Opressão torácica, ansiedade, depressão, tabagismo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "obesidade, hérnia de hiat" & _
                "o, esofagite de refluxo, azia e distúrbios da respiração")
        Me.RadioButton37.UseVisualStyleBackColor = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.Controls.Add(Me.RadioButton38)
        Me.Panel34.Enabled = False
        Me.Panel34.Location = New System.Drawing.Point(247, 376)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(14, 13)
        Me.Panel34.TabIndex = 372
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton38.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton38.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton38.ForeColor = System.Drawing.Color.Red
        Me.RadioButton38.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton38.TabIndex = 1
        Me.RadioButton38.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton38, "Ação e indicação - Ulceras gastrites, depressão," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ansiedade, obsessão, afetividade")
        Me.RadioButton38.UseVisualStyleBackColor = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.Controls.Add(Me.RadioButton39)
        Me.Panel35.Enabled = False
        Me.Panel35.Location = New System.Drawing.Point(268, 404)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(14, 13)
        Me.Panel35.TabIndex = 373
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton39.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton39.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton39.ForeColor = System.Drawing.Color.Red
        Me.RadioButton39.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton39.TabIndex = 1
        Me.RadioButton39.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton39, "Nervo vago")
        Me.RadioButton39.UseVisualStyleBackColor = False
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.Controls.Add(Me.RadioButton40)
        Me.Panel36.Enabled = False
        Me.Panel36.Location = New System.Drawing.Point(165, 246)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(14, 13)
        Me.Panel36.TabIndex = 374
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton40.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton40.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton40.ForeColor = System.Drawing.Color.Red
        Me.RadioButton40.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton40.TabIndex = 1
        Me.RadioButton40.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton40, "Ação e indicação - Prostatite, hipertrofia da próstata," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "impotência, frigidez, vaginite, infer" & _
                "tilidade, afetividade")
        Me.RadioButton40.UseVisualStyleBackColor = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Panel37.Controls.Add(Me.RadioButton41)
        Me.Panel37.Enabled = False
        Me.Panel37.Location = New System.Drawing.Point(183, 258)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(14, 13)
        Me.Panel37.TabIndex = 375
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton41.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton41.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton41.ForeColor = System.Drawing.Color.Red
        Me.RadioButton41.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton41.TabIndex = 1
        Me.RadioButton41.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton41, "Ação e indicação - Bexiga, vias urinárias, cistites, nefrite, distúrbios urinário" & _
                "s calculo renal," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enurese, retenção urinária, lombalgia, ciatalgia, d" & _
                "or intercostal cefaléias")
        Me.RadioButton41.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(241, 287)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(14, 13)
        Me.Panel2.TabIndex = 377
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.ForeColor = System.Drawing.Color.Red
        Me.RadioButton1.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton1, resources.GetString("RadioButton1.ToolTip"))
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Enabled = False
        Me.Panel3.Location = New System.Drawing.Point(284, 343)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(14, 13)
        Me.Panel3.TabIndex = 378
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.ForeColor = System.Drawing.Color.Red
        Me.RadioButton2.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton2, resources.GetString("RadioButton2.ToolTip"))
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.RadioButton4)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(345, 392)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(14, 13)
        Me.Panel4.TabIndex = 379
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton4.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.ForeColor = System.Drawing.Color.Red
        Me.RadioButton4.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Ação e indicação - Opressão torácica, nevralgia intercostal," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mastite, estimula ou inibe a secr" & _
                "eção Láctea, nódulos das mamas")
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Transparent
        Me.Panel38.Controls.Add(Me.RadioButton7)
        Me.Panel38.Enabled = False
        Me.Panel38.Location = New System.Drawing.Point(387, 398)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(14, 13)
        Me.Panel38.TabIndex = 380
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton7.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.ForeColor = System.Drawing.Color.Red
        Me.RadioButton7.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton7, "Ação e indicação - Artroses, bursites, mobilidades")
        Me.RadioButton7.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.Controls.Add(Me.RadioButton9)
        Me.Panel39.Enabled = False
        Me.Panel39.Location = New System.Drawing.Point(306, 370)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(14, 13)
        Me.Panel39.TabIndex = 381
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton9.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton9.ForeColor = System.Drawing.Color.Red
        Me.RadioButton9.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton9, "Ação e indicação - Alergias, dores tendinosas, dores ligamentosas," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "regurgitações ácidas, boca " & _
                "amarga, irritabilidade, raiva, distúrbios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de afetividade")
        Me.RadioButton9.UseVisualStyleBackColor = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.Controls.Add(Me.RadioButton10)
        Me.Panel40.Enabled = False
        Me.Panel40.Location = New System.Drawing.Point(232, 326)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(14, 13)
        Me.Panel40.TabIndex = 382
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton10.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton10.ForeColor = System.Drawing.Color.Red
        Me.RadioButton10.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton10.TabIndex = 1
        Me.RadioButton10.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton10, "Ação e indicação - distúrbios do intestino delgado, distúrbios cardiovascular," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios dige" & _
                "stivos, angina pectoris, diarréia, dores abdominais, indigestão")
        Me.RadioButton10.UseVisualStyleBackColor = False
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.Controls.Add(Me.RadioButton11)
        Me.Panel41.Enabled = False
        Me.Panel41.Location = New System.Drawing.Point(207, 323)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(14, 13)
        Me.Panel41.TabIndex = 383
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton11.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton11.ForeColor = System.Drawing.Color.Red
        Me.RadioButton11.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton11, "Ceco")
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Transparent
        Me.Panel42.Controls.Add(Me.RadioButton42)
        Me.Panel42.Enabled = False
        Me.Panel42.Location = New System.Drawing.Point(107, 341)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(14, 13)
        Me.Panel42.TabIndex = 384
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton42.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton42.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton42.ForeColor = System.Drawing.Color.Red
        Me.RadioButton42.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton42.TabIndex = 1
        Me.RadioButton42.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton42, "Ação e indicação - Pavilhão auricular, otites externas")
        Me.RadioButton42.UseVisualStyleBackColor = False
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Transparent
        Me.Panel43.Controls.Add(Me.RadioButton43)
        Me.Panel43.Enabled = False
        Me.Panel43.Location = New System.Drawing.Point(125, 358)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(14, 13)
        Me.Panel43.TabIndex = 385
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton43.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton43.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton43.ForeColor = System.Drawing.Color.Red
        Me.RadioButton43.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton43.TabIndex = 1
        Me.RadioButton43.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton43, "Ação e indicação - Hipertireoidismo, hipotireoidismo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios hormonais, distúrbios do " & _
                "crescimento")
        Me.RadioButton43.UseVisualStyleBackColor = False
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Transparent
        Me.Panel44.Controls.Add(Me.RadioButton44)
        Me.Panel44.Enabled = False
        Me.Panel44.Location = New System.Drawing.Point(108, 384)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(14, 13)
        Me.Panel44.TabIndex = 386
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton44.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton44.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton44.ForeColor = System.Drawing.Color.Red
        Me.RadioButton44.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton44.TabIndex = 1
        Me.RadioButton44.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton44, "Ação e indicação - Metabolismo")
        Me.RadioButton44.UseVisualStyleBackColor = False
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Transparent
        Me.Panel45.Controls.Add(Me.RadioButton45)
        Me.Panel45.Enabled = False
        Me.Panel45.Location = New System.Drawing.Point(131, 397)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(14, 13)
        Me.Panel45.TabIndex = 387
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton45.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton45.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton45.ForeColor = System.Drawing.Color.Red
        Me.RadioButton45.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton45.TabIndex = 1
        Me.RadioButton45.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton45, "Ação e indicação - Faringite, laringite, esofagite, distúrbios das cordas vocais" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dores de ga" & _
                "rganta, distúrbios da glote, amidalites, estomatites e distúrbios sexuais")
        Me.RadioButton45.UseVisualStyleBackColor = False
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.Controls.Add(Me.RadioButton46)
        Me.Panel46.Enabled = False
        Me.Panel46.Location = New System.Drawing.Point(107, 415)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(14, 13)
        Me.Panel46.TabIndex = 388
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton46.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton46.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton46.ForeColor = System.Drawing.Color.Red
        Me.RadioButton46.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton46.TabIndex = 1
        Me.RadioButton46.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton46, "Obstrução nasal, sinusite, rinite, corisa, gripe, asma," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dores no nariz, trumáticas ou não," & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tratamento de vícios do fumo e tóxicos, deficiência olfativa")
        Me.RadioButton46.UseVisualStyleBackColor = False
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Transparent
        Me.Panel47.Controls.Add(Me.RadioButton47)
        Me.Panel47.Enabled = False
        Me.Panel47.Location = New System.Drawing.Point(125, 437)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(14, 13)
        Me.Panel47.TabIndex = 389
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton47.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton47.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton47.ForeColor = System.Drawing.Color.Red
        Me.RadioButton47.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton47.TabIndex = 1
        Me.RadioButton47.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton47, "Ação e indicação - Nariz, rinite alérgica," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rinorréia e distúrbios da olfação")
        Me.RadioButton47.UseVisualStyleBackColor = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.Controls.Add(Me.RadioButton48)
        Me.Panel48.Enabled = False
        Me.Panel48.Location = New System.Drawing.Point(105, 455)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(14, 13)
        Me.Panel48.TabIndex = 390
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton48.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton48.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton48.ForeColor = System.Drawing.Color.Red
        Me.RadioButton48.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton48.TabIndex = 1
        Me.RadioButton48.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton48, "Ação e indicação - Fome (tanto + quanto) distúrbios da obesidade, metabolismo")
        Me.RadioButton48.UseVisualStyleBackColor = False
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.Transparent
        Me.Panel49.Controls.Add(Me.RadioButton49)
        Me.Panel49.Enabled = False
        Me.Panel49.Location = New System.Drawing.Point(138, 475)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(14, 13)
        Me.Panel49.TabIndex = 391
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton49.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton49.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton49.ForeColor = System.Drawing.Color.Red
        Me.RadioButton49.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton49.TabIndex = 1
        Me.RadioButton49.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton49, "Ação e indicação - Hipotensão, hipoglicemia," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "diminuição do batimento cardíaco")
        Me.RadioButton49.UseVisualStyleBackColor = False
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.Transparent
        Me.Panel50.Controls.Add(Me.RadioButton50)
        Me.Panel50.Enabled = False
        Me.Panel50.Location = New System.Drawing.Point(121, 518)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(14, 13)
        Me.Panel50.TabIndex = 392
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton50.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton50.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton50.ForeColor = System.Drawing.Color.Red
        Me.RadioButton50.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton50.TabIndex = 1
        Me.RadioButton50.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton50, "Ação e indicação - Olho, astigmatismo, miopia, estrabismo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios em geral da visão")
        Me.RadioButton50.UseVisualStyleBackColor = False
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.Transparent
        Me.Panel51.Controls.Add(Me.RadioButton51)
        Me.Panel51.Enabled = False
        Me.Panel51.Location = New System.Drawing.Point(158, 526)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(14, 13)
        Me.Panel51.TabIndex = 393
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton51.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton51.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton51.ForeColor = System.Drawing.Color.Red
        Me.RadioButton51.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton51.TabIndex = 1
        Me.RadioButton51.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton51, "Ação e indicação - Olho, astigmatismo, miopia, estrabismo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios em geral da visão")
        Me.RadioButton51.UseVisualStyleBackColor = False
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.Transparent
        Me.Panel52.Controls.Add(Me.RadioButton52)
        Me.Panel52.Enabled = False
        Me.Panel52.Location = New System.Drawing.Point(165, 509)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(14, 13)
        Me.Panel52.TabIndex = 394
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton52.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton52.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton52.ForeColor = System.Drawing.Color.Red
        Me.RadioButton52.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton52.TabIndex = 1
        Me.RadioButton52.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton52, "Ação e indicação - Hipotálamo, fome, sede, distúrbios intestinais, cardiovascular" & _
                "es," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "respiratórios, renais, circulatórios, melancolias, depressão, ansie" & _
                "dade e distúrbios do" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "comportamento")
        Me.RadioButton52.UseVisualStyleBackColor = False
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.Transparent
        Me.Panel53.Controls.Add(Me.RadioButton53)
        Me.Panel53.Enabled = False
        Me.Panel53.Location = New System.Drawing.Point(179, 492)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(14, 13)
        Me.Panel53.TabIndex = 395
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton53.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton53.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton53.ForeColor = System.Drawing.Color.Red
        Me.RadioButton53.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton53.TabIndex = 1
        Me.RadioButton53.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton53, "Ação e indicação - Dores em geral, herpes zoster," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "afetividade e distúrbios da latera" & _
                "lidade")
        Me.RadioButton53.UseVisualStyleBackColor = False
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.Transparent
        Me.Panel54.Controls.Add(Me.RadioButton54)
        Me.Panel54.Enabled = False
        Me.Panel54.Location = New System.Drawing.Point(207, 490)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(14, 13)
        Me.Panel54.TabIndex = 396
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton54.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton54.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton54.ForeColor = System.Drawing.Color.Red
        Me.RadioButton54.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton54.TabIndex = 1
        Me.RadioButton54.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton54, resources.GetString("RadioButton54.ToolTip"))
        Me.RadioButton54.UseVisualStyleBackColor = False
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.Transparent
        Me.Panel56.Controls.Add(Me.RadioButton56)
        Me.Panel56.Enabled = False
        Me.Panel56.Location = New System.Drawing.Point(304, 452)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(14, 13)
        Me.Panel56.TabIndex = 398
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton56.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton56.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton56.ForeColor = System.Drawing.Color.Red
        Me.RadioButton56.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton56.TabIndex = 1
        Me.RadioButton56.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton56, "Ação e indicação - Pescoço, tiróide, contração da musculatura do pescoço torcicol" & _
                "o")
        Me.RadioButton56.UseVisualStyleBackColor = False
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Transparent
        Me.Panel57.Controls.Add(Me.RadioButton57)
        Me.Panel57.Enabled = False
        Me.Panel57.Location = New System.Drawing.Point(353, 484)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(14, 13)
        Me.Panel57.TabIndex = 399
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton57.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton57.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton57.ForeColor = System.Drawing.Color.Red
        Me.RadioButton57.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton57.TabIndex = 1
        Me.RadioButton57.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton57, "Ação e indicação - Dores, distúrbios do plexo-braquial, algias torácicas")
        Me.RadioButton57.UseVisualStyleBackColor = False
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Transparent
        Me.Panel58.Controls.Add(Me.RadioButton58)
        Me.Panel58.Enabled = False
        Me.Panel58.Location = New System.Drawing.Point(283, 512)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(14, 13)
        Me.Panel58.TabIndex = 400
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton58.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton58.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton58.ForeColor = System.Drawing.Color.Red
        Me.RadioButton58.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton58.TabIndex = 1
        Me.RadioButton58.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton58, "Ação e indicação - Distúrbios do equilíbrio, sensibilidade cutânea," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ponto antiinflamatório, equili" & _
                "brio psicossomático, afetividade," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cefaléias do ápex do crânio")
        Me.RadioButton58.UseVisualStyleBackColor = False
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Transparent
        Me.Panel60.Controls.Add(Me.RadioButton60)
        Me.Panel60.Enabled = False
        Me.Panel60.Location = New System.Drawing.Point(248, 524)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(14, 13)
        Me.Panel60.TabIndex = 402
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton60.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton60.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton60.ForeColor = System.Drawing.Color.Red
        Me.RadioButton60.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton60.TabIndex = 1
        Me.RadioButton60.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton60, "Ação e indicação - Cefaléias frontais, distúrbios psicossomáticos")
        Me.RadioButton60.UseVisualStyleBackColor = False
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Transparent
        Me.Panel61.Controls.Add(Me.RadioButton61)
        Me.Panel61.Enabled = False
        Me.Panel61.Location = New System.Drawing.Point(227, 525)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(14, 13)
        Me.Panel61.TabIndex = 403
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton61.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton61.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton61.ForeColor = System.Drawing.Color.Red
        Me.RadioButton61.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton61.TabIndex = 1
        Me.RadioButton61.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton61, "Ação e indicação - Cefaléias temporais, e laterais do crânio")
        Me.RadioButton61.UseVisualStyleBackColor = False
        '
        'Panel62
        '
        Me.Panel62.BackColor = System.Drawing.Color.Transparent
        Me.Panel62.Controls.Add(Me.RadioButton62)
        Me.Panel62.Enabled = False
        Me.Panel62.Location = New System.Drawing.Point(294, 554)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(14, 13)
        Me.Panel62.TabIndex = 404
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton62.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton62.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton62.ForeColor = System.Drawing.Color.Red
        Me.RadioButton62.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton62.TabIndex = 1
        Me.RadioButton62.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton62, "Bochecha")
        Me.RadioButton62.UseVisualStyleBackColor = False
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.Transparent
        Me.Panel63.Controls.Add(Me.RadioButton63)
        Me.Panel63.Enabled = False
        Me.Panel63.Location = New System.Drawing.Point(145, 574)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(14, 13)
        Me.Panel63.TabIndex = 405
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton63.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton63.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton63.ForeColor = System.Drawing.Color.Red
        Me.RadioButton63.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton63.TabIndex = 1
        Me.RadioButton63.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton63, "Ação e indicação - dentes, face, dores, inflamações, algias")
        Me.RadioButton63.UseVisualStyleBackColor = False
        '
        'Panel64
        '
        Me.Panel64.BackColor = System.Drawing.Color.Transparent
        Me.Panel64.Controls.Add(Me.RadioButton64)
        Me.Panel64.Enabled = False
        Me.Panel64.Location = New System.Drawing.Point(125, 604)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(14, 13)
        Me.Panel64.TabIndex = 406
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton64.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton64.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton64.ForeColor = System.Drawing.Color.Red
        Me.RadioButton64.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton64.TabIndex = 1
        Me.RadioButton64.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton64, "Ação e indicação - dentes, face, dores, inflamações, algias")
        Me.RadioButton64.UseVisualStyleBackColor = False
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Transparent
        Me.Panel65.Controls.Add(Me.RadioButton65)
        Me.Panel65.Location = New System.Drawing.Point(192, 669)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(14, 13)
        Me.Panel65.TabIndex = 407
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton65.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton65.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton65.ForeColor = System.Drawing.Color.Red
        Me.RadioButton65.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton65.TabIndex = 1
        Me.RadioButton65.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton65, "Ação e indicação - Amigdalite e laringites")
        Me.RadioButton65.UseVisualStyleBackColor = False
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Transparent
        Me.Panel66.Controls.Add(Me.RadioButton66)
        Me.Panel66.Enabled = False
        Me.Panel66.Location = New System.Drawing.Point(183, 302)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(14, 13)
        Me.Panel66.TabIndex = 408
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton66.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton66.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton66.ForeColor = System.Drawing.Color.Red
        Me.RadioButton66.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton66.TabIndex = 1
        Me.RadioButton66.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton66, "Ação e indicação - Pele, diarréias, cólicas abdominais, apendicite," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios respiratórios," & _
                " doenças cutâneas, inflamação das mucosas," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "gengivite, estomatite" & _
                " odontalgias, hemorróidas, desinteria")
        Me.RadioButton66.UseVisualStyleBackColor = False
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Transparent
        Me.Panel67.Controls.Add(Me.RadioButton67)
        Me.Panel67.Enabled = False
        Me.Panel67.Location = New System.Drawing.Point(305, 396)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(14, 13)
        Me.Panel67.TabIndex = 409
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton67.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton67.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton67.ForeColor = System.Drawing.Color.Red
        Me.RadioButton67.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton67.TabIndex = 1
        Me.RadioButton67.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton67, "Ação e indicação, Hemorragias, distúrbios da menstruação, coágulos sanguíneos," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "anemias, edemas, " & _
                "hiper ou hipo salivação, gastrites, ulceras")
        Me.RadioButton67.UseVisualStyleBackColor = False
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.Transparent
        Me.Panel68.Controls.Add(Me.RadioButton68)
        Me.Panel68.Enabled = False
        Me.Panel68.Location = New System.Drawing.Point(174, 359)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(14, 13)
        Me.Panel68.TabIndex = 410
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton68.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton68.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton68.ForeColor = System.Drawing.Color.Red
        Me.RadioButton68.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton68.TabIndex = 1
        Me.RadioButton68.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton68, "Ação e indicação - Boca, aftas, ulcerações na língua e distúrbios em geral")
        Me.RadioButton68.UseVisualStyleBackColor = False
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Transparent
        Me.Panel69.Controls.Add(Me.RadioButton69)
        Me.Panel69.Enabled = False
        Me.Panel69.Location = New System.Drawing.Point(199, 373)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(14, 13)
        Me.Panel69.TabIndex = 411
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton69.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton69.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton69.ForeColor = System.Drawing.Color.Red
        Me.RadioButton69.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton69.TabIndex = 1
        Me.RadioButton69.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton69, "Ação e indicação - Rouquidão, vômitos, dispepsias," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tosse, esofagite de refluxo distúrbio" & _
                "s das cordas vocais")
        Me.RadioButton69.UseVisualStyleBackColor = False
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.Transparent
        Me.Panel70.Controls.Add(Me.RadioButton70)
        Me.Panel70.Enabled = False
        Me.Panel70.Location = New System.Drawing.Point(166, 424)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(14, 13)
        Me.Panel70.TabIndex = 412
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton70.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton70.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton70.ForeColor = System.Drawing.Color.Red
        Me.RadioButton70.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton70.TabIndex = 1
        Me.RadioButton70.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton70, "Ação e indicação - Bronquite, asma, distúrbios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "respiratórios, distúrbios cardíaco")
        Me.RadioButton70.UseVisualStyleBackColor = False
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Transparent
        Me.Panel71.Controls.Add(Me.RadioButton71)
        Me.Panel71.Enabled = False
        Me.Panel71.Location = New System.Drawing.Point(169, 471)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(14, 13)
        Me.Panel71.TabIndex = 413
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton71.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton71.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton71.ForeColor = System.Drawing.Color.Red
        Me.RadioButton71.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton71.TabIndex = 1
        Me.RadioButton71.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton71, "Ação e indicação - Sistema Respiratório e Cardio Vascular, sistema" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "digestório e visceral e sis" & _
                "tema urinário e sexual")
        Me.RadioButton71.UseVisualStyleBackColor = False
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Transparent
        Me.Panel72.Controls.Add(Me.RadioButton72)
        Me.Panel72.Enabled = False
        Me.Panel72.Location = New System.Drawing.Point(146, 494)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(14, 13)
        Me.Panel72.TabIndex = 414
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton72.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton72.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton72.ForeColor = System.Drawing.Color.Red
        Me.RadioButton72.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton72.TabIndex = 1
        Me.RadioButton72.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton72, "Ação e indicação - Distúrbios hormonais")
        Me.RadioButton72.UseVisualStyleBackColor = False
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.Transparent
        Me.Panel73.Controls.Add(Me.RadioButton73)
        Me.Panel73.Enabled = False
        Me.Panel73.Location = New System.Drawing.Point(246, 478)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(14, 13)
        Me.Panel73.TabIndex = 415
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton73.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton73.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton73.ForeColor = System.Drawing.Color.Red
        Me.RadioButton73.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton73.TabIndex = 1
        Me.RadioButton73.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton73, "Ação e indicação - Afetividade, tranqüilizante, distúrbios do sistema" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "endócrino, distúrbios neur" & _
                "ovegetativo, menstruais e enurese")
        Me.RadioButton73.UseVisualStyleBackColor = False
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.Transparent
        Me.Panel74.Controls.Add(Me.RadioButton74)
        Me.Panel74.Enabled = False
        Me.Panel74.Location = New System.Drawing.Point(285, 604)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(14, 13)
        Me.Panel74.TabIndex = 416
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton74.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton74.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton74.ForeColor = System.Drawing.Color.Red
        Me.RadioButton74.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton74.TabIndex = 1
        Me.RadioButton74.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton74, "Ação e indicação - Ouvido do mesmo lado, dores, surdez," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zumbidos e distúrbios em geral")
        Me.RadioButton74.UseVisualStyleBackColor = False
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.Transparent
        Me.Panel75.Controls.Add(Me.RadioButton75)
        Me.Panel75.Enabled = False
        Me.Panel75.Location = New System.Drawing.Point(208, 564)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(14, 13)
        Me.Panel75.TabIndex = 417
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton75.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton75.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton75.ForeColor = System.Drawing.Color.Red
        Me.RadioButton75.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton75.TabIndex = 1
        Me.RadioButton75.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton75, "Aftas, estomatite herpética")
        Me.RadioButton75.UseVisualStyleBackColor = False
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Transparent
        Me.Panel76.Controls.Add(Me.RadioButton76)
        Me.Panel76.Location = New System.Drawing.Point(217, 611)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(14, 13)
        Me.Panel76.TabIndex = 418
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton76.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton76.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton76.ForeColor = System.Drawing.Color.Red
        Me.RadioButton76.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton76.TabIndex = 1
        Me.RadioButton76.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton76, "Ação e indicação - Olho do mesmo lado, miopia, astigmatismo," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lacrimejamentos dores, ardor, vi" & _
                "são embaçada, distúrbios em geral")
        Me.RadioButton76.UseVisualStyleBackColor = False
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.Transparent
        Me.Panel77.Controls.Add(Me.RadioButton77)
        Me.Panel77.Location = New System.Drawing.Point(204, 650)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(14, 13)
        Me.Panel77.TabIndex = 419
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton77.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton77.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton77.ForeColor = System.Drawing.Color.Red
        Me.RadioButton77.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton77.TabIndex = 1
        Me.RadioButton77.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton77, "Ação e indicação - Garganta e Amídalas - dores, infecções, inflamações," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "rouquidão, distúrbios n" & _
                "as cordas vocais, aftas e distúrbios da fala")
        Me.RadioButton77.UseVisualStyleBackColor = False
        '
        'Panel78
        '
        Me.Panel78.BackColor = System.Drawing.Color.Transparent
        Me.Panel78.Controls.Add(Me.RadioButton78)
        Me.Panel78.Enabled = False
        Me.Panel78.Location = New System.Drawing.Point(259, 603)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(14, 13)
        Me.Panel78.TabIndex = 420
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton78.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton78.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton78.ForeColor = System.Drawing.Color.Red
        Me.RadioButton78.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton78.TabIndex = 1
        Me.RadioButton78.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton78, "Ação e indicação - Face, acnes, espinhas, dores e distúrbios em geral")
        Me.RadioButton78.UseVisualStyleBackColor = False
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.Controls.Add(Me.RadioButton79)
        Me.Panel79.Enabled = False
        Me.Panel79.Location = New System.Drawing.Point(395, 530)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(14, 13)
        Me.Panel79.TabIndex = 421
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton79.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton79.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton79.ForeColor = System.Drawing.Color.Red
        Me.RadioButton79.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton79.TabIndex = 1
        Me.RadioButton79.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton79, "Ação e indicação - A linha do câncer é uma região onde pode-se encontrar todos os" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios" & _
                " psicossomáticos, trata-se ai os distúrbios do emocional e afetividade")
        Me.RadioButton79.UseVisualStyleBackColor = False
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.Transparent
        Me.Panel80.Controls.Add(Me.RadioButton80)
        Me.Panel80.Enabled = False
        Me.Panel80.Location = New System.Drawing.Point(319, 596)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(14, 13)
        Me.Panel80.TabIndex = 422
        '
        'RadioButton80
        '
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton80.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton80.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton80.ForeColor = System.Drawing.Color.Red
        Me.RadioButton80.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton80.TabIndex = 1
        Me.RadioButton80.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton80, "Ação e indicação - A linha do câncer é uma região onde pode-se encontrar todos os" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios" & _
                " psicossomáticos, trata-se ai os distúrbios do emocional e afetividade")
        Me.RadioButton80.UseVisualStyleBackColor = False
        '
        'Panel81
        '
        Me.Panel81.BackColor = System.Drawing.Color.Transparent
        Me.Panel81.Controls.Add(Me.RadioButton81)
        Me.Panel81.Location = New System.Drawing.Point(269, 642)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(14, 13)
        Me.Panel81.TabIndex = 423
        '
        'RadioButton81
        '
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton81.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton81.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton81.ForeColor = System.Drawing.Color.Red
        Me.RadioButton81.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton81.TabIndex = 1
        Me.RadioButton81.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton81, "Ação e indicação - A linha do câncer é uma região onde pode-se encontrar todos os" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios" & _
                " psicossomáticos, trata-se ai os distúrbios do emocional e afetividade")
        Me.RadioButton81.UseVisualStyleBackColor = False
        '
        'Panel82
        '
        Me.Panel82.BackColor = System.Drawing.Color.Transparent
        Me.Panel82.Controls.Add(Me.RadioButton82)
        Me.Panel82.Location = New System.Drawing.Point(199, 680)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(14, 13)
        Me.Panel82.TabIndex = 424
        '
        'RadioButton82
        '
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton82.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton82.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton82.ForeColor = System.Drawing.Color.Red
        Me.RadioButton82.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton82.TabIndex = 1
        Me.RadioButton82.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton82, "Ação e indicação - A linha do câncer é uma região onde pode-se encontrar todos os" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios" & _
                " psicossomáticos, trata-se ai os distúrbios do emocional e afetividade")
        Me.RadioButton82.UseVisualStyleBackColor = False
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.Transparent
        Me.Panel83.Controls.Add(Me.RadioButton83)
        Me.Panel83.Enabled = False
        Me.Panel83.Location = New System.Drawing.Point(217, 428)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(14, 13)
        Me.Panel83.TabIndex = 425
        '
        'RadioButton83
        '
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton83.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton83.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton83.ForeColor = System.Drawing.Color.Red
        Me.RadioButton83.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton83.TabIndex = 1
        Me.RadioButton83.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton83, "Ação e indicação - Distúrbios cardio vascular, anginas," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios circulatórios risos sem" & _
                " motivos, distúrbios mentais")
        Me.RadioButton83.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 500
        Me.ToolTip1.AutoPopDelay = 5000000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton59.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton59.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton59.ForeColor = System.Drawing.Color.Red
        Me.RadioButton59.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton59.TabIndex = 1
        Me.RadioButton59.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton59, "Ação e indicação - Pele, urticárias, eczemas, pruridos, alergias," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios respiratórios, trist" & _
                "ezas, opressão torácica")
        Me.RadioButton59.UseVisualStyleBackColor = False
        '
        'RadioButton85
        '
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton85.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton85.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton85.ForeColor = System.Drawing.Color.Red
        Me.RadioButton85.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton85.TabIndex = 1
        Me.RadioButton85.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton85, "Ação e indicação - Pele, urticárias, eczemas, pruridos, alergias," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "distúrbios respiratórios, trist" & _
                "ezas, opressão torácica")
        Me.RadioButton85.UseVisualStyleBackColor = False
        '
        'RadioButton86
        '
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton86.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton86.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton86.ForeColor = System.Drawing.Color.Red
        Me.RadioButton86.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton86.TabIndex = 1
        Me.RadioButton86.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton86, "Ação e indicação - Calculo distúrbios urinários, cólica renal," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "micção difícil dores penianas," &
                " calculo renal")
        Me.RadioButton86.UseVisualStyleBackColor = False
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton55.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RadioButton55.FlatAppearance.CheckedBackColor = System.Drawing.Color.Blue
        Me.RadioButton55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton55.ForeColor = System.Drawing.Color.Red
        Me.RadioButton55.Location = New System.Drawing.Point(1, 0)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton55.TabIndex = 1
        Me.RadioButton55.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton55, "Todas as afecções relacionadas com a coluna dorsal")
        Me.RadioButton55.UseVisualStyleBackColor = False
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Transparent
        Me.Panel55.Controls.Add(Me.RadioButton55)
        Me.Panel55.Enabled = False
        Me.Panel55.Location = New System.Drawing.Point(324, 369)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(14, 13)
        Me.Panel55.TabIndex = 427
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Transparent
        Me.Panel59.Controls.Add(Me.RadioButton59)
        Me.Panel59.Enabled = False
        Me.Panel59.Location = New System.Drawing.Point(205, 447)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(14, 13)
        Me.Panel59.TabIndex = 428
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.Transparent
        Me.Panel85.Controls.Add(Me.RadioButton85)
        Me.Panel85.Enabled = False
        Me.Panel85.Location = New System.Drawing.Point(207, 408)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(14, 13)
        Me.Panel85.TabIndex = 427
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Transparent
        Me.Panel86.Controls.Add(Me.RadioButton86)
        Me.Panel86.Enabled = False
        Me.Panel86.Location = New System.Drawing.Point(209, 283)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(14, 13)
        Me.Panel86.TabIndex = 429
        '
        'quanttrat
        '
        Me.quanttrat.AutoSize = True
        Me.quanttrat.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.quanttrat.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quanttrat.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.quanttrat.Location = New System.Drawing.Point(565, 665)
        Me.quanttrat.Name = "quanttrat"
        Me.quanttrat.Size = New System.Drawing.Size(217, 24)
        Me.quanttrat.TabIndex = 430
        Me.quanttrat.Text = "Quantidade de pontos"
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(536, 586)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(310, 108)
        Me.GroupBox15.TabIndex = 431
        Me.GroupBox15.TabStop = False
        '
        'KryptonButton2
        '
        Me.KryptonButton2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton2.Location = New System.Drawing.Point(855, 229)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        Me.KryptonButton2.Size = New System.Drawing.Size(142, 73)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.StateCommon.Border.Rounding = 6
        Me.KryptonButton2.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton2.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton2.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton2.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton2.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton2.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton2.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton2.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton2.TabIndex = 449
        Me.KryptonButton2.Text = "Apagar ponto"
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.Text = "Apagar ponto"
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(855, 397)
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        Me.CloudStartMenuButton3.Size = New System.Drawing.Size(142, 73)
        Me.CloudStartMenuButton3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                        Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CloudStartMenuButton3.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton3.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton3.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton3.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton3.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton3.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton3.TabIndex = 448
        Me.CloudStartMenuButton3.Text = "Sair"
        Me.CloudStartMenuButton3.Values.ExtraText = ""
        Me.CloudStartMenuButton3.Values.Image = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton3.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton3.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton3.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton3.Values.Text = "Sair"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(401, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(205, 24)
        Me.Label10.TabIndex = 450
        Me.Label10.Text = "Acupuntura aurícular"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Location = New System.Drawing.Point(90, 85)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(98, 31)
        Me.Label135.TabIndex = 451
        Me.Label135.Text = "DEMO"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(390, 350)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 31)
        Me.Label1.TabIndex = 452
        Me.Label1.Text = "DEMO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(268, 524)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 31)
        Me.Label2.TabIndex = 453
        Me.Label2.Text = "DEMO"
        '
        'auricular
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1006, 698)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.KryptonButton2)
        Me.Controls.Add(Me.CloudStartMenuButton3)
        Me.Controls.Add(Me.Panel86)
        Me.Controls.Add(Me.Panel85)
        Me.Controls.Add(Me.Panel59)
        Me.Controls.Add(Me.Panel55)
        Me.Controls.Add(Me.Panel83)
        Me.Controls.Add(Me.Panel82)
        Me.Controls.Add(Me.Panel81)
        Me.Controls.Add(Me.Panel80)
        Me.Controls.Add(Me.Panel79)
        Me.Controls.Add(Me.Panel78)
        Me.Controls.Add(Me.Panel77)
        Me.Controls.Add(Me.Panel76)
        Me.Controls.Add(Me.Panel75)
        Me.Controls.Add(Me.Panel74)
        Me.Controls.Add(Me.Panel73)
        Me.Controls.Add(Me.Panel72)
        Me.Controls.Add(Me.Panel71)
        Me.Controls.Add(Me.Panel70)
        Me.Controls.Add(Me.Panel69)
        Me.Controls.Add(Me.Panel68)
        Me.Controls.Add(Me.Panel67)
        Me.Controls.Add(Me.Panel66)
        Me.Controls.Add(Me.Panel65)
        Me.Controls.Add(Me.Panel64)
        Me.Controls.Add(Me.Panel63)
        Me.Controls.Add(Me.Panel62)
        Me.Controls.Add(Me.Panel61)
        Me.Controls.Add(Me.Panel60)
        Me.Controls.Add(Me.Panel58)
        Me.Controls.Add(Me.Panel57)
        Me.Controls.Add(Me.Panel56)
        Me.Controls.Add(Me.Panel54)
        Me.Controls.Add(Me.Panel53)
        Me.Controls.Add(Me.Panel52)
        Me.Controls.Add(Me.Panel51)
        Me.Controls.Add(Me.Panel50)
        Me.Controls.Add(Me.Panel49)
        Me.Controls.Add(Me.Panel48)
        Me.Controls.Add(Me.Panel47)
        Me.Controls.Add(Me.Panel46)
        Me.Controls.Add(Me.Panel45)
        Me.Controls.Add(Me.Panel44)
        Me.Controls.Add(Me.Panel43)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pontoauricular)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.quanttrat)
        Me.Controls.Add(Me.GroupBox15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "auricular"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel85.PerformLayout()
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
