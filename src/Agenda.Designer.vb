<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Agenda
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
        Me.Label10 = New System.Windows.Forms.Label
        Me.calendario = New System.Windows.Forms.MonthCalendar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.agendaC = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.Label156 = New System.Windows.Forms.Label
        Me.horaagenda = New System.Windows.Forms.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.compromissoagenda = New System.Windows.Forms.TextBox
        Me.incluir = New System.Windows.Forms.Button
        Me.alterar = New System.Windows.Forms.Button
        Me.excluir = New System.Windows.Forms.Button
        Me.sair = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.Location = New System.Drawing.Point(12, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(243, 24)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Agenda de compromissos"
        '
        'calendario
        '
        Me.calendario.Location = New System.Drawing.Point(12, 45)
        Me.calendario.MaxSelectionCount = 1
        Me.calendario.Name = "calendario"
        Me.calendario.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.agendaC)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox1.Location = New System.Drawing.Point(260, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(560, 290)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Compromissos do dia"
        '
        'agendaC
        '
        Me.agendaC.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.agendaC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.agendaC.FullRowSelect = True
        Me.agendaC.GridLines = True
        Me.agendaC.HideSelection = False
        Me.agendaC.MultiSelect = False
        Me.agendaC.Name = "agendaC"
        Me.agendaC.TabIndex = 0
        Me.agendaC.UseCompatibleStateImageBehavior = False
        Me.agendaC.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Hora"
        Me.ColumnHeader1.Width = 70
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Compromisso / cliente"
        Me.ColumnHeader2.Width = 400
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Código"
        Me.ColumnHeader3.Width = 60
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label156.Location = New System.Drawing.Point(12, 340)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(60, 25)
        Me.Label156.TabIndex = 11
        Me.Label156.Text = "Hora"
        '
        'horaagenda
        '
        Me.horaagenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.horaagenda.Location = New System.Drawing.Point(75, 338)
        Me.horaagenda.Mask = "00:00"
        Me.horaagenda.Name = "horaagenda"
        Me.horaagenda.Size = New System.Drawing.Size(67, 26)
        Me.horaagenda.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(160, 340)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(207, 25)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Compromisso / cliente"
        '
        'compromissoagenda
        '
        Me.compromissoagenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.compromissoagenda.Location = New System.Drawing.Point(370, 339)
        Me.compromissoagenda.MaxLength = 60
        Me.compromissoagenda.Name = "compromissoagenda"
        Me.compromissoagenda.Size = New System.Drawing.Size(450, 24)
        Me.compromissoagenda.TabIndex = 3
        '
        'incluir
        '
        Me.incluir.Location = New System.Drawing.Point(260, 380)
        Me.incluir.Name = "incluir"
        Me.incluir.Size = New System.Drawing.Size(130, 35)
        Me.incluir.TabIndex = 4
        Me.incluir.Text = "Incluir"
        '
        'alterar
        '
        Me.alterar.Location = New System.Drawing.Point(403, 380)
        Me.alterar.Name = "alterar"
        Me.alterar.Size = New System.Drawing.Size(130, 35)
        Me.alterar.TabIndex = 5
        Me.alterar.Text = "Alterar"
        '
        'excluir
        '
        Me.excluir.Location = New System.Drawing.Point(546, 380)
        Me.excluir.Name = "excluir"
        Me.excluir.Size = New System.Drawing.Size(130, 35)
        Me.excluir.TabIndex = 6
        Me.excluir.Text = "Excluir"
        '
        'sair
        '
        Me.sair.Location = New System.Drawing.Point(690, 380)
        Me.sair.Name = "sair"
        Me.sair.Size = New System.Drawing.Size(130, 35)
        Me.sair.TabIndex = 7
        Me.sair.Text = "Sair"
        '
        'Agenda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(834, 428)
        Me.ControlBox = False
        Me.Controls.Add(Me.sair)
        Me.Controls.Add(Me.excluir)
        Me.Controls.Add(Me.alterar)
        Me.Controls.Add(Me.incluir)
        Me.Controls.Add(Me.compromissoagenda)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.horaagenda)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.calendario)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "Agenda"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENLALOR - Agenda de compromissos"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents calendario As System.Windows.Forms.MonthCalendar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents agendaC As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents horaagenda As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents compromissoagenda As System.Windows.Forms.TextBox
    Friend WithEvents incluir As System.Windows.Forms.Button
    Friend WithEvents alterar As System.Windows.Forms.Button
    Friend WithEvents excluir As System.Windows.Forms.Button
    Friend WithEvents sair As System.Windows.Forms.Button
End Class
