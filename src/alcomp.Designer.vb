<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class alcomp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(alcomp))
        Me.diaagenda = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.compromissoagenda = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.horaagenda = New System.Windows.Forms.MaskedTextBox
        Me.ccc = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.CloudStartMenuButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.SuspendLayout()
        '
        'diaagenda
        '
        Me.diaagenda.AutoSize = True
        Me.diaagenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.diaagenda.ForeColor = System.Drawing.Color.MidnightBlue
        Me.diaagenda.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.diaagenda.Location = New System.Drawing.Point(12, 31)
        Me.diaagenda.Name = "diaagenda"
        Me.diaagenda.Size = New System.Drawing.Size(51, 24)
        Me.diaagenda.TabIndex = 325
        Me.diaagenda.Text = "Data"
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label156.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label156.Location = New System.Drawing.Point(12, 80)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(103, 25)
        Me.Label156.TabIndex = 423
        Me.Label156.Text = "Hora"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'compromissoagenda
        '
        Me.compromissoagenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compromissoagenda.Location = New System.Drawing.Point(212, 129)
        Me.compromissoagenda.MaxLength = 60
        Me.compromissoagenda.Name = "compromissoagenda"
        Me.compromissoagenda.Size = New System.Drawing.Size(691, 24)
        Me.compromissoagenda.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 25)
        Me.Label1.TabIndex = 425
        Me.Label1.Text = "Compromisso / cliente"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'horaagenda
        '
        Me.horaagenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.horaagenda.Location = New System.Drawing.Point(75, 81)
        Me.horaagenda.Mask = "00:00"
        Me.horaagenda.Name = "horaagenda"
        Me.horaagenda.Size = New System.Drawing.Size(67, 26)
        Me.horaagenda.TabIndex = 0
        Me.horaagenda.ValidatingType = GetType(Date)
        '
        'ccc
        '
        Me.ccc.Location = New System.Drawing.Point(649, 75)
        Me.ccc.Name = "ccc"
        Me.ccc.Size = New System.Drawing.Size(100, 20)
        Me.ccc.TabIndex = 429
        Me.ccc.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(354, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(202, 24)
        Me.Label10.TabIndex = 447
        Me.Label10.Text = "Alterar compromisso"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.KryptonButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton1.Location = New System.Drawing.Point(478, 170)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        Me.KryptonButton1.Size = New System.Drawing.Size(105, 73)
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
        Me.KryptonButton1.TabIndex = 451
        Me.KryptonButton1.Text = "Sair"
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageNormal = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.KryptonButton1.Values.ImageStates.ImageTracking = CType(resources.GetObject("KryptonButton1.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.KryptonButton1.Values.Text = "Sair"
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.ListItem
        Me.CloudStartMenuButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(327, 170)
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        Me.CloudStartMenuButton3.Size = New System.Drawing.Size(105, 73)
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
        Me.CloudStartMenuButton3.TabIndex = 450
        Me.CloudStartMenuButton3.Text = "OK"
        Me.CloudStartMenuButton3.Values.ExtraText = ""
        Me.CloudStartMenuButton3.Values.Image = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.CloudStartMenuButton3.Values.ImageStates.ImageNormal = CType(resources.GetObject("CloudStartMenuButton3.Values.ImageStates.ImageNormal"), System.Drawing.Image)
        Me.CloudStartMenuButton3.Values.ImageStates.ImageTracking = CType(resources.GetObject("CloudStartMenuButton3.Values.ImageStates.ImageTracking"), System.Drawing.Image)
        Me.CloudStartMenuButton3.Values.Text = "OK"
        '
        'alcomp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(910, 255)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonButton1)
        Me.Controls.Add(Me.CloudStartMenuButton3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ccc)
        Me.Controls.Add(Me.horaagenda)
        Me.Controls.Add(Me.compromissoagenda)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.diaagenda)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "alcomp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents diaagenda As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents compromissoagenda As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents horaagenda As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ccc As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Public WithEvents CloudStartMenuButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
