<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class taichi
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
        Me.PINEL = New System.Windows.Forms.Panel
        Me.AxShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.PINEL.SuspendLayout()
        Me.SuspendLayout()
        '
        'PINEL
        '
        Me.PINEL.Controls.Add(Me.KryptonButton7)
        Me.PINEL.Controls.Add(Me.AxShockwaveFlash1)
        Me.PINEL.Location = New System.Drawing.Point(2, 2)
        Me.PINEL.Name = "PINEL"
        Me.PINEL.Size = New System.Drawing.Size(1017, 752)
        Me.PINEL.TabIndex = 0
        '
        'AxShockwaveFlash1
        '
        Me.AxShockwaveFlash1.Enabled = True
        Me.AxShockwaveFlash1.Location = New System.Drawing.Point(0, 3)
        Me.AxShockwaveFlash1.Name = "AxShockwaveFlash1"
        Me.AxShockwaveFlash1.Size = New System.Drawing.Size(1014, 746)
        Me.AxShockwaveFlash1.TabIndex = 0
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KryptonButton7.Location = New System.Drawing.Point(10, 627)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(167, 40)
        Me.KryptonButton7.TabIndex = 453
        Me.KryptonButton7.Text = "Sair"
        '
        'taichi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1020, 755)
        Me.ControlBox = False
        Me.Controls.Add(Me.PINEL)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "taichi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PINEL.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PINEL As System.Windows.Forms.Panel
    Friend WithEvents AxShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Public WithEvents KryptonButton7 As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
