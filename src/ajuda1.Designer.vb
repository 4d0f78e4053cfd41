<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ajuda1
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
        Me.helpi = New System.Windows.Forms.RichTextBox
        Me.saida = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'helpi
        '
        Me.helpi.BackColor = System.Drawing.Color.White
        Me.helpi.Location = New System.Drawing.Point(12, 47)
        Me.helpi.Name = "helpi"
        Me.helpi.ReadOnly = True
        Me.helpi.Size = New System.Drawing.Size(869, 564)
        Me.helpi.TabIndex = 0
        Me.helpi.Text = ""
        '
        'saida
        '
        Me.saida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saida.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.saida.FlatAppearance.BorderSize = 0
        Me.saida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.saida.Image = Global.FENLALOR.My.Resources.Resources.saida
        Me.saida.Location = New System.Drawing.Point(429, 617)
        Me.saida.Name = "saida"
        Me.saida.Size = New System.Drawing.Size(35, 47)
        Me.saida.TabIndex = 5
        Me.saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saida.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(368, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 26)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Help do FENLALOR"
        '
        'ajuda1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(893, 676)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.saida)
        Me.Controls.Add(Me.helpi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "ajuda1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents helpi As System.Windows.Forms.RichTextBox
    Friend WithEvents saida As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
