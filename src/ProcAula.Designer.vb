<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcAula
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProcAula))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.saida = New System.Windows.Forms.Button()
        Me.janela = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.viwPrincipal = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label10 = New System.Windows.Forms.Label()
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
        'saida
        '
        Me.saida.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saida.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.saida.FlatAppearance.BorderSize = 0
        Me.saida.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saida.ForeColor = System.Drawing.Color.MidnightBlue
        Me.saida.Image = My.Resources.Resources.saida
        Me.saida.Location = New System.Drawing.Point(784, 513)
        Me.saida.Name = "saida"
        Me.saida.Size = New System.Drawing.Size(35, 47)
        Me.saida.TabIndex = 11
        Me.saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saida.UseVisualStyleBackColor = True
        '
        'janela
        '
        Me.janela.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.janela.BackColor = System.Drawing.Color.White
        Me.janela.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.janela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.janela.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.janela.ForeColor = System.Drawing.Color.MidnightBlue
        Me.janela.FullRowSelect = True
        Me.janela.GridLines = True
        Me.janela.HoverSelection = True
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"AULA 1.0"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.White, Nothing)
        ListViewItem9.StateImageIndex = 0
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"AULA 1.1"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        ListViewItem10.StateImageIndex = 0
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("AULA 2.0")
        ListViewItem11.StateImageIndex = 0
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("AULA 2.1")
        ListViewItem12.StateImageIndex = 0
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("AULA 3")
        ListViewItem13.StateImageIndex = 0
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("AULA 4")
        Me.janela.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14})
        Me.janela.Location = New System.Drawing.Point(96, 282)
        Me.janela.MultiSelect = False
        Me.janela.Name = "janela"
        Me.janela.RightToLeftLayout = True
        Me.janela.Size = New System.Drawing.Size(563, 288)
        Me.janela.TabIndex = 12
        Me.janela.UseCompatibleStateImageBehavior = False
        Me.janela.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "NÚMERO DA AULA"
        Me.ColumnHeader4.Width = 982
        '
        'viwPrincipal
        '
        Me.viwPrincipal.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.viwPrincipal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader1})
        Me.viwPrincipal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.viwPrincipal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.viwPrincipal.ForeColor = System.Drawing.Color.MidnightBlue
        Me.viwPrincipal.FullRowSelect = True
        Me.viwPrincipal.GridLines = True
        Me.viwPrincipal.HoverSelection = True
        Me.viwPrincipal.Location = New System.Drawing.Point(33, 56)
        Me.viwPrincipal.MultiSelect = False
        Me.viwPrincipal.Name = "viwPrincipal"
        Me.viwPrincipal.RightToLeftLayout = True
        Me.viwPrincipal.Size = New System.Drawing.Size(763, 213)
        Me.viwPrincipal.TabIndex = 101
        Me.viwPrincipal.UseCompatibleStateImageBehavior = False
        Me.viwPrincipal.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Matéria / Tema"
        Me.ColumnHeader2.Width = 366
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Turma"
        Me.ColumnHeader3.Width = 301
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Qtde de Aula"
        Me.ColumnHeader1.Width = 91
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(334, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(176, 25)
        Me.Label10.TabIndex = 447
        Me.Label10.Text = "FENLALOR - Ver Aula"
        '
        'ProcAula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(845, 582)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.viwPrincipal)
        Me.Controls.Add(Me.janela)
        Me.Controls.Add(Me.saida)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "ProcAula"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents saida As System.Windows.Forms.Button
    Friend WithEvents janela As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents viwPrincipal As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
