Partial Class HIPOHIPER
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HIPOHIPER))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel25 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel35 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel36 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel37 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel38 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel39 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel40 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel41 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel42 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel43 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel44 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel45 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel46 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel47 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel48 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel49 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel50 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel51 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel53 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel54 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel55 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel56 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel57 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel58 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel63 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel64 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel65 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel66 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel71 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel72 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel73 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel74 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel79 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel80 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel81 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel82 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel87 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel88 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel89 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel90 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel95 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel96 = New System.Windows.Forms.LinkLabel
        Me.PINEL = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.qualmeridiano = New System.Windows.Forms.Label
        Me.CINCOYIN = New System.Windows.Forms.TableLayoutPanel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LinkLabel52 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel60 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel61 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel59 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel62 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel67 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel68 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel69 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel70 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel75 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel76 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel77 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel78 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel83 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel84 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel85 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel86 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel91 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel92 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel93 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel94 = New System.Windows.Forms.LinkLabel
        Me.PINEL.SuspendLayout()
        Me.CINCOYIN.SuspendLayout()
        Me.SuspendLayout()
        '
        'Balao
        '
        Me.Balao.AutomaticDelay = 1000
        Me.Balao.AutoPopDelay = 10000
        Me.Balao.ForeColor = System.Drawing.Color.Black
        Me.Balao.InitialDelay = 1000
        Me.Balao.IsBalloon = True
        Me.Balao.ReshowDelay = 300
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel3.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = System.Drawing.Color.White
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel3.Location = New System.Drawing.Point(166, 3)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel3.TabIndex = 19
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "P9"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel3, "Clique")
        '
        'LinkLabel5
        '
        Me.LinkLabel5.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel5.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.ForeColor = System.Drawing.Color.White
        Me.LinkLabel5.Location = New System.Drawing.Point(431, 3)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(53, 23)
        Me.LinkLabel5.TabIndex = 21
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "P5"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel5, "Clique")
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel2.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.ForeColor = System.Drawing.Color.White
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel2.Location = New System.Drawing.Point(557, 3)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel2.TabIndex = 18
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "P10"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel2, "Clique")
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel1.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.White
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.Location = New System.Drawing.Point(229, 3)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel1.TabIndex = 23
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "BP3"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel1, "Clique")
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel4.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.ForeColor = System.Drawing.Color.White
        Me.LinkLabel4.Location = New System.Drawing.Point(355, 3)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel4.TabIndex = 24
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "C8"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel4, "Clique")
        '
        'LinkLabel6
        '
        Me.LinkLabel6.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel6.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.ForeColor = System.Drawing.Color.White
        Me.LinkLabel6.Location = New System.Drawing.Point(292, 3)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel6.TabIndex = 25
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "P10"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel6, "Clique")
        '
        'LinkLabel7
        '
        Me.LinkLabel7.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel7.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.ForeColor = System.Drawing.Color.White
        Me.LinkLabel7.Location = New System.Drawing.Point(494, 3)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(53, 23)
        Me.LinkLabel7.TabIndex = 26
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "R10"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel7, "Clique")
        '
        'LinkLabel8
        '
        Me.LinkLabel8.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel8.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.ForeColor = System.Drawing.Color.White
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel8.Location = New System.Drawing.Point(620, 3)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel8.TabIndex = 27
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "C8"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel8, "Clique")
        '
        'LinkLabel9
        '
        Me.LinkLabel9.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel9.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.ForeColor = System.Drawing.Color.White
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel9.Location = New System.Drawing.Point(166, 32)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel9.TabIndex = 28
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "R7"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel9, "Clique")
        '
        'LinkLabel10
        '
        Me.LinkLabel10.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel10.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.ForeColor = System.Drawing.Color.White
        Me.LinkLabel10.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel10.Location = New System.Drawing.Point(229, 32)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel10.TabIndex = 29
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "P8"
        Me.LinkLabel10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel10, "Clique")
        '
        'LinkLabel11
        '
        Me.LinkLabel11.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel11.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.ForeColor = System.Drawing.Color.White
        Me.LinkLabel11.Location = New System.Drawing.Point(292, 32)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel11.TabIndex = 30
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "R3"
        Me.LinkLabel11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel11, "Clique")
        '
        'LinkLabel12
        '
        Me.LinkLabel12.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel12.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.ForeColor = System.Drawing.Color.White
        Me.LinkLabel12.Location = New System.Drawing.Point(355, 32)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel12.TabIndex = 31
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "BP3"
        Me.LinkLabel12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel12, "Clique")
        '
        'LinkLabel13
        '
        Me.LinkLabel13.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel13.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.ForeColor = System.Drawing.Color.White
        Me.LinkLabel13.Location = New System.Drawing.Point(431, 32)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel13.TabIndex = 32
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "R1"
        Me.LinkLabel13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel13, "Clique")
        '
        'LinkLabel14
        '
        Me.LinkLabel14.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel14.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.ForeColor = System.Drawing.Color.White
        Me.LinkLabel14.Location = New System.Drawing.Point(494, 32)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel14.TabIndex = 33
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "F1"
        Me.LinkLabel14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel14, "Clique")
        '
        'LinkLabel15
        '
        Me.LinkLabel15.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel15.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.ForeColor = System.Drawing.Color.White
        Me.LinkLabel15.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel15.Location = New System.Drawing.Point(557, 32)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel15.TabIndex = 34
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "R3"
        Me.LinkLabel15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel15, "Clique")
        '
        'LinkLabel16
        '
        Me.LinkLabel16.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel16.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.ForeColor = System.Drawing.Color.White
        Me.LinkLabel16.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel16.Location = New System.Drawing.Point(620, 32)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel16.TabIndex = 35
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "BP3"
        Me.LinkLabel16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel16, "Clique")
        '
        'LinkLabel17
        '
        Me.LinkLabel17.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel17.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.ForeColor = System.Drawing.Color.White
        Me.LinkLabel17.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel17.Location = New System.Drawing.Point(166, 61)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel17.TabIndex = 36
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "F8"
        Me.LinkLabel17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel17, "Clique")
        '
        'LinkLabel18
        '
        Me.LinkLabel18.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel18.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel18.ForeColor = System.Drawing.Color.White
        Me.LinkLabel18.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel18.Location = New System.Drawing.Point(229, 61)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel18.TabIndex = 37
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "R10"
        Me.LinkLabel18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel18, "Clique")
        '
        'LinkLabel19
        '
        Me.LinkLabel19.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel19.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel19.ForeColor = System.Drawing.Color.White
        Me.LinkLabel19.Location = New System.Drawing.Point(292, 61)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel19.TabIndex = 38
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "F4"
        Me.LinkLabel19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel19, "Clique")
        '
        'LinkLabel20
        '
        Me.LinkLabel20.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel20.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel20.ForeColor = System.Drawing.Color.White
        Me.LinkLabel20.Location = New System.Drawing.Point(355, 61)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel20.TabIndex = 39
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "P8"
        Me.LinkLabel20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel20, "Clique")
        '
        'LinkLabel21
        '
        Me.LinkLabel21.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel21.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel21.ForeColor = System.Drawing.Color.White
        Me.LinkLabel21.Location = New System.Drawing.Point(431, 61)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel21.TabIndex = 40
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "F2"
        Me.LinkLabel21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel21, "Clique")
        '
        'LinkLabel22
        '
        Me.LinkLabel22.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel22.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel22.ForeColor = System.Drawing.Color.White
        Me.LinkLabel22.Location = New System.Drawing.Point(494, 61)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel22.TabIndex = 41
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "C8"
        Me.LinkLabel22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel22, "Clique")
        '
        'LinkLabel23
        '
        Me.LinkLabel23.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel23.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel23.ForeColor = System.Drawing.Color.White
        Me.LinkLabel23.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel23.Location = New System.Drawing.Point(557, 61)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel23.TabIndex = 42
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "F4"
        Me.LinkLabel23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel23, "Clique")
        '
        'LinkLabel24
        '
        Me.LinkLabel24.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel24.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel24.ForeColor = System.Drawing.Color.White
        Me.LinkLabel24.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel24.Location = New System.Drawing.Point(620, 61)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel24.TabIndex = 43
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "P8"
        Me.LinkLabel24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel24, "Clique")
        '
        'LinkLabel25
        '
        Me.LinkLabel25.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel25.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel25.ForeColor = System.Drawing.Color.White
        Me.LinkLabel25.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel25.Location = New System.Drawing.Point(166, 90)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel25.TabIndex = 44
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "C9"
        Me.LinkLabel25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel25, "Clique")
        '
        'LinkLabel26
        '
        Me.LinkLabel26.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel26.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel26.ForeColor = System.Drawing.Color.White
        Me.LinkLabel26.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel26.Location = New System.Drawing.Point(229, 90)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel26.TabIndex = 45
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "F1"
        Me.LinkLabel26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel26, "Clique")
        '
        'LinkLabel27
        '
        Me.LinkLabel27.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel27.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel27.ForeColor = System.Drawing.Color.White
        Me.LinkLabel27.Location = New System.Drawing.Point(292, 90)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel27.TabIndex = 46
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "C3"
        Me.LinkLabel27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel27, "Clique")
        '
        'LinkLabel28
        '
        Me.LinkLabel28.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel28.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel28.ForeColor = System.Drawing.Color.White
        Me.LinkLabel28.Location = New System.Drawing.Point(355, 90)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel28.TabIndex = 47
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "R10"
        Me.LinkLabel28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel28, "Clique")
        '
        'LinkLabel29
        '
        Me.LinkLabel29.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel29.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel29.ForeColor = System.Drawing.Color.White
        Me.LinkLabel29.Location = New System.Drawing.Point(431, 90)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel29.TabIndex = 48
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "C7"
        Me.LinkLabel29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel29, "Clique")
        '
        'LinkLabel30
        '
        Me.LinkLabel30.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel30.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel30.ForeColor = System.Drawing.Color.White
        Me.LinkLabel30.Location = New System.Drawing.Point(494, 90)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel30.TabIndex = 49
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "BP3"
        Me.LinkLabel30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel30, "Clique")
        '
        'LinkLabel31
        '
        Me.LinkLabel31.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel31.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel31.ForeColor = System.Drawing.Color.White
        Me.LinkLabel31.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel31.Location = New System.Drawing.Point(557, 90)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel31.TabIndex = 50
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "C3"
        Me.LinkLabel31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel31, "Clique")
        '
        'LinkLabel32
        '
        Me.LinkLabel32.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel32.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel32.ForeColor = System.Drawing.Color.White
        Me.LinkLabel32.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel32.Location = New System.Drawing.Point(620, 90)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel32.TabIndex = 51
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "R10"
        Me.LinkLabel32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel32, "Clique")
        '
        'LinkLabel33
        '
        Me.LinkLabel33.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel33.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel33.ForeColor = System.Drawing.Color.White
        Me.LinkLabel33.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel33.Location = New System.Drawing.Point(166, 119)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel33.TabIndex = 52
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "BP2"
        Me.LinkLabel33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel33, "Clique")
        '
        'LinkLabel34
        '
        Me.LinkLabel34.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel34.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel34.ForeColor = System.Drawing.Color.White
        Me.LinkLabel34.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel34.Location = New System.Drawing.Point(229, 119)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel34.TabIndex = 53
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "C8"
        Me.LinkLabel34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel34, "Clique")
        '
        'LinkLabel35
        '
        Me.LinkLabel35.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel35.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel35.ForeColor = System.Drawing.Color.White
        Me.LinkLabel35.Location = New System.Drawing.Point(292, 119)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel35.TabIndex = 54
        Me.LinkLabel35.TabStop = True
        Me.LinkLabel35.Text = "BP1"
        Me.LinkLabel35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel35, "Clique")
        '
        'LinkLabel36
        '
        Me.LinkLabel36.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel36.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel36.ForeColor = System.Drawing.Color.White
        Me.LinkLabel36.Location = New System.Drawing.Point(355, 119)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel36.TabIndex = 55
        Me.LinkLabel36.TabStop = True
        Me.LinkLabel36.Text = "F1"
        Me.LinkLabel36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel36, "Clique")
        '
        'LinkLabel37
        '
        Me.LinkLabel37.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel37.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel37.ForeColor = System.Drawing.Color.White
        Me.LinkLabel37.Location = New System.Drawing.Point(431, 119)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel37.TabIndex = 56
        Me.LinkLabel37.TabStop = True
        Me.LinkLabel37.Text = "BP5"
        Me.LinkLabel37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel37, "Clique")
        '
        'LinkLabel38
        '
        Me.LinkLabel38.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel38.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel38.ForeColor = System.Drawing.Color.White
        Me.LinkLabel38.Location = New System.Drawing.Point(494, 119)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel38.TabIndex = 57
        Me.LinkLabel38.TabStop = True
        Me.LinkLabel38.Text = "P8"
        Me.LinkLabel38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel38, "Clique")
        '
        'LinkLabel39
        '
        Me.LinkLabel39.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel39.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel39.ForeColor = System.Drawing.Color.White
        Me.LinkLabel39.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel39.Location = New System.Drawing.Point(557, 119)
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel39.TabIndex = 58
        Me.LinkLabel39.TabStop = True
        Me.LinkLabel39.Text = "BP1"
        Me.LinkLabel39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel39, "Clique")
        '
        'LinkLabel40
        '
        Me.LinkLabel40.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel40.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel40.ForeColor = System.Drawing.Color.White
        Me.LinkLabel40.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel40.Location = New System.Drawing.Point(620, 119)
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel40.TabIndex = 59
        Me.LinkLabel40.TabStop = True
        Me.LinkLabel40.Text = "F1"
        Me.LinkLabel40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel40, "Clique")
        '
        'LinkLabel41
        '
        Me.LinkLabel41.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel41.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel41.ForeColor = System.Drawing.Color.White
        Me.LinkLabel41.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel41.Location = New System.Drawing.Point(166, 148)
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel41.TabIndex = 60
        Me.LinkLabel41.TabStop = True
        Me.LinkLabel41.Text = "IG11"
        Me.LinkLabel41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel41, "Clique")
        '
        'LinkLabel42
        '
        Me.LinkLabel42.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel42.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel42.ForeColor = System.Drawing.Color.White
        Me.LinkLabel42.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel42.Location = New System.Drawing.Point(229, 148)
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel42.TabIndex = 61
        Me.LinkLabel42.TabStop = True
        Me.LinkLabel42.Text = "E36"
        Me.LinkLabel42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel42, "Clique")
        '
        'LinkLabel43
        '
        Me.LinkLabel43.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel43.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel43.ForeColor = System.Drawing.Color.White
        Me.LinkLabel43.Location = New System.Drawing.Point(292, 148)
        Me.LinkLabel43.Name = "LinkLabel43"
        Me.LinkLabel43.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel43.TabIndex = 62
        Me.LinkLabel43.TabStop = True
        Me.LinkLabel43.Text = "IG5"
        Me.LinkLabel43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel43, "Clique")
        '
        'LinkLabel44
        '
        Me.LinkLabel44.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel44.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel44.ForeColor = System.Drawing.Color.White
        Me.LinkLabel44.Location = New System.Drawing.Point(494, 148)
        Me.LinkLabel44.Name = "LinkLabel44"
        Me.LinkLabel44.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel44.TabIndex = 63
        Me.LinkLabel44.TabStop = True
        Me.LinkLabel44.Text = "B66"
        Me.LinkLabel44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel44, "Clique")
        '
        'LinkLabel45
        '
        Me.LinkLabel45.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel45.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel45.ForeColor = System.Drawing.Color.White
        Me.LinkLabel45.Location = New System.Drawing.Point(431, 148)
        Me.LinkLabel45.Name = "LinkLabel45"
        Me.LinkLabel45.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel45.TabIndex = 64
        Me.LinkLabel45.TabStop = True
        Me.LinkLabel45.Text = "IG2"
        Me.LinkLabel45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel45, "Clique")
        '
        'LinkLabel46
        '
        Me.LinkLabel46.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel46.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel46.ForeColor = System.Drawing.Color.White
        Me.LinkLabel46.Location = New System.Drawing.Point(355, 148)
        Me.LinkLabel46.Name = "LinkLabel46"
        Me.LinkLabel46.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel46.TabIndex = 65
        Me.LinkLabel46.TabStop = True
        Me.LinkLabel46.Text = "ID5"
        Me.LinkLabel46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel46, "Clique")
        '
        'LinkLabel47
        '
        Me.LinkLabel47.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel47.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel47.ForeColor = System.Drawing.Color.White
        Me.LinkLabel47.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel47.Location = New System.Drawing.Point(557, 148)
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel47.TabIndex = 66
        Me.LinkLabel47.TabStop = True
        Me.LinkLabel47.Text = "IG5"
        Me.LinkLabel47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel47, "Clique")
        '
        'LinkLabel48
        '
        Me.LinkLabel48.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel48.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel48.ForeColor = System.Drawing.Color.White
        Me.LinkLabel48.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel48.Location = New System.Drawing.Point(620, 148)
        Me.LinkLabel48.Name = "LinkLabel48"
        Me.LinkLabel48.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel48.TabIndex = 67
        Me.LinkLabel48.TabStop = True
        Me.LinkLabel48.Text = "ID5"
        Me.LinkLabel48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel48, "Clique")
        '
        'LinkLabel49
        '
        Me.LinkLabel49.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel49.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel49.ForeColor = System.Drawing.Color.White
        Me.LinkLabel49.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel49.Location = New System.Drawing.Point(166, 177)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel49.TabIndex = 74
        Me.LinkLabel49.TabStop = True
        Me.LinkLabel49.Text = "B67"
        Me.LinkLabel49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel49, "Clique")
        '
        'LinkLabel50
        '
        Me.LinkLabel50.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel50.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel50.ForeColor = System.Drawing.Color.White
        Me.LinkLabel50.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel50.Location = New System.Drawing.Point(229, 177)
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel50.TabIndex = 75
        Me.LinkLabel50.TabStop = True
        Me.LinkLabel50.Text = "IG1"
        Me.LinkLabel50.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel50, "Clique")
        '
        'LinkLabel51
        '
        Me.LinkLabel51.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel51.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel51.ForeColor = System.Drawing.Color.White
        Me.LinkLabel51.Location = New System.Drawing.Point(494, 177)
        Me.LinkLabel51.Name = "LinkLabel51"
        Me.LinkLabel51.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel51.TabIndex = 76
        Me.LinkLabel51.TabStop = True
        Me.LinkLabel51.Text = "VB41"
        Me.LinkLabel51.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel51, "Clique")
        '
        'LinkLabel53
        '
        Me.LinkLabel53.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel53.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel53.ForeColor = System.Drawing.Color.White
        Me.LinkLabel53.Location = New System.Drawing.Point(355, 177)
        Me.LinkLabel53.Name = "LinkLabel53"
        Me.LinkLabel53.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel53.TabIndex = 77
        Me.LinkLabel53.TabStop = True
        Me.LinkLabel53.Text = "E36"
        Me.LinkLabel53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel53, "Clique")
        '
        'LinkLabel54
        '
        Me.LinkLabel54.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel54.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel54.ForeColor = System.Drawing.Color.White
        Me.LinkLabel54.Location = New System.Drawing.Point(431, 177)
        Me.LinkLabel54.Name = "LinkLabel54"
        Me.LinkLabel54.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel54.TabIndex = 78
        Me.LinkLabel54.TabStop = True
        Me.LinkLabel54.Text = "B65"
        Me.LinkLabel54.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel54, "Clique")
        '
        'LinkLabel55
        '
        Me.LinkLabel55.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel55.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel55.ForeColor = System.Drawing.Color.White
        Me.LinkLabel55.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel55.Location = New System.Drawing.Point(557, 177)
        Me.LinkLabel55.Name = "LinkLabel55"
        Me.LinkLabel55.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel55.TabIndex = 79
        Me.LinkLabel55.TabStop = True
        Me.LinkLabel55.Text = "B54"
        Me.LinkLabel55.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel55, "Clique")
        '
        'LinkLabel56
        '
        Me.LinkLabel56.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel56.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel56.ForeColor = System.Drawing.Color.White
        Me.LinkLabel56.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel56.Location = New System.Drawing.Point(620, 177)
        Me.LinkLabel56.Name = "LinkLabel56"
        Me.LinkLabel56.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel56.TabIndex = 80
        Me.LinkLabel56.TabStop = True
        Me.LinkLabel56.Text = "E36"
        Me.LinkLabel56.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel56, "Clique")
        '
        'LinkLabel57
        '
        Me.LinkLabel57.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel57.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel57.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel57.ForeColor = System.Drawing.Color.White
        Me.LinkLabel57.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel57.Location = New System.Drawing.Point(166, 206)
        Me.LinkLabel57.Name = "LinkLabel57"
        Me.LinkLabel57.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel57.TabIndex = 81
        Me.LinkLabel57.TabStop = True
        Me.LinkLabel57.Text = "VB43"
        Me.LinkLabel57.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel57, "Clique")
        '
        'LinkLabel58
        '
        Me.LinkLabel58.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel58.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel58.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel58.ForeColor = System.Drawing.Color.White
        Me.LinkLabel58.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel58.Location = New System.Drawing.Point(229, 206)
        Me.LinkLabel58.Name = "LinkLabel58"
        Me.LinkLabel58.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel58.TabIndex = 82
        Me.LinkLabel58.TabStop = True
        Me.LinkLabel58.Text = "B66"
        Me.LinkLabel58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel58, "Clique")
        '
        'LinkLabel63
        '
        Me.LinkLabel63.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel63.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel63.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel63.ForeColor = System.Drawing.Color.White
        Me.LinkLabel63.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel63.Location = New System.Drawing.Point(557, 206)
        Me.LinkLabel63.Name = "LinkLabel63"
        Me.LinkLabel63.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel63.TabIndex = 86
        Me.LinkLabel63.TabStop = True
        Me.LinkLabel63.Text = "VB44"
        Me.LinkLabel63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel63, "Clique")
        '
        'LinkLabel64
        '
        Me.LinkLabel64.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel64.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel64.ForeColor = System.Drawing.Color.White
        Me.LinkLabel64.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel64.Location = New System.Drawing.Point(620, 206)
        Me.LinkLabel64.Name = "LinkLabel64"
        Me.LinkLabel64.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel64.TabIndex = 87
        Me.LinkLabel64.TabStop = True
        Me.LinkLabel64.Text = "IG1"
        Me.LinkLabel64.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel64, "Clique")
        '
        'LinkLabel65
        '
        Me.LinkLabel65.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel65.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel65.ForeColor = System.Drawing.Color.White
        Me.LinkLabel65.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel65.Location = New System.Drawing.Point(166, 235)
        Me.LinkLabel65.Name = "LinkLabel65"
        Me.LinkLabel65.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel65.TabIndex = 88
        Me.LinkLabel65.TabStop = True
        Me.LinkLabel65.Text = "ID3"
        Me.LinkLabel65.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel65, "Clique")
        '
        'LinkLabel66
        '
        Me.LinkLabel66.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel66.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel66.ForeColor = System.Drawing.Color.White
        Me.LinkLabel66.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel66.Location = New System.Drawing.Point(229, 235)
        Me.LinkLabel66.Name = "LinkLabel66"
        Me.LinkLabel66.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel66.TabIndex = 89
        Me.LinkLabel66.TabStop = True
        Me.LinkLabel66.Text = "VB41"
        Me.LinkLabel66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel66, "Clique")
        '
        'LinkLabel71
        '
        Me.LinkLabel71.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel71.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel71.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel71.ForeColor = System.Drawing.Color.White
        Me.LinkLabel71.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel71.Location = New System.Drawing.Point(557, 235)
        Me.LinkLabel71.Name = "LinkLabel71"
        Me.LinkLabel71.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel71.TabIndex = 94
        Me.LinkLabel71.TabStop = True
        Me.LinkLabel71.Text = "ID2"
        Me.LinkLabel71.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel71, "Clique")
        '
        'LinkLabel72
        '
        Me.LinkLabel72.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel72.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel72.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel72.ForeColor = System.Drawing.Color.White
        Me.LinkLabel72.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel72.Location = New System.Drawing.Point(620, 235)
        Me.LinkLabel72.Name = "LinkLabel72"
        Me.LinkLabel72.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel72.TabIndex = 95
        Me.LinkLabel72.TabStop = True
        Me.LinkLabel72.Text = "B66"
        Me.LinkLabel72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel72, "Clique")
        '
        'LinkLabel73
        '
        Me.LinkLabel73.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel73.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel73.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel73.ForeColor = System.Drawing.Color.White
        Me.LinkLabel73.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel73.Location = New System.Drawing.Point(166, 264)
        Me.LinkLabel73.Name = "LinkLabel73"
        Me.LinkLabel73.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel73.TabIndex = 96
        Me.LinkLabel73.TabStop = True
        Me.LinkLabel73.Text = "E41"
        Me.LinkLabel73.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel73, "Clique")
        '
        'LinkLabel74
        '
        Me.LinkLabel74.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel74.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel74.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel74.ForeColor = System.Drawing.Color.White
        Me.LinkLabel74.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel74.Location = New System.Drawing.Point(229, 264)
        Me.LinkLabel74.Name = "LinkLabel74"
        Me.LinkLabel74.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel74.TabIndex = 97
        Me.LinkLabel74.TabStop = True
        Me.LinkLabel74.Text = "ID5"
        Me.LinkLabel74.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel74, "Clique")
        '
        'LinkLabel79
        '
        Me.LinkLabel79.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel79.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel79.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel79.ForeColor = System.Drawing.Color.White
        Me.LinkLabel79.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel79.Location = New System.Drawing.Point(557, 264)
        Me.LinkLabel79.Name = "LinkLabel79"
        Me.LinkLabel79.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel79.TabIndex = 102
        Me.LinkLabel79.TabStop = True
        Me.LinkLabel79.Text = "E43"
        Me.LinkLabel79.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel79, "Clique")
        '
        'LinkLabel80
        '
        Me.LinkLabel80.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel80.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel80.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel80.ForeColor = System.Drawing.Color.White
        Me.LinkLabel80.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel80.Location = New System.Drawing.Point(620, 264)
        Me.LinkLabel80.Name = "LinkLabel80"
        Me.LinkLabel80.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel80.TabIndex = 103
        Me.LinkLabel80.TabStop = True
        Me.LinkLabel80.Text = "VB41"
        Me.LinkLabel80.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel80, "Clique")
        '
        'LinkLabel81
        '
        Me.LinkLabel81.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel81.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel81.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel81.ForeColor = System.Drawing.Color.White
        Me.LinkLabel81.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel81.Location = New System.Drawing.Point(166, 293)
        Me.LinkLabel81.Name = "LinkLabel81"
        Me.LinkLabel81.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel81.TabIndex = 104
        Me.LinkLabel81.TabStop = True
        Me.LinkLabel81.Text = "PC9"
        Me.LinkLabel81.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel81, "Clique")
        '
        'LinkLabel82
        '
        Me.LinkLabel82.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel82.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel82.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel82.ForeColor = System.Drawing.Color.White
        Me.LinkLabel82.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel82.Location = New System.Drawing.Point(229, 293)
        Me.LinkLabel82.Name = "LinkLabel82"
        Me.LinkLabel82.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel82.TabIndex = 105
        Me.LinkLabel82.TabStop = True
        Me.LinkLabel82.Text = "F1"
        Me.LinkLabel82.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel82, "Clique")
        '
        'LinkLabel87
        '
        Me.LinkLabel87.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel87.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel87.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel87.ForeColor = System.Drawing.Color.White
        Me.LinkLabel87.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel87.Location = New System.Drawing.Point(557, 293)
        Me.LinkLabel87.Name = "LinkLabel87"
        Me.LinkLabel87.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel87.TabIndex = 110
        Me.LinkLabel87.TabStop = True
        Me.LinkLabel87.Text = "PC3"
        Me.LinkLabel87.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel87, "Clique")
        '
        'LinkLabel88
        '
        Me.LinkLabel88.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel88.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel88.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel88.ForeColor = System.Drawing.Color.White
        Me.LinkLabel88.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel88.Location = New System.Drawing.Point(620, 293)
        Me.LinkLabel88.Name = "LinkLabel88"
        Me.LinkLabel88.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel88.TabIndex = 111
        Me.LinkLabel88.TabStop = True
        Me.LinkLabel88.Text = "R10"
        Me.LinkLabel88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel88, "Clique")
        '
        'LinkLabel89
        '
        Me.LinkLabel89.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel89.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel89.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel89.ForeColor = System.Drawing.Color.White
        Me.LinkLabel89.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel89.Location = New System.Drawing.Point(166, 322)
        Me.LinkLabel89.Name = "LinkLabel89"
        Me.LinkLabel89.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel89.TabIndex = 112
        Me.LinkLabel89.TabStop = True
        Me.LinkLabel89.Text = "TA3"
        Me.LinkLabel89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel89, "Clique")
        '
        'LinkLabel90
        '
        Me.LinkLabel90.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel90.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel90.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel90.ForeColor = System.Drawing.Color.White
        Me.LinkLabel90.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel90.Location = New System.Drawing.Point(229, 322)
        Me.LinkLabel90.Name = "LinkLabel90"
        Me.LinkLabel90.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel90.TabIndex = 113
        Me.LinkLabel90.TabStop = True
        Me.LinkLabel90.Text = "VB41"
        Me.LinkLabel90.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel90, "Clique")
        '
        'LinkLabel95
        '
        Me.LinkLabel95.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel95.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel95.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel95.ForeColor = System.Drawing.Color.White
        Me.LinkLabel95.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel95.Location = New System.Drawing.Point(557, 322)
        Me.LinkLabel95.Name = "LinkLabel95"
        Me.LinkLabel95.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel95.TabIndex = 118
        Me.LinkLabel95.TabStop = True
        Me.LinkLabel95.Text = "TA2"
        Me.LinkLabel95.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel95, "Clique")
        '
        'LinkLabel96
        '
        Me.LinkLabel96.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel96.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel96.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel96.ForeColor = System.Drawing.Color.White
        Me.LinkLabel96.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel96.Location = New System.Drawing.Point(620, 322)
        Me.LinkLabel96.Name = "LinkLabel96"
        Me.LinkLabel96.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel96.TabIndex = 119
        Me.LinkLabel96.TabStop = True
        Me.LinkLabel96.Text = "B66"
        Me.LinkLabel96.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Balao.SetToolTip(Me.LinkLabel96, "Clique")
        '
        'PINEL
        '
        Me.PINEL.Controls.Add(Me.Label13)
        Me.PINEL.Controls.Add(Me.Label12)
        Me.PINEL.Controls.Add(Me.Label11)
        Me.PINEL.Controls.Add(Me.Label10)
        Me.PINEL.Controls.Add(Me.Label9)
        Me.PINEL.Controls.Add(Me.Label8)
        Me.PINEL.Controls.Add(Me.Label7)
        Me.PINEL.Controls.Add(Me.qualmeridiano)
        Me.PINEL.Controls.Add(Me.CINCOYIN)
        Me.PINEL.Location = New System.Drawing.Point(0, -1)
        Me.PINEL.Name = "PINEL"
        Me.PINEL.Size = New System.Drawing.Size(703, 634)
        Me.PINEL.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(473, 169)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 20)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "SEDA"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(332, 169)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 20)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "SEDA"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(952, 337)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 20)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "SEDA"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(582, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 20)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "TONIFICA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(192, 169)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 20)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "TONIFICA"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(493, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(137, 27)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "HIPERATIVO"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(230, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 27)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "HIPOATIVO"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'qualmeridiano
        '
        Me.qualmeridiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualmeridiano.ForeColor = System.Drawing.Color.Navy
        Me.qualmeridiano.Location = New System.Drawing.Point(15, 54)
        Me.qualmeridiano.Name = "qualmeridiano"
        Me.qualmeridiano.Size = New System.Drawing.Size(673, 50)
        Me.qualmeridiano.TabIndex = 11
        Me.qualmeridiano.Text = "TRATAMENTO DOS ÓRGÃOS (ZANG) E DAS VÍSCIERAS (FU) ATRAVÉS DOS PONTOS DOS CINCO EL" & _
            "EMENTOS"
        Me.qualmeridiano.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CINCOYIN
        '
        Me.CINCOYIN.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.CINCOYIN.ColumnCount = 10
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.CINCOYIN.Controls.Add(Me.Label19, 0, 11)
        Me.CINCOYIN.Controls.Add(Me.Label6, 0, 5)
        Me.CINCOYIN.Controls.Add(Me.Label1, 0, 0)
        Me.CINCOYIN.Controls.Add(Me.Label5, 0, 4)
        Me.CINCOYIN.Controls.Add(Me.Label4, 0, 3)
        Me.CINCOYIN.Controls.Add(Me.Label3, 0, 2)
        Me.CINCOYIN.Controls.Add(Me.Label2, 0, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel3, 1, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel5, 6, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel2, 8, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel1, 2, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel4, 4, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel6, 3, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel7, 7, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel8, 9, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel9, 1, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel10, 2, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel11, 3, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel12, 4, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel13, 6, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel14, 7, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel15, 8, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel16, 9, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel17, 1, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel18, 2, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel19, 3, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel20, 4, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel21, 6, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel22, 7, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel23, 8, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel24, 9, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel25, 1, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel26, 2, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel27, 3, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel28, 4, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel29, 6, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel30, 7, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel31, 8, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel32, 9, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel33, 1, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel34, 2, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel35, 3, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel36, 4, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel37, 6, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel38, 7, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel39, 8, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel40, 9, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel41, 1, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel42, 2, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel43, 3, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel45, 6, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel46, 4, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel44, 7, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel47, 8, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel48, 9, 5)
        Me.CINCOYIN.Controls.Add(Me.Label14, 0, 6)
        Me.CINCOYIN.Controls.Add(Me.Label15, 0, 7)
        Me.CINCOYIN.Controls.Add(Me.Label16, 0, 8)
        Me.CINCOYIN.Controls.Add(Me.Label17, 0, 9)
        Me.CINCOYIN.Controls.Add(Me.Label18, 0, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel49, 1, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel50, 2, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel52, 3, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel53, 4, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel54, 6, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel51, 7, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel55, 8, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel56, 9, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel57, 1, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel58, 2, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel60, 3, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel61, 4, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel59, 6, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel62, 7, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel63, 8, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel64, 9, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel65, 1, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel66, 2, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel67, 3, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel68, 4, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel69, 6, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel70, 7, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel71, 8, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel72, 9, 8)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel73, 1, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel74, 2, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel75, 3, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel76, 4, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel77, 6, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel78, 7, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel79, 8, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel80, 9, 9)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel81, 1, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel82, 2, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel83, 3, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel84, 4, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel85, 6, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel86, 7, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel87, 8, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel88, 9, 10)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel89, 1, 11)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel90, 2, 11)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel91, 3, 11)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel92, 4, 11)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel93, 6, 11)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel94, 7, 11)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel95, 8, 11)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel96, 9, 11)
        Me.CINCOYIN.Location = New System.Drawing.Point(11, 192)
        Me.CINCOYIN.Name = "CINCOYIN"
        Me.CINCOYIN.RowCount = 12
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.333335!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CINCOYIN.Size = New System.Drawing.Size(680, 356)
        Me.CINCOYIN.TabIndex = 10
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(6, 322)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 23)
        Me.Label19.TabIndex = 120
        Me.Label19.Text = "Triplo Aquecedor"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(6, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Intestino Grosso"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(6, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pulmão"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(6, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 23)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Baço Pâncreas"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(6, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Coração"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(6, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Fígado"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(6, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 23)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Rins"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(6, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 23)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "Bexiga"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(6, 206)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(140, 23)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "Vesícula Biliar"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Location = New System.Drawing.Point(6, 235)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 23)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Intestino Delgado"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(6, 264)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(140, 23)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Estômago"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label18.Location = New System.Drawing.Point(6, 293)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 23)
        Me.Label18.TabIndex = 72
        Me.Label18.Text = "Pericárdio"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LinkLabel52
        '
        Me.LinkLabel52.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel52.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel52.ForeColor = System.Drawing.Color.White
        Me.LinkLabel52.Location = New System.Drawing.Point(292, 177)
        Me.LinkLabel52.Name = "LinkLabel52"
        Me.LinkLabel52.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel52.TabIndex = 76
        Me.LinkLabel52.TabStop = True
        Me.LinkLabel52.Text = "B54"
        Me.LinkLabel52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel60
        '
        Me.LinkLabel60.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel60.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel60.ForeColor = System.Drawing.Color.White
        Me.LinkLabel60.Location = New System.Drawing.Point(292, 206)
        Me.LinkLabel60.Name = "LinkLabel60"
        Me.LinkLabel60.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel60.TabIndex = 83
        Me.LinkLabel60.TabStop = True
        Me.LinkLabel60.Text = "VB44"
        Me.LinkLabel60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel61
        '
        Me.LinkLabel61.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel61.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel61.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel61.ForeColor = System.Drawing.Color.White
        Me.LinkLabel61.Location = New System.Drawing.Point(355, 206)
        Me.LinkLabel61.Name = "LinkLabel61"
        Me.LinkLabel61.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel61.TabIndex = 84
        Me.LinkLabel61.TabStop = True
        Me.LinkLabel61.Text = "IG1"
        Me.LinkLabel61.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel59
        '
        Me.LinkLabel59.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel59.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel59.ForeColor = System.Drawing.Color.White
        Me.LinkLabel59.Location = New System.Drawing.Point(431, 206)
        Me.LinkLabel59.Name = "LinkLabel59"
        Me.LinkLabel59.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel59.TabIndex = 83
        Me.LinkLabel59.TabStop = True
        Me.LinkLabel59.Text = "VB38"
        Me.LinkLabel59.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel62
        '
        Me.LinkLabel62.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel62.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel62.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel62.ForeColor = System.Drawing.Color.White
        Me.LinkLabel62.Location = New System.Drawing.Point(494, 206)
        Me.LinkLabel62.Name = "LinkLabel62"
        Me.LinkLabel62.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel62.TabIndex = 85
        Me.LinkLabel62.TabStop = True
        Me.LinkLabel62.Text = "ID5"
        Me.LinkLabel62.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel67
        '
        Me.LinkLabel67.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel67.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel67.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel67.ForeColor = System.Drawing.Color.White
        Me.LinkLabel67.Location = New System.Drawing.Point(292, 235)
        Me.LinkLabel67.Name = "LinkLabel67"
        Me.LinkLabel67.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel67.TabIndex = 90
        Me.LinkLabel67.TabStop = True
        Me.LinkLabel67.Text = "ID2"
        Me.LinkLabel67.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel68
        '
        Me.LinkLabel68.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel68.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel68.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel68.ForeColor = System.Drawing.Color.White
        Me.LinkLabel68.Location = New System.Drawing.Point(355, 235)
        Me.LinkLabel68.Name = "LinkLabel68"
        Me.LinkLabel68.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel68.TabIndex = 91
        Me.LinkLabel68.TabStop = True
        Me.LinkLabel68.Text = "B66"
        Me.LinkLabel68.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel69
        '
        Me.LinkLabel69.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel69.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel69.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel69.ForeColor = System.Drawing.Color.White
        Me.LinkLabel69.Location = New System.Drawing.Point(431, 235)
        Me.LinkLabel69.Name = "LinkLabel69"
        Me.LinkLabel69.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel69.TabIndex = 92
        Me.LinkLabel69.TabStop = True
        Me.LinkLabel69.Text = "ID8"
        Me.LinkLabel69.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel70
        '
        Me.LinkLabel70.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel70.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel70.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel70.ForeColor = System.Drawing.Color.White
        Me.LinkLabel70.Location = New System.Drawing.Point(494, 235)
        Me.LinkLabel70.Name = "LinkLabel70"
        Me.LinkLabel70.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel70.TabIndex = 93
        Me.LinkLabel70.TabStop = True
        Me.LinkLabel70.Text = "E36"
        Me.LinkLabel70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel75
        '
        Me.LinkLabel75.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel75.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel75.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel75.ForeColor = System.Drawing.Color.White
        Me.LinkLabel75.Location = New System.Drawing.Point(292, 264)
        Me.LinkLabel75.Name = "LinkLabel75"
        Me.LinkLabel75.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel75.TabIndex = 98
        Me.LinkLabel75.TabStop = True
        Me.LinkLabel75.Text = "E43"
        Me.LinkLabel75.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel76
        '
        Me.LinkLabel76.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel76.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel76.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel76.ForeColor = System.Drawing.Color.White
        Me.LinkLabel76.Location = New System.Drawing.Point(355, 264)
        Me.LinkLabel76.Name = "LinkLabel76"
        Me.LinkLabel76.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel76.TabIndex = 99
        Me.LinkLabel76.TabStop = True
        Me.LinkLabel76.Text = "VB41"
        Me.LinkLabel76.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel77
        '
        Me.LinkLabel77.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel77.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel77.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel77.ForeColor = System.Drawing.Color.White
        Me.LinkLabel77.Location = New System.Drawing.Point(431, 264)
        Me.LinkLabel77.Name = "LinkLabel77"
        Me.LinkLabel77.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel77.TabIndex = 100
        Me.LinkLabel77.TabStop = True
        Me.LinkLabel77.Text = "E45"
        Me.LinkLabel77.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel78
        '
        Me.LinkLabel78.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel78.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel78.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel78.ForeColor = System.Drawing.Color.White
        Me.LinkLabel78.Location = New System.Drawing.Point(494, 264)
        Me.LinkLabel78.Name = "LinkLabel78"
        Me.LinkLabel78.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel78.TabIndex = 101
        Me.LinkLabel78.TabStop = True
        Me.LinkLabel78.Text = "IG1"
        Me.LinkLabel78.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel83
        '
        Me.LinkLabel83.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel83.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel83.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel83.ForeColor = System.Drawing.Color.White
        Me.LinkLabel83.Location = New System.Drawing.Point(292, 293)
        Me.LinkLabel83.Name = "LinkLabel83"
        Me.LinkLabel83.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel83.TabIndex = 106
        Me.LinkLabel83.TabStop = True
        Me.LinkLabel83.Text = "PC3"
        Me.LinkLabel83.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel84
        '
        Me.LinkLabel84.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel84.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel84.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel84.ForeColor = System.Drawing.Color.White
        Me.LinkLabel84.Location = New System.Drawing.Point(355, 293)
        Me.LinkLabel84.Name = "LinkLabel84"
        Me.LinkLabel84.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel84.TabIndex = 107
        Me.LinkLabel84.TabStop = True
        Me.LinkLabel84.Text = "R10"
        Me.LinkLabel84.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel85
        '
        Me.LinkLabel85.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel85.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel85.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel85.ForeColor = System.Drawing.Color.White
        Me.LinkLabel85.Location = New System.Drawing.Point(431, 293)
        Me.LinkLabel85.Name = "LinkLabel85"
        Me.LinkLabel85.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel85.TabIndex = 108
        Me.LinkLabel85.TabStop = True
        Me.LinkLabel85.Text = "PC7"
        Me.LinkLabel85.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel86
        '
        Me.LinkLabel86.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel86.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel86.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel86.ForeColor = System.Drawing.Color.White
        Me.LinkLabel86.Location = New System.Drawing.Point(494, 293)
        Me.LinkLabel86.Name = "LinkLabel86"
        Me.LinkLabel86.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel86.TabIndex = 109
        Me.LinkLabel86.TabStop = True
        Me.LinkLabel86.Text = "BP3"
        Me.LinkLabel86.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel91
        '
        Me.LinkLabel91.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel91.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel91.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel91.ForeColor = System.Drawing.Color.White
        Me.LinkLabel91.Location = New System.Drawing.Point(292, 322)
        Me.LinkLabel91.Name = "LinkLabel91"
        Me.LinkLabel91.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel91.TabIndex = 114
        Me.LinkLabel91.TabStop = True
        Me.LinkLabel91.Text = "TA2"
        Me.LinkLabel91.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel92
        '
        Me.LinkLabel92.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel92.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel92.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel92.ForeColor = System.Drawing.Color.White
        Me.LinkLabel92.Location = New System.Drawing.Point(355, 322)
        Me.LinkLabel92.Name = "LinkLabel92"
        Me.LinkLabel92.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel92.TabIndex = 115
        Me.LinkLabel92.TabStop = True
        Me.LinkLabel92.Text = "B66"
        Me.LinkLabel92.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel93
        '
        Me.LinkLabel93.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel93.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel93.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel93.ForeColor = System.Drawing.Color.White
        Me.LinkLabel93.Location = New System.Drawing.Point(431, 322)
        Me.LinkLabel93.Name = "LinkLabel93"
        Me.LinkLabel93.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel93.TabIndex = 116
        Me.LinkLabel93.TabStop = True
        Me.LinkLabel93.Text = "TA10"
        Me.LinkLabel93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel94
        '
        Me.LinkLabel94.ActiveLinkColor = System.Drawing.Color.Black
        Me.LinkLabel94.DisabledLinkColor = System.Drawing.Color.Silver
        Me.LinkLabel94.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel94.ForeColor = System.Drawing.Color.White
        Me.LinkLabel94.Location = New System.Drawing.Point(494, 322)
        Me.LinkLabel94.Name = "LinkLabel94"
        Me.LinkLabel94.Size = New System.Drawing.Size(54, 23)
        Me.LinkLabel94.TabIndex = 117
        Me.LinkLabel94.TabStop = True
        Me.LinkLabel94.Text = "E36"
        Me.LinkLabel94.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'HIPOHIPER
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(704, 632)
        Me.ControlBox = False
        Me.Controls.Add(Me.PINEL)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "HIPOHIPER"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.PINEL.ResumeLayout(False)
        Me.PINEL.PerformLayout()
        Me.CINCOYIN.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
