<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class lingua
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
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"INTRODUÇÃO"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("ROSA")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LÍNGUA PÁLIDA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LEVEMENTE VERMELHA")
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"MÁCULAS OU PONTOS VERMELHOS/ROXOS"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("PONTOS VERMELHOS NA RAIZ")
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"PONTOS VERMELHOS NAS LATERAIS"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("VERMELHA COM MÁCULA ROXA NO CENTRO")
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"VERMELHA COM ESPÍCULAS"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("VERMELHA E DESCASCADA")
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"VERMELHO ESCURA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("PÚRPURA")
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"AZUL"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"FORMA DA LÍNGUA ASPÉCTOS GERAIS"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LÍNGUA FINA")
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LÍNGUA AUMENTADA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LÍNGUA RÍGIDA")
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LÍNGUA FLÁCIDA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LÍNGUA LONGA")
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LÍNGUA CURTA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LÍNGUA DESVIADA")
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LÍNGUA INSENSÍVEL"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LÍNGUA MÓVEL")
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LÍNGUA TRÊMULA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LÍNGUA ENROLADA")
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"MARCAS DENTÁRIAS"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("LÍNGUA ULCERADA")
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"LÍNGUA COBERTA POR FERIDAS"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"ASPECTOS GERAIS"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SABURRA COM OU SEM RAIZ")
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SEM SABURRA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SABURRA FINA")
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SABURRA ESPESSA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("DISTRIBUIÇÃO DA SABURRA")
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"UMIDADE DA SABURRA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SABURRAS BOLORENTAS OU GORDUROSAS")
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SABURRA BRANCA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SABURRA AMARELA PÁLIDA")
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SABURRA AMARELA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem47 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SABURRA MARROM")
        Dim ListViewItem48 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SABURRA CINZA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem49 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SABURRA NEGRA")
        Dim ListViewItem50 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"SABURRA BRANCA E AMARELA"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem51 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SABURRA BRANCA E CINZA")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(lingua))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.QTabControl1 = New Qios.DevSuite.Components.QTabControl
        Me.QTabPage1 = New Qios.DevSuite.Components.QTabPage
        Me.introducao = New System.Windows.Forms.RichTextBox
        Me.QTabPage2 = New Qios.DevSuite.Components.QTabPage
        Me.corl = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.QTabPage3 = New Qios.DevSuite.Components.QTabPage
        Me.formasl = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.QTabPage4 = New Qios.DevSuite.Components.QTabPage
        Me.hipoglossoR = New System.Windows.Forms.RichTextBox
        Me.QTabPage5 = New Qios.DevSuite.Components.QTabPage
        Me.saburral = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.QMainMenu1 = New Qios.DevSuite.Components.QMainMenu
        Me.QMenuItem1 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem7 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem2 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem3 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem5 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem4 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.QMenuItem6 = New Qios.DevSuite.Components.QMenuItem(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl1.SuspendLayout()
        Me.QTabPage1.SuspendLayout()
        Me.QTabPage2.SuspendLayout()
        Me.QTabPage3.SuspendLayout()
        Me.QTabPage4.SuspendLayout()
        Me.QTabPage5.SuspendLayout()
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.QTabControl1)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(16, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(905, 614)
        Me.GroupBox2.TabIndex = 419
        Me.GroupBox2.TabStop = False
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.QTabPage1
        Me.QTabControl1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QTabControl1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabControl1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QTabControl1.Controls.Add(Me.QTabPage1)
        Me.QTabControl1.Controls.Add(Me.QTabPage2)
        Me.QTabControl1.Controls.Add(Me.QTabPage3)
        Me.QTabControl1.Controls.Add(Me.QTabPage4)
        Me.QTabControl1.Controls.Add(Me.QTabPage5)
        Me.QTabControl1.Location = New System.Drawing.Point(6, 21)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl1.Size = New System.Drawing.Size(893, 587)
        Me.QTabControl1.TabIndex = 0
        Me.QTabControl1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.MaximumButtonWidth Or Qios.DevSuite.Components.QTabStripSizeBehaviors.UseOptimalSize
        Me.QTabControl1.Text = "QTabControl1"
        Me.QTabControl1.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage1
        '
        Me.QTabPage1.ButtonOrder = 0
        Me.QTabPage1.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage1.Controls.Add(Me.introducao)
        Me.QTabPage1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTabPage1.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage1.Size = New System.Drawing.Size(891, 555)
        Me.QTabPage1.Text = "Introdução"
        '
        'introducao
        '
        Me.introducao.BackColor = System.Drawing.Color.White
        Me.introducao.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.introducao.DataBindings.Add(New System.Windows.Forms.Binding("ShortcutsEnabled", My.MySettings.Default, "protege", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.introducao.Location = New System.Drawing.Point(3, 3)
        Me.introducao.Name = "introducao"
        Me.introducao.ReadOnly = True
        Me.introducao.ShortcutsEnabled = My.MySettings.Default.PROTETOR1
        Me.introducao.Size = New System.Drawing.Size(885, 548)
        Me.introducao.TabIndex = 9
        Me.introducao.Text = ""
        '
        'QTabPage2
        '
        Me.QTabPage2.ButtonOrder = 1
        Me.QTabPage2.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage2.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage2.Controls.Add(Me.corl)
        Me.QTabPage2.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage2.Name = "QTabPage2"
        Me.QTabPage2.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage2.Size = New System.Drawing.Size(893, 557)
        Me.QTabPage2.Text = "Cor da língua"
        '
        'corl
        '
        Me.corl.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.corl.BackColor = System.Drawing.Color.White
        Me.corl.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.corl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.corl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.corl.ForeColor = System.Drawing.Color.MidnightBlue
        Me.corl.FullRowSelect = True
        Me.corl.GridLines = True
        Me.corl.HoverSelection = True
        Me.corl.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20})
        Me.corl.Location = New System.Drawing.Point(3, 3)
        Me.corl.MultiSelect = False
        Me.corl.Name = "corl"
        Me.corl.RightToLeftLayout = True
        Me.corl.Size = New System.Drawing.Size(885, 552)
        Me.corl.TabIndex = 15
        Me.corl.UseCompatibleStateImageBehavior = False
        Me.corl.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "COR DA LÍNGUA"
        Me.ColumnHeader1.Width = 875
        '
        'QTabPage3
        '
        Me.QTabPage3.ButtonOrder = 2
        Me.QTabPage3.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage3.Controls.Add(Me.formasl)
        Me.QTabPage3.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage3.Name = "QTabPage3"
        Me.QTabPage3.PersistGuid = New System.Guid("2470f6b5-750e-47db-8f8a-2bf39b1e0603")
        Me.QTabPage3.Size = New System.Drawing.Size(893, 557)
        Me.QTabPage3.Text = "Formas"
        '
        'formasl
        '
        Me.formasl.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.formasl.BackColor = System.Drawing.Color.White
        Me.formasl.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.formasl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.formasl.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.formasl.ForeColor = System.Drawing.Color.MidnightBlue
        Me.formasl.FullRowSelect = True
        Me.formasl.GridLines = True
        Me.formasl.HoverSelection = True
        Me.formasl.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35})
        Me.formasl.Location = New System.Drawing.Point(3, 3)
        Me.formasl.MultiSelect = False
        Me.formasl.Name = "formasl"
        Me.formasl.RightToLeftLayout = True
        Me.formasl.Size = New System.Drawing.Size(885, 552)
        Me.formasl.TabIndex = 15
        Me.formasl.UseCompatibleStateImageBehavior = False
        Me.formasl.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "FORMAS"
        Me.ColumnHeader4.Width = 875
        '
        'QTabPage4
        '
        Me.QTabPage4.ButtonOrder = 3
        Me.QTabPage4.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage4.Controls.Add(Me.hipoglossoR)
        Me.QTabPage4.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("4e8a41af-911f-4441-a186-6c303ab98c11")
        Me.QTabPage4.Size = New System.Drawing.Size(893, 557)
        Me.QTabPage4.Text = "Hipoglosso"
        '
        'hipoglossoR
        '
        Me.hipoglossoR.BackColor = System.Drawing.Color.White
        Me.hipoglossoR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hipoglossoR.Location = New System.Drawing.Point(3, 3)
        Me.hipoglossoR.Name = "hipoglossoR"
        Me.hipoglossoR.ReadOnly = True
        Me.hipoglossoR.ShortcutsEnabled = My.MySettings.Default.protege2
        Me.hipoglossoR.Size = New System.Drawing.Size(885, 548)
        Me.hipoglossoR.TabIndex = 10
        Me.hipoglossoR.Text = ""
        '
        'QTabPage5
        '
        Me.QTabPage5.ButtonOrder = 4
        Me.QTabPage5.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage5.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage5.Controls.Add(Me.saburral)
        Me.QTabPage5.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage5.Name = "QTabPage5"
        Me.QTabPage5.PersistGuid = New System.Guid("c8643ae5-0644-4362-8c22-1b09c1f5b5bb")
        Me.QTabPage5.Size = New System.Drawing.Size(893, 557)
        Me.QTabPage5.Text = "Saburra"
        '
        'saburral
        '
        Me.saburral.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.saburral.BackColor = System.Drawing.Color.White
        Me.saburral.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6})
        Me.saburral.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saburral.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saburral.ForeColor = System.Drawing.Color.MidnightBlue
        Me.saburral.FullRowSelect = True
        Me.saburral.GridLines = True
        Me.saburral.HoverSelection = True
        Me.saburral.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44, ListViewItem45, ListViewItem46, ListViewItem47, ListViewItem48, ListViewItem49, ListViewItem50, ListViewItem51})
        Me.saburral.Location = New System.Drawing.Point(3, 3)
        Me.saburral.MultiSelect = False
        Me.saburral.Name = "saburral"
        Me.saburral.RightToLeftLayout = True
        Me.saburral.Size = New System.Drawing.Size(885, 552)
        Me.saburral.TabIndex = 15
        Me.saburral.UseCompatibleStateImageBehavior = False
        Me.saburral.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "SABURRA"
        Me.ColumnHeader6.Width = 875
        '
        'QMainMenu1
        '
        Me.QMainMenu1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QMainMenu1.BackgroundImageAlign = Qios.DevSuite.Components.QImageAlign.TopCenter
        Me.QMainMenu1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QMainMenu1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QMainMenu1.ColorScheme.MainMenuBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuBevel2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QMainMenu1.ColorScheme.MainMenuMoreItemsArea2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer)), False)
        Me.QMainMenu1.Configuration.CanCustomize = False
        Me.QMainMenu1.Configuration.IconSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.Configuration.IconsVisible = True
        Me.QMainMenu1.Configuration.MdiButtonsSize = New System.Drawing.Size(32, 32)
        Me.QMainMenu1.Dock = System.Windows.Forms.DockStyle.None
        Me.QMainMenu1.FontScope = Qios.DevSuite.Components.QFontScope.Local
        Me.QMainMenu1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QMainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.QMainMenu1.MenuItems.AddRange(New Qios.DevSuite.Components.QMenuItem() {Me.QMenuItem1, Me.QMenuItem7, Me.QMenuItem2, Me.QMenuItem3, Me.QMenuItem5, Me.QMenuItem4, Me.QMenuItem6})
        Me.QMainMenu1.Name = "QMainMenu1"
        Me.QMainMenu1.PersistGuid = New System.Guid("55a4e1ea-0710-4f32-881a-772e58a99eed")
        Me.QMainMenu1.Size = New System.Drawing.Size(936, 44)
        Me.QMainMenu1.TabIndex = 420
        Me.QMainMenu1.Text = "QMainMenu1"
        '
        'QMenuItem1
        '
        Me.QMenuItem1.CheckedIcon = CType(resources.GetObject("QMenuItem1.CheckedIcon"), System.Drawing.Icon)
        Me.QMenuItem1.DisabledIcon = CType(resources.GetObject("QMenuItem1.DisabledIcon"), System.Drawing.Icon)
        Me.QMenuItem1.Icon = CType(resources.GetObject("QMenuItem1.Icon"), System.Drawing.Icon)
        Me.QMenuItem1.Title = "Aumentar zoom"
        '
        'QMenuItem7
        '
        Me.QMenuItem7.IsSeparator = True
        '
        'QMenuItem2
        '
        Me.QMenuItem2.Icon = CType(resources.GetObject("QMenuItem2.Icon"), System.Drawing.Icon)
        Me.QMenuItem2.Title = "Diminuir zoom"
        '
        'QMenuItem3
        '
        Me.QMenuItem3.IsSeparator = True
        '
        'QMenuItem5
        '
        Me.QMenuItem5.Icon = CType(resources.GetObject("QMenuItem5.Icon"), System.Drawing.Icon)
        Me.QMenuItem5.Title = "Zoom normal"
        '
        'QMenuItem4
        '
        Me.QMenuItem4.IsSeparator = True
        '
        'QMenuItem6
        '
        Me.QMenuItem6.Icon = CType(resources.GetObject("QMenuItem6.Icon"), System.Drawing.Icon)
        Me.QMenuItem6.Title = "Sair"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(235, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(467, 25)
        Me.Label10.TabIndex = 447
        Me.Label10.Text = "FENLALOR - Diagnóstico pela língua em MTC"
        '
        'lingua
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(936, 702)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.QMainMenu1)
        Me.Controls.Add(Me.GroupBox2)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "lingua"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl1.ResumeLayout(False)
        Me.QTabPage1.ResumeLayout(False)
        Me.QTabPage2.ResumeLayout(False)
        Me.QTabPage3.ResumeLayout(False)
        Me.QTabPage4.ResumeLayout(False)
        Me.QTabPage5.ResumeLayout(False)
        CType(Me.QMainMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents QTabControl1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage1 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents introducao As System.Windows.Forms.RichTextBox
    Friend WithEvents QTabPage2 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents corl As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents QTabPage3 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents formasl As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents QTabPage4 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage5 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents hipoglossoR As System.Windows.Forms.RichTextBox
    Friend WithEvents saburral As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents QMainMenu1 As Qios.DevSuite.Components.QMainMenu
    Friend WithEvents QMenuItem1 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem2 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem5 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem6 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem7 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem3 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents QMenuItem4 As Qios.DevSuite.Components.QMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
