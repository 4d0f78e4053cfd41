<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AConstitucional
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AConstitucional))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.saida = New System.Windows.Forms.Button()
        Me.QTabControl2 = New Qios.DevSuite.Components.QTabControl()
        Me.QTabPage24 = New Qios.DevSuite.Components.QTabPage()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel30 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.CloudStartMenuButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.QTabPage25 = New Qios.DevSuite.Components.QTabPage()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.quatroe = New System.Windows.Forms.Label()
        Me.cincoe = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.QTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl2.SuspendLayout()
        Me.QTabPage24.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel30.SuspendLayout()
        Me.QTabPage25.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'saida
        '
        Me.saida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saida.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.saida.FlatAppearance.BorderSize = 0
        Me.saida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.saida.Image = My.Resources.Resources.saida
        Me.saida.Location = New System.Drawing.Point(480, 593)
        Me.saida.Name = "saida"
        Me.saida.Size = New System.Drawing.Size(35, 47)
        Me.saida.TabIndex = 367
        Me.saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.saida, "Sair")
        Me.saida.UseVisualStyleBackColor = True
        '
        'QTabControl2
        '
        Me.QTabControl2.ActiveTabPage = Me.QTabPage24
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBackground2.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QTabControl2.ColorScheme.TabButtonActiveBorder.SetColor("VistaBlack", System.Drawing.Color.Red, False)
        Me.QTabControl2.ColorScheme.TabButtonHotBackground1.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(78, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonHotBackground2.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(142, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabButtonHotBorder.SetColor("VistaBlack", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(142, Byte), Integer)), False)
        Me.QTabControl2.ColorScheme.TabControlBackground1.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabControl2.ColorScheme.TabControlBackground2.SetColor("VistaBlack", System.Drawing.Color.White, False)
        Me.QTabControl2.Controls.Add(Me.QTabPage24)
        Me.QTabControl2.Controls.Add(Me.QTabPage25)
        Me.QTabControl2.Location = New System.Drawing.Point(0, 28)
        Me.QTabControl2.Name = "QTabControl2"
        Me.QTabControl2.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl2.Size = New System.Drawing.Size(1007, 684)
        Me.QTabControl2.TabIndex = 421
        Me.QTabControl2.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl2.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.CalculateBestFit
        Me.QTabControl2.Text = "QTabControl2"
        Me.QTabControl2.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage24
        '
        Me.QTabPage24.ButtonOrder = 0
        Me.QTabPage24.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage24.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage24.Controls.Add(Me.Panel17)
        Me.QTabPage24.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QTabPage24.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage24.Name = "QTabPage24"
        Me.QTabPage24.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage24.Size = New System.Drawing.Size(1005, 655)
        Me.QTabPage24.Text = "Sobre cada biótio e tratamento"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.Controls.Add(Me.saida)
        Me.Panel17.Controls.Add(Me.GroupBox1)
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Controls.Add(Me.Label5)
        Me.Panel17.Controls.Add(Me.Label2)
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Controls.Add(Me.Label1)
        Me.Panel17.Controls.Add(Me.Label186)
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1005, 655)
        Me.Panel17.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel30)
        Me.GroupBox1.Controls.Add(Me.CloudStartMenuButton1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(165, 490)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(648, 89)
        Me.GroupBox1.TabIndex = 366
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Usar o tratamento para o "
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel30.ColumnCount = 4
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 201.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton4, 3, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton3, 2, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton2, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.RadioButton1, 0, 0)
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(40, 30)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 1
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 118.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(501, 49)
        Me.TableLayoutPanel30.TabIndex = 356
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton4.Location = New System.Drawing.Point(375, 6)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(115, 33)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Tipo IV"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton3.Location = New System.Drawing.Point(252, 6)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(113, 33)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Tipo III"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton2.Location = New System.Drawing.Point(129, 6)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(106, 33)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Tipo II"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton1.Location = New System.Drawing.Point(6, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(99, 33)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Tipo I"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(559, 34)
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(71, 43)
        Me.CloudStartMenuButton1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.CloudStartMenuButton1.StateCommon.Border.Rounding = 6
        Me.CloudStartMenuButton1.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.CloudStartMenuButton1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.TabIndex = 444
        Me.CloudStartMenuButton1.Text = "Limpar"
        Me.CloudStartMenuButton1.Values.ExtraText = ""
        Me.CloudStartMenuButton1.Values.Image = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton1.Values.Text = "Limpar"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(32, 400)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(945, 91)
        Me.Label4.TabIndex = 365
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(17, 347)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(960, 53)
        Me.Label5.TabIndex = 364
        Me.Label5.Text = "3. Análise do temperamento do Biótipo em uma fila quando uma outra pessoa ""corta"" " & _
            "a fila tentando obter vantagens de rapidez em seu interesse  no atendimento, etc"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(32, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(945, 193)
        Me.Label2.TabIndex = 363
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(17, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(248, 25)
        Me.Label3.TabIndex = 362
        Me.Label3.Text = "2. Estrutura do Biótipo"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(32, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 87)
        Me.Label1.TabIndex = 361
        Me.Label1.Text = "TIPO I   - NABO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIPO II  - CEBOLA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIPO III " & _
            "- ESPINAFRE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TIPO IV - COUVE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label186.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label186.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label186.Location = New System.Drawing.Point(17, 12)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(828, 25)
        Me.Label186.TabIndex = 360
        Me.Label186.Text = "1.  O Ring Teste:   Alimentos drenam a força , ou seja , a energia do paciente"
        '
        'QTabPage25
        '
        Me.QTabPage25.ButtonOrder = 1
        Me.QTabPage25.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage25.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White, False)
        Me.QTabPage25.Controls.Add(Me.Panel18)
        Me.QTabPage25.Location = New System.Drawing.Point(0, 27)
        Me.QTabPage25.Name = "QTabPage25"
        Me.QTabPage25.PersistGuid = New System.Guid("e7d24899-cb3f-4909-8f19-0c13ea1532b9")
        Me.QTabPage25.Size = New System.Drawing.Size(1007, 657)
        Me.QTabPage25.Text = "Desequilíbrios energéticos"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.Controls.Add(Me.quatroe)
        Me.Panel18.Controls.Add(Me.cincoe)
        Me.Panel18.Controls.Add(Me.Label8)
        Me.Panel18.Controls.Add(Me.Label7)
        Me.Panel18.Controls.Add(Me.Label6)
        Me.Panel18.Controls.Add(Me.PictureBox2)
        Me.Panel18.Controls.Add(Me.PictureBox1)
        Me.Panel18.Location = New System.Drawing.Point(0, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1006, 655)
        Me.Panel18.TabIndex = 1
        '
        'quatroe
        '
        Me.quatroe.AutoSize = True
        Me.quatroe.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.quatroe.ForeColor = System.Drawing.Color.MidnightBlue
        Me.quatroe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.quatroe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.quatroe.Location = New System.Drawing.Point(639, 15)
        Me.quatroe.Name = "quatroe"
        Me.quatroe.Size = New System.Drawing.Size(198, 25)
        Me.quatroe.TabIndex = 356
        Me.quatroe.Text = "Quatro elementos"
        Me.quatroe.Visible = False
        '
        'cincoe
        '
        Me.cincoe.AutoSize = True
        Me.cincoe.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cincoe.ForeColor = System.Drawing.Color.MidnightBlue
        Me.cincoe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cincoe.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cincoe.Location = New System.Drawing.Point(157, 15)
        Me.cincoe.Name = "cincoe"
        Me.cincoe.Size = New System.Drawing.Size(187, 25)
        Me.cincoe.TabIndex = 355
        Me.cincoe.Text = "Cinco elementos"
        Me.cincoe.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(92, 586)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(823, 53)
        Me.Label8.TabIndex = 7
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(92, 528)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(823, 53)
        Me.Label7.TabIndex = 6
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(92, 470)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(823, 53)
        Me.Label6.TabIndex = 5
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(506, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(490, 451)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(11, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(490, 451)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(359, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(289, 25)
        Me.Label10.TabIndex = 422
        Me.Label10.Text = "Acupuntura Constitucional"
        '
        'AConstitucional
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1006, 717)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.QTabControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "AConstitucional"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.QTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl2.ResumeLayout(False)
        Me.QTabPage24.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.QTabPage25.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents QTabControl2 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage24 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel30 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents CloudStartMenuButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents QTabPage25 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents saida As System.Windows.Forms.Button
    Friend WithEvents quatroe As System.Windows.Forms.Label
    Friend WithEvents cincoe As System.Windows.Forms.Label
End Class
