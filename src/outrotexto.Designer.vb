<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class outrotexto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(outrotexto))
        Me.Balao = New System.Windows.Forms.ToolTip(components)
        Me.MTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.textoss = New System.Windows.Forms.WebBrowser
        Me.QMainMenu2 = New Qios.DevSuite.Components.QMainMenu
        Me.limpar1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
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
        'textoss
        '
        Me.textoss.Location = New System.Drawing.Point(0, 46)
        Me.textoss.MinimumSize = New System.Drawing.Size(20, 20)
        Me.textoss.Name = "textoss"
        Me.textoss.Size = New System.Drawing.Size(917, 576)
        Me.textoss.TabIndex = 6
        '
        'QMainMenu2
        '
        Me.QMainMenu2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.QMainMenu2.BackgroundImageAlign = CType(0, Qios.DevSuite.Components.QImageAlign)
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
        Me.QMainMenu2.FontScope = CType(0, Qios.DevSuite.Components.QFontScope)
        Me.QMainMenu2.LocalFont = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu2.Location = New System.Drawing.Point(-1, 0)
        Me.QMainMenu2.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.limpar1})
        Me.QMainMenu2.Name = "QMainMenu2"
        Me.QMainMenu2.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu2.Size = New System.Drawing.Size(917, 44)
        Me.QMainMenu2.TabIndex = 453
        Me.QMainMenu2.Text = "QMainMenu2"
        '
        'limpar1
        '
        Me.limpar1.Icon = CType(resources.GetObject("limpar1.Icon"), System.Drawing.Icon)
        Me.limpar1.Title = "Voltar para o texto da aula"
        '
        'outrotexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(917, 625)
        Me.ControlBox = False
        Me.Controls.Add(Me.QMainMenu2)
        Me.Controls.Add(Me.textoss)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(922, 532)
        Me.Name = "outrotexto"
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
    Friend WithEvents textoss As System.Windows.Forms.WebBrowser
    Friend WithEvents QMainMenu2 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents limpar1 As Qios.DevSuite.Components.QMenuItem
End Class
