<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sobre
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.versao = New System.Windows.Forms.Label
        Me.textor = New System.Windows.Forms.RichTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Text = "Sobre o FENLALOR"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'versao
        '
        Me.versao.AutoSize = True
        Me.versao.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versao.ForeColor = System.Drawing.Color.MidnightBlue
        Me.versao.Location = New System.Drawing.Point(300, 15)
        Me.versao.Text = ""
        Me.versao.Name = "versao"
        Me.versao.TabIndex = 1
        '
        'textor
        '
        Me.textor.BackColor = System.Drawing.Color.White
        Me.textor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textor.Location = New System.Drawing.Point(12, 45)
        Me.textor.ReadOnly = True
        Me.textor.Size = New System.Drawing.Size(660, 380)
        Me.textor.Name = "textor"
        Me.textor.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(567, 435)
        Me.Button1.Size = New System.Drawing.Size(105, 35)
        Me.Button1.Text = "Sair"
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 3
        '
        'sobre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(684, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.textor)
        Me.Controls.Add(Me.versao)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "sobre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENLALOR - Sobre o FENLALOR"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents versao As System.Windows.Forms.Label
    Friend WithEvents textor As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
