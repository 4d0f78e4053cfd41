<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CINCO
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CINCO))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.PINEL = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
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
        Me.LinkLabel52 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel53 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel54 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel55 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel56 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel57 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel58 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel59 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel60 = New System.Windows.Forms.LinkLabel
        Me.qualmeridiano = New System.Windows.Forms.Label
        Me.CINCOYIN = New System.Windows.Forms.TableLayoutPanel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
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
        Me.PINEL.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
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
        'PINEL
        '
        Me.PINEL.Controls.Add(Me.Label18)
        Me.PINEL.Controls.Add(Me.TableLayoutPanel1)
        Me.PINEL.Controls.Add(Me.qualmeridiano)
        Me.PINEL.Controls.Add(Me.CINCOYIN)
        Me.PINEL.Location = New System.Drawing.Point(0, -1)
        Me.PINEL.Name = "PINEL"
        Me.PINEL.Size = New System.Drawing.Size(703, 634)
        Me.PINEL.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(15, 340)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(673, 22)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "PONTOS DOS CINCO ELEMENTOS DOS MERIDIANOS YANG"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel6, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel7, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel8, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel9, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel10, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel36, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel37, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel38, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel39, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel40, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel41, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel42, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel43, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel44, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel45, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel46, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel47, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel48, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel49, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel50, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel51, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel52, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel53, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel54, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel55, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel56, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel57, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel58, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel59, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel60, 5, 6)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(11, 365)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.9!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(680, 242)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'LinkLabel6
        '
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.Location = New System.Drawing.Point(578, 32)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel6.TabIndex = 21
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "IG2"
        Me.LinkLabel6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel7
        '
        Me.LinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.Location = New System.Drawing.Point(476, 32)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel7.TabIndex = 20
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "IG1"
        Me.LinkLabel7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel8
        '
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.Location = New System.Drawing.Point(373, 32)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel8.TabIndex = 19
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "IG11"
        Me.LinkLabel8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel9
        '
        Me.LinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.Location = New System.Drawing.Point(270, 32)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel9.TabIndex = 18
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "IG5"
        Me.LinkLabel9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(578, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(93, 23)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "ÁGUA"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(476, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 23)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "METAL"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label21.Location = New System.Drawing.Point(373, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 23)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "TERRA"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label22.Location = New System.Drawing.Point(270, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(93, 23)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "FOGO"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label23.Location = New System.Drawing.Point(170, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(91, 23)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "MADEIRA"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label24.Location = New System.Drawing.Point(6, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(131, 23)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "MERIDIANOS"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LinkLabel10
        '
        Me.LinkLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel10.Location = New System.Drawing.Point(170, 32)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(91, 23)
        Me.LinkLabel10.TabIndex = 0
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "IG3"
        Me.LinkLabel10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label25.Location = New System.Drawing.Point(6, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(131, 23)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Intest. Grosso"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Location = New System.Drawing.Point(6, 62)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(131, 23)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Triplo Aquecedor"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label27.Location = New System.Drawing.Point(6, 92)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(131, 23)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Intest. Delgado"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label28.Location = New System.Drawing.Point(6, 122)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(131, 23)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Estômago"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label29.Location = New System.Drawing.Point(6, 152)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(131, 23)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Vesícula Biliar"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label30.Location = New System.Drawing.Point(6, 182)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(131, 23)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "Bexiga"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label31.Location = New System.Drawing.Point(170, 212)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(91, 23)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "SHU-IU"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label32.Location = New System.Drawing.Point(270, 212)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(93, 23)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "KING"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(373, 212)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(93, 23)
        Me.Label33.TabIndex = 15
        Me.Label33.Text = "HO"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label34.Location = New System.Drawing.Point(476, 212)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(93, 23)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "CHING"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label35.Location = New System.Drawing.Point(578, 212)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 23)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "YOUNG"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel36
        '
        Me.LinkLabel36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel36.Location = New System.Drawing.Point(170, 62)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(91, 23)
        Me.LinkLabel36.TabIndex = 22
        Me.LinkLabel36.TabStop = True
        Me.LinkLabel36.Text = "TA3"
        Me.LinkLabel36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel37
        '
        Me.LinkLabel37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel37.Location = New System.Drawing.Point(270, 62)
        Me.LinkLabel37.Name = "LinkLabel37"
        Me.LinkLabel37.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel37.TabIndex = 23
        Me.LinkLabel37.TabStop = True
        Me.LinkLabel37.Text = "TA6"
        Me.LinkLabel37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel38
        '
        Me.LinkLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel38.Location = New System.Drawing.Point(373, 62)
        Me.LinkLabel38.Name = "LinkLabel38"
        Me.LinkLabel38.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel38.TabIndex = 24
        Me.LinkLabel38.TabStop = True
        Me.LinkLabel38.Text = "TA10"
        Me.LinkLabel38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel39
        '
        Me.LinkLabel39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel39.Location = New System.Drawing.Point(476, 62)
        Me.LinkLabel39.Name = "LinkLabel39"
        Me.LinkLabel39.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel39.TabIndex = 25
        Me.LinkLabel39.TabStop = True
        Me.LinkLabel39.Text = "TA1"
        Me.LinkLabel39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel40
        '
        Me.LinkLabel40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel40.Location = New System.Drawing.Point(578, 62)
        Me.LinkLabel40.Name = "LinkLabel40"
        Me.LinkLabel40.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel40.TabIndex = 26
        Me.LinkLabel40.TabStop = True
        Me.LinkLabel40.Text = "TA2"
        Me.LinkLabel40.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel41
        '
        Me.LinkLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel41.Location = New System.Drawing.Point(170, 92)
        Me.LinkLabel41.Name = "LinkLabel41"
        Me.LinkLabel41.Size = New System.Drawing.Size(91, 23)
        Me.LinkLabel41.TabIndex = 27
        Me.LinkLabel41.TabStop = True
        Me.LinkLabel41.Text = "ID3"
        Me.LinkLabel41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel42
        '
        Me.LinkLabel42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel42.Location = New System.Drawing.Point(270, 92)
        Me.LinkLabel42.Name = "LinkLabel42"
        Me.LinkLabel42.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel42.TabIndex = 28
        Me.LinkLabel42.TabStop = True
        Me.LinkLabel42.Text = "ID5"
        Me.LinkLabel42.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel43
        '
        Me.LinkLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel43.Location = New System.Drawing.Point(373, 92)
        Me.LinkLabel43.Name = "LinkLabel43"
        Me.LinkLabel43.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel43.TabIndex = 29
        Me.LinkLabel43.TabStop = True
        Me.LinkLabel43.Text = "ID8"
        Me.LinkLabel43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel44
        '
        Me.LinkLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel44.Location = New System.Drawing.Point(476, 92)
        Me.LinkLabel44.Name = "LinkLabel44"
        Me.LinkLabel44.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel44.TabIndex = 30
        Me.LinkLabel44.TabStop = True
        Me.LinkLabel44.Text = "ID1"
        Me.LinkLabel44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel45
        '
        Me.LinkLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel45.Location = New System.Drawing.Point(578, 92)
        Me.LinkLabel45.Name = "LinkLabel45"
        Me.LinkLabel45.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel45.TabIndex = 31
        Me.LinkLabel45.TabStop = True
        Me.LinkLabel45.Text = "ID2"
        Me.LinkLabel45.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel46
        '
        Me.LinkLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel46.Location = New System.Drawing.Point(170, 122)
        Me.LinkLabel46.Name = "LinkLabel46"
        Me.LinkLabel46.Size = New System.Drawing.Size(91, 23)
        Me.LinkLabel46.TabIndex = 32
        Me.LinkLabel46.TabStop = True
        Me.LinkLabel46.Text = "E43"
        Me.LinkLabel46.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel47
        '
        Me.LinkLabel47.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel47.Location = New System.Drawing.Point(270, 122)
        Me.LinkLabel47.Name = "LinkLabel47"
        Me.LinkLabel47.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel47.TabIndex = 33
        Me.LinkLabel47.TabStop = True
        Me.LinkLabel47.Text = "E41"
        Me.LinkLabel47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel48
        '
        Me.LinkLabel48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel48.Location = New System.Drawing.Point(373, 122)
        Me.LinkLabel48.Name = "LinkLabel48"
        Me.LinkLabel48.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel48.TabIndex = 34
        Me.LinkLabel48.TabStop = True
        Me.LinkLabel48.Text = "E36"
        Me.LinkLabel48.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel49
        '
        Me.LinkLabel49.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel49.Location = New System.Drawing.Point(476, 122)
        Me.LinkLabel49.Name = "LinkLabel49"
        Me.LinkLabel49.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel49.TabIndex = 35
        Me.LinkLabel49.TabStop = True
        Me.LinkLabel49.Text = "E45"
        Me.LinkLabel49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel50
        '
        Me.LinkLabel50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel50.Location = New System.Drawing.Point(578, 122)
        Me.LinkLabel50.Name = "LinkLabel50"
        Me.LinkLabel50.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel50.TabIndex = 36
        Me.LinkLabel50.TabStop = True
        Me.LinkLabel50.Text = "E44"
        Me.LinkLabel50.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel51
        '
        Me.LinkLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel51.Location = New System.Drawing.Point(170, 152)
        Me.LinkLabel51.Name = "LinkLabel51"
        Me.LinkLabel51.Size = New System.Drawing.Size(91, 23)
        Me.LinkLabel51.TabIndex = 37
        Me.LinkLabel51.TabStop = True
        Me.LinkLabel51.Text = "VB41"
        Me.LinkLabel51.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel52
        '
        Me.LinkLabel52.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel52.Location = New System.Drawing.Point(270, 152)
        Me.LinkLabel52.Name = "LinkLabel52"
        Me.LinkLabel52.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel52.TabIndex = 38
        Me.LinkLabel52.TabStop = True
        Me.LinkLabel52.Text = "VB38"
        Me.LinkLabel52.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel53
        '
        Me.LinkLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel53.Location = New System.Drawing.Point(373, 152)
        Me.LinkLabel53.Name = "LinkLabel53"
        Me.LinkLabel53.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel53.TabIndex = 39
        Me.LinkLabel53.TabStop = True
        Me.LinkLabel53.Text = "VB34"
        Me.LinkLabel53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel54
        '
        Me.LinkLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel54.Location = New System.Drawing.Point(476, 152)
        Me.LinkLabel54.Name = "LinkLabel54"
        Me.LinkLabel54.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel54.TabIndex = 40
        Me.LinkLabel54.TabStop = True
        Me.LinkLabel54.Text = "VB44"
        Me.LinkLabel54.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel55
        '
        Me.LinkLabel55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel55.Location = New System.Drawing.Point(578, 152)
        Me.LinkLabel55.Name = "LinkLabel55"
        Me.LinkLabel55.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel55.TabIndex = 41
        Me.LinkLabel55.TabStop = True
        Me.LinkLabel55.Text = "VB43"
        Me.LinkLabel55.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel56
        '
        Me.LinkLabel56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel56.Location = New System.Drawing.Point(170, 182)
        Me.LinkLabel56.Name = "LinkLabel56"
        Me.LinkLabel56.Size = New System.Drawing.Size(91, 23)
        Me.LinkLabel56.TabIndex = 42
        Me.LinkLabel56.TabStop = True
        Me.LinkLabel56.Text = "B65"
        Me.LinkLabel56.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel57
        '
        Me.LinkLabel57.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel57.Location = New System.Drawing.Point(270, 182)
        Me.LinkLabel57.Name = "LinkLabel57"
        Me.LinkLabel57.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel57.TabIndex = 43
        Me.LinkLabel57.TabStop = True
        Me.LinkLabel57.Text = "B60"
        Me.LinkLabel57.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel58
        '
        Me.LinkLabel58.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel58.Location = New System.Drawing.Point(373, 182)
        Me.LinkLabel58.Name = "LinkLabel58"
        Me.LinkLabel58.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel58.TabIndex = 44
        Me.LinkLabel58.TabStop = True
        Me.LinkLabel58.Text = "B54"
        Me.LinkLabel58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel59
        '
        Me.LinkLabel59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel59.Location = New System.Drawing.Point(476, 182)
        Me.LinkLabel59.Name = "LinkLabel59"
        Me.LinkLabel59.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel59.TabIndex = 45
        Me.LinkLabel59.TabStop = True
        Me.LinkLabel59.Text = "B67"
        Me.LinkLabel59.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel60
        '
        Me.LinkLabel60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel60.Location = New System.Drawing.Point(578, 182)
        Me.LinkLabel60.Name = "LinkLabel60"
        Me.LinkLabel60.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel60.TabIndex = 46
        Me.LinkLabel60.TabStop = True
        Me.LinkLabel60.Text = "B66"
        Me.LinkLabel60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'qualmeridiano
        '
        Me.qualmeridiano.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qualmeridiano.ForeColor = System.Drawing.Color.Navy
        Me.qualmeridiano.Location = New System.Drawing.Point(15, 28)
        Me.qualmeridiano.Name = "qualmeridiano"
        Me.qualmeridiano.Size = New System.Drawing.Size(673, 22)
        Me.qualmeridiano.TabIndex = 11
        Me.qualmeridiano.Text = "PONTOS DOS CINCO ELEMENTOS DOS MERIDIANOS YIN"
        Me.qualmeridiano.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CINCOYIN
        '
        Me.CINCOYIN.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.CINCOYIN.ColumnCount = 6
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.CINCOYIN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.CINCOYIN.Controls.Add(Me.LinkLabel5, 5, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel4, 4, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel3, 3, 1)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel2, 2, 1)
        Me.CINCOYIN.Controls.Add(Me.Label12, 5, 0)
        Me.CINCOYIN.Controls.Add(Me.Label11, 4, 0)
        Me.CINCOYIN.Controls.Add(Me.Label10, 3, 0)
        Me.CINCOYIN.Controls.Add(Me.Label9, 2, 0)
        Me.CINCOYIN.Controls.Add(Me.Label8, 1, 0)
        Me.CINCOYIN.Controls.Add(Me.Label2, 0, 0)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel1, 1, 1)
        Me.CINCOYIN.Controls.Add(Me.Label1, 0, 1)
        Me.CINCOYIN.Controls.Add(Me.Label3, 0, 2)
        Me.CINCOYIN.Controls.Add(Me.Label4, 0, 3)
        Me.CINCOYIN.Controls.Add(Me.Label5, 0, 4)
        Me.CINCOYIN.Controls.Add(Me.Label6, 0, 5)
        Me.CINCOYIN.Controls.Add(Me.Label7, 0, 6)
        Me.CINCOYIN.Controls.Add(Me.Label13, 1, 7)
        Me.CINCOYIN.Controls.Add(Me.Label14, 2, 7)
        Me.CINCOYIN.Controls.Add(Me.Label15, 3, 7)
        Me.CINCOYIN.Controls.Add(Me.Label16, 4, 7)
        Me.CINCOYIN.Controls.Add(Me.Label17, 5, 7)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel11, 1, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel12, 2, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel13, 3, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel14, 4, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel15, 5, 2)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel16, 1, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel17, 2, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel18, 3, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel19, 4, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel20, 5, 3)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel21, 1, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel22, 2, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel23, 3, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel24, 4, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel25, 5, 4)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel26, 1, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel27, 2, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel28, 3, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel29, 4, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel30, 5, 5)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel31, 1, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel32, 2, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel33, 3, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel34, 4, 6)
        Me.CINCOYIN.Controls.Add(Me.LinkLabel35, 5, 6)
        Me.CINCOYIN.Location = New System.Drawing.Point(11, 53)
        Me.CINCOYIN.Name = "CINCOYIN"
        Me.CINCOYIN.RowCount = 8
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.6!))
        Me.CINCOYIN.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.9!))
        Me.CINCOYIN.Size = New System.Drawing.Size(680, 242)
        Me.CINCOYIN.TabIndex = 10
        '
        'LinkLabel5
        '
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.Location = New System.Drawing.Point(581, 32)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel5.TabIndex = 21
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "P5"
        Me.LinkLabel5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel4
        '
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(479, 32)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel4.TabIndex = 20
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "P8"
        Me.LinkLabel4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(377, 32)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel3.TabIndex = 19
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "P9"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(275, 32)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel2.TabIndex = 18
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "P10"
        Me.LinkLabel2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(581, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 23)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "ÁGUA"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(479, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 23)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "METAL"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(377, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 23)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "TERRA"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(275, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 23)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "FOGO"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(173, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 23)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "MADEIRA"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label2.Location = New System.Drawing.Point(6, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "MERIDIANOS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(173, 32)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "P11"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(6, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pulmão"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(6, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Pericárdio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(6, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Coração"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(6, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 23)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Baço Pâncreas"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Location = New System.Drawing.Point(6, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Fígado"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(6, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 23)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Rins"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Location = New System.Drawing.Point(173, 212)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 23)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "CHING"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(275, 212)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 23)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "YUNG"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(377, 212)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 23)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "SHU-IU"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Location = New System.Drawing.Point(479, 212)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 23)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "KING"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(581, 212)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 23)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "HO"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel11
        '
        Me.LinkLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel11.Location = New System.Drawing.Point(173, 62)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel11.TabIndex = 22
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "PC9"
        Me.LinkLabel11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel12
        '
        Me.LinkLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel12.Location = New System.Drawing.Point(275, 62)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel12.TabIndex = 23
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "PC8"
        Me.LinkLabel12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel13
        '
        Me.LinkLabel13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel13.Location = New System.Drawing.Point(377, 62)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel13.TabIndex = 24
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "PC7"
        Me.LinkLabel13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel14
        '
        Me.LinkLabel14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel14.Location = New System.Drawing.Point(479, 62)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel14.TabIndex = 25
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "PC5"
        Me.LinkLabel14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel15
        '
        Me.LinkLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel15.Location = New System.Drawing.Point(581, 62)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel15.TabIndex = 26
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "PC3"
        Me.LinkLabel15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel16
        '
        Me.LinkLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel16.Location = New System.Drawing.Point(173, 92)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel16.TabIndex = 27
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "C9"
        Me.LinkLabel16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel17
        '
        Me.LinkLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel17.Location = New System.Drawing.Point(275, 92)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel17.TabIndex = 28
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "C8"
        Me.LinkLabel17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel18
        '
        Me.LinkLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel18.Location = New System.Drawing.Point(377, 92)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel18.TabIndex = 29
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "C7"
        Me.LinkLabel18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel19
        '
        Me.LinkLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel19.Location = New System.Drawing.Point(479, 92)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel19.TabIndex = 30
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "C4"
        Me.LinkLabel19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel20
        '
        Me.LinkLabel20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel20.Location = New System.Drawing.Point(581, 92)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel20.TabIndex = 31
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "C3"
        Me.LinkLabel20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel21
        '
        Me.LinkLabel21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel21.Location = New System.Drawing.Point(173, 122)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel21.TabIndex = 32
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = "BP1"
        Me.LinkLabel21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel22
        '
        Me.LinkLabel22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel22.Location = New System.Drawing.Point(275, 122)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel22.TabIndex = 33
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "BP2"
        Me.LinkLabel22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel23
        '
        Me.LinkLabel23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel23.Location = New System.Drawing.Point(377, 122)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel23.TabIndex = 34
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "BP3"
        Me.LinkLabel23.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel24
        '
        Me.LinkLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel24.Location = New System.Drawing.Point(479, 122)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel24.TabIndex = 35
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = "BP5"
        Me.LinkLabel24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel25
        '
        Me.LinkLabel25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel25.Location = New System.Drawing.Point(581, 122)
        Me.LinkLabel25.Name = "LinkLabel25"
        Me.LinkLabel25.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel25.TabIndex = 36
        Me.LinkLabel25.TabStop = True
        Me.LinkLabel25.Text = "BP9"
        Me.LinkLabel25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel26
        '
        Me.LinkLabel26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel26.Location = New System.Drawing.Point(173, 152)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel26.TabIndex = 37
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "F1"
        Me.LinkLabel26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel27
        '
        Me.LinkLabel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel27.Location = New System.Drawing.Point(275, 152)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel27.TabIndex = 38
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "F2"
        Me.LinkLabel27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel28
        '
        Me.LinkLabel28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel28.Location = New System.Drawing.Point(377, 152)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel28.TabIndex = 39
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "F3"
        Me.LinkLabel28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel29
        '
        Me.LinkLabel29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel29.Location = New System.Drawing.Point(479, 152)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel29.TabIndex = 40
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = "F4"
        Me.LinkLabel29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel30
        '
        Me.LinkLabel30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel30.Location = New System.Drawing.Point(581, 152)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel30.TabIndex = 41
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "F8"
        Me.LinkLabel30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel31
        '
        Me.LinkLabel31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel31.Location = New System.Drawing.Point(173, 182)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel31.TabIndex = 42
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "R1"
        Me.LinkLabel31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel32
        '
        Me.LinkLabel32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel32.Location = New System.Drawing.Point(275, 182)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel32.TabIndex = 43
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "R2"
        Me.LinkLabel32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel33
        '
        Me.LinkLabel33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel33.Location = New System.Drawing.Point(377, 182)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel33.TabIndex = 44
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "R3"
        Me.LinkLabel33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel34
        '
        Me.LinkLabel34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel34.Location = New System.Drawing.Point(479, 182)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel34.TabIndex = 45
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "R7"
        Me.LinkLabel34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LinkLabel35
        '
        Me.LinkLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel35.Location = New System.Drawing.Point(581, 182)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Size = New System.Drawing.Size(93, 23)
        Me.LinkLabel35.TabIndex = 46
        Me.LinkLabel35.TabStop = True
        Me.LinkLabel35.Text = "R10"
        Me.LinkLabel35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CINCO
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
        Me.Name = "CINCO"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.PINEL.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.CINCOYIN.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents PINEL As System.Windows.Forms.Panel
    Friend WithEvents qualmeridiano As System.Windows.Forms.Label
    Friend WithEvents CINCOYIN As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel25 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel35 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel40 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel36 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel37 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel38 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel39 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel41 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel42 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel43 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel44 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel45 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel46 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel47 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel48 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel49 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel57 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel50 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel51 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel52 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel53 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel54 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel55 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel56 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel58 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel59 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel60 As System.Windows.Forms.LinkLabel
End Class
