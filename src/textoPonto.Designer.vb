<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textoPonto
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(textoPonto))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.MTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.textor = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.QMainMenu2 = New Qios.DevSuite.Components.QMainMenu
        Me.zoomMais = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem130 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.ZoomNormal = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem131 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.ZoomMenos = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.maximiza = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem132 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.sair1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'MTCToolStripMenuItem
        '
        Me.MTCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripSeparator1, Me.ToolStripMenuItem4, Me.SairToolStripMenuItem})
        Me.MTCToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTCToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MTCToolStripMenuItem.Name = "MTCToolStripMenuItem"
        Me.MTCToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.MTCToolStripMenuItem.Text = "OPÇÕES"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem3.Text = "&"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(130, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem4.Text = "&Animação"
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'textor
        '
        Me.textor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textor.Location = New System.Drawing.Point(2, 46)
        Me.textor.Name = "textor"
        Me.textor.Size = New System.Drawing.Size(1010, 667)
        Me.textor.TabIndex = 16
        Me.textor.Text = ""
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'QMainMenu2
        '
        Me.QMainMenu2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QMainMenu2.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.Location
        Me.QMainMenu2.ChildMenuConfiguration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu2.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu2.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu2.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu2.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.Empty, False)
        Me.QMainMenu2.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu2.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu2.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu2.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu2.Configuration.CanCustomize = False
        Me.QMainMenu2.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu2.Configuration.IconsVisible = True
        Me.QMainMenu2.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu2.FontScope = Qios.DevSuite.Components.QFontScope.Local
        Me.QMainMenu2.LocalFont = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu2.Location = New System.Drawing.Point(0, 0)
        Me.QMainMenu2.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.zoomMais, Me.QMenuItem130, Me.ZoomNormal, Me.QMenuItem131, Me.ZoomMenos, Me.QMenuItem1, Me.maximiza, Me.QMenuItem132, Me.sair1})
        Me.QMainMenu2.Name = "QMainMenu2"
        Me.QMainMenu2.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu2.Size = New System.Drawing.Size(1013, 44)
        Me.QMainMenu2.TabIndex = 454
        Me.QMainMenu2.Text = "QMainMenu2"
        '
        'zoomMais
        '
        Me.zoomMais.Icon = CType(resources.GetObject("zoomMais.Icon"), System.Drawing.Icon)
        Me.zoomMais.Title = "Aumentar zoom"
        '
        'QMenuItem130
        '
        Me.QMenuItem130.IsSeparator = True
        '
        'ZoomNormal
        '
        Me.ZoomNormal.Icon = CType(resources.GetObject("ZoomNormal.Icon"), System.Drawing.Icon)
        Me.ZoomNormal.Title = "Zoom normal"
        '
        'QMenuItem131
        '
        Me.QMenuItem131.IsSeparator = True
        '
        'ZoomMenos
        '
        Me.ZoomMenos.Icon = CType(resources.GetObject("ZoomMenos.Icon"), System.Drawing.Icon)
        Me.ZoomMenos.Title = "Diminuir zoom"
        '
        'QMenuItem1
        '
        Me.QMenuItem1.IsSeparator = True
        '
        'maximiza
        '
        Me.maximiza.Icon = CType(resources.GetObject("maximiza.Icon"), System.Drawing.Icon)
        Me.maximiza.Title = "Maximizar"
        '
        'QMenuItem132
        '
        Me.QMenuItem132.IsSeparator = True
        '
        'sair1
        '
        Me.sair1.Icon = CType(resources.GetObject("sair1.Icon"), System.Drawing.Icon)
        Me.sair1.Title = "Sair"
        '
        'textoPonto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1012, 716)
        Me.ControlBox = False
        Me.Controls.Add(Me.QMainMenu2)
        Me.Controls.Add(Me.textor)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1022, 726)
        Me.Name = "textoPonto"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.QMainMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents MTCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents textor As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents QMainMenu2 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents zoomMais As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem130 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents ZoomNormal As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem131 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents ZoomMenos As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents maximiza As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem132 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents sair1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents Form1 As System.Windows.Forms.Form
End Class
