<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcPaciente
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProcPaciente))
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.popai = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.Endereço = New System.Windows.Forms.ColumnHeader
        Me.Número = New System.Windows.Forms.ColumnHeader
        Me.Cidade = New System.Windows.Forms.ColumnHeader
        Me.Estado = New System.Windows.Forms.ColumnHeader
        Me.Telefone = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.procurarM = New System.Windows.Forms.TextBox
        Me.CloudStartMenuButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(340, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(207, 25)
        Me.Label3.TabIndex = 324
        Me.Label3.Text = "Escolha o cliente"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.popai)
        Me.Panel1.Location = New System.Drawing.Point(13, 81)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(861, 330)
        Me.Panel1.TabIndex = 326
        '
        'popai
        '
        Me.popai.Activation = System.Windows.Forms.ItemActivation.TwoClick
        Me.popai.AllowColumnReorder = True
        Me.popai.BackColor = System.Drawing.Color.White
        Me.popai.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.Endereço, Me.Número, Me.Cidade, Me.Estado, Me.Telefone, Me.ColumnHeader1})
        Me.popai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.popai.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popai.ForeColor = System.Drawing.Color.MidnightBlue
        Me.popai.FullRowSelect = True
        Me.popai.GridLines = True
        Me.popai.HideSelection = False
        Me.popai.Location = New System.Drawing.Point(11, 9)
        Me.popai.MultiSelect = False
        Me.popai.Name = "popai"
        Me.popai.RightToLeftLayout = True
        Me.popai.Size = New System.Drawing.Size(834, 306)
        Me.popai.TabIndex = 324
        Me.ToolTip1.SetToolTip(Me.popai, "Para escolher clique no cliente")
        Me.popai.UseCompatibleStateImageBehavior = False
        Me.popai.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Nome"
        Me.ColumnHeader2.Width = 412
        '
        'Endereço
        '
        Me.Endereço.Text = "Endereço"
        Me.Endereço.Width = 310
        '
        'Número
        '
        Me.Número.Text = "Número"
        Me.Número.Width = 100
        '
        'Cidade
        '
        Me.Cidade.Text = "Cidade"
        Me.Cidade.Width = 300
        '
        'Estado
        '
        Me.Estado.Text = "Estado"
        Me.Estado.Width = 90
        '
        'Telefone
        '
        Me.Telefone.Text = "Telefone"
        Me.Telefone.Width = 200
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(22, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 24)
        Me.Label1.TabIndex = 328
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(31, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 20)
        Me.Label2.TabIndex = 330
        Me.Label2.Text = "Buscar cliente"
        Me.Label2.Visible = False
        '
        'procurarM
        '
        Me.procurarM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.procurarM.ForeColor = System.Drawing.Color.Navy
        Me.procurarM.Location = New System.Drawing.Point(159, 50)
        Me.procurarM.MaxLength = 20
        Me.procurarM.Name = "procurarM"
        Me.procurarM.Size = New System.Drawing.Size(484, 22)
        Me.procurarM.TabIndex = 329
        Me.procurarM.Visible = False
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(566, 429)
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.CloudStartMenuButton3.Size = New System.Drawing.Size(101, 47)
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
        Me.CloudStartMenuButton3.TabIndex = 446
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
        'KryptonButton1
        '
        Me.KryptonButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton1.Location = New System.Drawing.Point(220, 429)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonButton1.Size = New System.Drawing.Size(235, 47)
        Me.KryptonButton1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton1.StateCommon.Border.Rounding = 6
        Me.KryptonButton1.StateCommon.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateDisabled.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StateDisabled.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonButton1.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KryptonButton1.StateNormal.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton1.StatePressed.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StatePressed.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonButton1.StatePressed.Content.ShortText.Color2 = System.Drawing.Color.Black
        Me.KryptonButton1.StatePressed.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton1.StateTracking.Content.Image.ImageH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Near
        Me.KryptonButton1.StateTracking.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonButton1.TabIndex = 447
        Me.KryptonButton1.Text = "Listar todos os clientes"
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton1.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = "Listar todos os clientes"
        '
        'ProcPaciente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(886, 486)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonButton1)
        Me.Controls.Add(Me.CloudStartMenuButton3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.procurarM)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(902, 502)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(902, 502)
        Me.Name = "ProcPaciente"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents popai As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Endereço As System.Windows.Forms.ColumnHeader
    Friend WithEvents Número As System.Windows.Forms.ColumnHeader
    Friend WithEvents Cidade As System.Windows.Forms.ColumnHeader
    Friend WithEvents Estado As System.Windows.Forms.ColumnHeader
    Friend WithEvents Telefone As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents procurarM As System.Windows.Forms.TextBox
    Public WithEvents CloudStartMenuButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
