<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sindromeS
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
        Dim ListViewItem59 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Jing do Rim"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem60 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Rim "}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem61 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Rim + Vontade Excessiva"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem62 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Rim + Deficiência do Qi do Coração")
        Dim ListViewItem63 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Rim + Medo invade o Baço e o Estômago"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem64 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Rim + Medo Invade os Pulmões")
        Dim ListViewItem65 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Rim + Medo Invade Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem66 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Rim + Hiperatividade do Yang do Fígado")
        Dim ListViewItem67 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Rim + Deficiência do Qi do Pulmão e do Baço"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem68 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Yang do Rim")
        Dim ListViewItem69 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Yang do Rim + Rim falha em receber o Qi"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem70 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Yang do Rim + Falta de Firmeza do Qi do Rim")
        Dim ListViewItem71 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Yang do Rim + Transbordamento de Água"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem72 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Yang do Rim + Deficiência do Yang do Baço")
        Dim ListViewItem73 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Yang do Rim + Deficiencia do Yang do Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem74 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Umidade Calor na Bexiga"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem75 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Fígado + Estagnação do Qi do Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem76 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Fígado + Estagnação do Qi do Pulmão")
        Dim ListViewItem77 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Fígado + Estagnação do Qi do Rim"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem78 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Fígado + Estagnação do Qi no tórax ou nas mamas")
        Dim ListViewItem79 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Fígado + Estagnação de Sangue no Aquecedor Inferior"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem80 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Fígado + Estagnação do Qi da Vesícula Biliar")
        Dim ListViewItem81 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Fígado + Estagnação do Qi do Baço"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem82 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Fígado + Estagnação do Qi do estômago")
        Dim ListViewItem83 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Fígado + Estagnação do Qi e Umidade no Aquecedor Inferior"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem84 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Fígado + Estagnação do Qi nos músculos")
        Dim ListViewItem85 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Fígado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem86 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Hiperatividade do Yang do Fígado + +Deficiência do Yin do Rim")
        Dim ListViewItem87 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Hiperatividade do Yang do Fígado + Deficiência do Qi do Baço"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem88 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Hiperatividade do Yang do Fígado + Distúrbio do Espírito do Coração")
        Dim ListViewItem89 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Hiperatividade do Yang do Fígado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem90 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência de Sangue no Fígado + Deficiência do Jing do Rim")
        Dim ListViewItem91 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência de Sangue no Fígado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem92 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fogo no Fígado + Calor no Sangue")
        Dim ListViewItem93 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Fogo no Fígado + Fogo no Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem94 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fogo no Fígado + Fogo no estômago")
        Dim ListViewItem95 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Fogo no Fígado + Fogo no Pulmão"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem96 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fogo no Fígado")
        Dim ListViewItem97 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Frio invade o Canal do Fígado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem98 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Vento no Fígado")
        Dim ListViewItem99 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Umidade Calor em Fígado-Vesícula Biliar"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem100 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Umidade Calor em Fígado-Vesícula Biliar + Umidade Calor na área da cabeça")
        Dim ListViewItem101 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Umidade Calor em Fígado-Vesícula Biliar + Umidade Calor no Aquecedor Inferior"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem102 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Umidade Calor em Fígado-Vesícula Biliar + Umidade Calor no Aquecedor Médio")
        Dim ListViewItem103 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Umidade Calor em Fígado-Vesícula Biliar"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem104 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem105 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Sangue do Coração")
        Dim ListViewItem106 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Yang do Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem107 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Yin do Coração")
        Dim ListViewItem108 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem109 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Sangue do Coração")
        Dim ListViewItem110 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Fleuma Fogo no Coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem111 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fleuma no Coração")
        Dim ListViewItem112 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Fogo do Coração se movendo para baixo"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem113 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fogo no Coração")
        Dim ListViewItem114 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Baço e do Estômago"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem115 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Baço e do Estômago +Estagnação do Qi do Fígado")
        Dim ListViewItem116 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Yang do Baço"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem117 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Yang do Baço +Frio Umidade no Baço")
        Dim ListViewItem118 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Baço"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem119 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Baço e do Estômago e Hiperatividade do Yang do Fígado")
        Dim ListViewItem120 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Baço +Umidade"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem121 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Baço +Hiperatividade do Yang do Fígado")
        Dim ListViewItem122 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Baço +Fleuma-Umidade invade a cabeça"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem123 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Baço +Fleuma nos Pulmões")
        Dim ListViewItem124 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Baço +Deficiência do Qi do Rim"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem125 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Baço +Deficiência do Qi do Pulmão")
        Dim ListViewItem126 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Baço +Deficiência do Qi do coração"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem127 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Baço +Baço sem conseguir conter o Sangue nos vasos")
        Dim ListViewItem128 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Baço +Afundamento do Qi do Baço"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem129 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Baço + Estagnação do Qi do Fígado")
        Dim ListViewItem130 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Rebelião do Qi do Estômago"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem131 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Medo e ansiedade invadem o Estômago")
        Dim ListViewItem132 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Frio invade o Estômago"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem133 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fleuma Umidade no Estômago")
        Dim ListViewItem134 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Sangue no Estômago"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem135 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Fogo no Estômago")
        Dim ListViewItem136 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Estômago e do Fígado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem137 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Yin do Estômago")
        Dim ListViewItem138 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Yang do Estômago"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem139 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Estômago")
        Dim ListViewItem140 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Pulmão"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem141 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Pulmão +Estagnação do Qi do Rim")
        Dim ListViewItem142 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Pulmão +Estagnação do Qi do Fígado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem143 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi do Pulmão +Estagnação do Qi do Coração")
        Dim ListViewItem144 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi do Pulmão +Estagnação do Qi do Baço"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem145 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Yin do Pulmão")
        Dim ListViewItem146 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Qi do Pulmão"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem147 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Deficiência do Qi do Pulmão +Umidade no Baço")
        Dim ListViewItem148 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Obstrução do Qi no Intestino Delgado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem149 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Calor no Intestino Delgado")
        Dim ListViewItem150 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Secura no Intestino Grosso (Deficiência de Sangue e de Yin)"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem151 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Calor no Intestino Grosso e Estômago")
        Dim ListViewItem152 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Umidade Calor nos Intestinos"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem153 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi nos Intestinos")
        Dim ListViewItem154 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Estagnação do Qi nos Intestinos +Estagnação do Qi do Fígado"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim ListViewItem155 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Estagnação do Qi nos Intestinos + Estagnação do Qi do Pulmão")
        Dim ListViewItem156 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Deficiência do Yang do Intestino"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Orange, Nothing)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sindromeS))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.QTabControl1 = New Qios.DevSuite.Components.QTabControl
        Me.QTabPage1 = New Qios.DevSuite.Components.QTabPage
        Me.janela = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.Rins = New System.Windows.Forms.RichTextBox
        Me.QTabPage2 = New Qios.DevSuite.Components.QTabPage
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage3 = New Qios.DevSuite.Components.QTabPage
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage4 = New Qios.DevSuite.Components.QTabPage
        Me.ListView4 = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage5 = New Qios.DevSuite.Components.QTabPage
        Me.ListView5 = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage6 = New Qios.DevSuite.Components.QTabPage
        Me.ListView6 = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage7 = New Qios.DevSuite.Components.QTabPage
        Me.ListView7 = New System.Windows.Forms.ListView
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage8 = New Qios.DevSuite.Components.QTabPage
        Me.ListView8 = New System.Windows.Forms.ListView
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage9 = New Qios.DevSuite.Components.QTabPage
        Me.ListView9 = New System.Windows.Forms.ListView
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.QTabPage10 = New Qios.DevSuite.Components.QTabPage
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.saida = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl1.SuspendLayout()
        Me.QTabPage1.SuspendLayout()
        Me.QTabPage2.SuspendLayout()
        Me.QTabPage3.SuspendLayout()
        Me.QTabPage4.SuspendLayout()
        Me.QTabPage5.SuspendLayout()
        Me.QTabPage6.SuspendLayout()
        Me.QTabPage7.SuspendLayout()
        Me.QTabPage8.SuspendLayout()
        Me.QTabPage9.SuspendLayout()
        Me.QTabPage10.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.QTabControl1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(16, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(771, 622)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.QTabPage1
        '
        'QTabControl1.ColorScheme
        '
        Me.QTabControl1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QTabControl1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)))
        Me.QTabControl1.ColorScheme.TabButtonActiveBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabControl1.ColorScheme.TabButtonActiveBorder.SetColor("LunaBlue", System.Drawing.Color.Red)
        Me.QTabControl1.Controls.Add(Me.QTabPage1)
        Me.QTabControl1.Controls.Add(Me.QTabPage2)
        Me.QTabControl1.Controls.Add(Me.QTabPage3)
        Me.QTabControl1.Controls.Add(Me.QTabPage4)
        Me.QTabControl1.Controls.Add(Me.QTabPage5)
        Me.QTabControl1.Controls.Add(Me.QTabPage6)
        Me.QTabControl1.Controls.Add(Me.QTabPage7)
        Me.QTabControl1.Controls.Add(Me.QTabPage8)
        Me.QTabControl1.Controls.Add(Me.QTabPage9)
        Me.QTabControl1.Controls.Add(Me.QTabPage10)
        Me.QTabControl1.Location = New System.Drawing.Point(6, 18)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("c2398775-c91f-434c-a39d-65f670496a85")
        Me.QTabControl1.Size = New System.Drawing.Size(759, 587)
        Me.QTabControl1.TabIndex = 1
        Me.QTabControl1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(True, False, False, True)
        Me.QTabControl1.TabStripTopConfiguration.SizeBehavior = Qios.DevSuite.Components.QTabStripSizeBehaviors.AutosizeItemsToFitStrip
        '
        'QTabControl1.ToolTipConfiguration
        '
        Me.QTabControl1.ToolTipConfiguration.ShowOnHover = False
        '
        'QTabPage1
        '
        Me.QTabPage1.ButtonOrder = 0
        '
        'QTabPage1.ColorScheme
        '
        Me.QTabPage1.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage1.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage1.Controls.Add(Me.janela)
        Me.QTabPage1.Controls.Add(Me.Rins)
        Me.QTabPage1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QTabPage1.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage1.Name = "QTabPage1"
        Me.QTabPage1.PersistGuid = New System.Guid("1e1789d6-5303-4df8-af9c-d8d426321226")
        Me.QTabPage1.Size = New System.Drawing.Size(757, 555)
        Me.QTabPage1.Text = "Rins"
        '
        'janela
        '
        Me.janela.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.janela.BackColor = System.Drawing.Color.White
        Me.janela.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.janela.Cursor = System.Windows.Forms.Cursors.Hand
        Me.janela.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.janela.ForeColor = System.Drawing.Color.MidnightBlue
        Me.janela.FullRowSelect = True
        Me.janela.GridLines = True
        Me.janela.HoverSelection = True
        ListViewItem59.StateImageIndex = 0
        ListViewItem59.ToolTipText = "Deficiência do Jing do Rim"
        ListViewItem60.StateImageIndex = 0
        ListViewItem60.ToolTipText = "Deficiência do Qi do Rim "
        ListViewItem61.StateImageIndex = 0
        ListViewItem62.StateImageIndex = 0
        ListViewItem63.StateImageIndex = 0
        Me.janela.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem59, ListViewItem60, ListViewItem61, ListViewItem62, ListViewItem63, ListViewItem64, ListViewItem65, ListViewItem66, ListViewItem67, ListViewItem68, ListViewItem69, ListViewItem70, ListViewItem71, ListViewItem72, ListViewItem73})
        Me.janela.Location = New System.Drawing.Point(3, 3)
        Me.janela.MultiSelect = False
        Me.janela.Name = "janela"
        Me.janela.RightToLeftLayout = True
        Me.janela.Size = New System.Drawing.Size(751, 552)
        Me.janela.TabIndex = 14
        Me.janela.UseCompatibleStateImageBehavior = False
        Me.janela.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = " SÍNDROME DE"
        Me.ColumnHeader1.Width = 745
        '
        'Rins
        '
        Me.Rins.BackColor = System.Drawing.Color.White
        Me.Rins.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Rins.DataBindings.Add(New System.Windows.Forms.Binding("ShortcutsEnabled", My.MySettings.Default, "protege", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Rins.Location = New System.Drawing.Point(3, 3)
        Me.Rins.Name = "Rins"
        Me.Rins.ReadOnly = True
        Me.Rins.ShortcutsEnabled = My.MySettings.Default.PROTETOR1
        Me.Rins.Size = New System.Drawing.Size(751, 548)
        Me.Rins.TabIndex = 9
        Me.Rins.Text = ""
        '
        'QTabPage2
        '
        Me.QTabPage2.ButtonOrder = 1
        '
        'QTabPage2.ColorScheme
        '
        Me.QTabPage2.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage2.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage2.Controls.Add(Me.ListView1)
        Me.QTabPage2.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage2.Name = "QTabPage2"
        Me.QTabPage2.PersistGuid = New System.Guid("d38119f2-d870-4718-99ce-91a0808e9193")
        Me.QTabPage2.Size = New System.Drawing.Size(757, 555)
        Me.QTabPage2.Text = "Bexiga"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.BackColor = System.Drawing.Color.White
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.ListView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HoverSelection = True
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem74})
        Me.ListView1.Location = New System.Drawing.Point(3, 3)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(751, 552)
        Me.ListView1.TabIndex = 15
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = " SÍNDROME DE"
        Me.ColumnHeader2.Width = 745
        '
        'QTabPage3
        '
        Me.QTabPage3.ButtonOrder = 2
        '
        'QTabPage3.ColorScheme
        '
        Me.QTabPage3.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage3.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage3.Controls.Add(Me.ListView2)
        Me.QTabPage3.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage3.Name = "QTabPage3"
        Me.QTabPage3.PersistGuid = New System.Guid("d9fa8efc-32bf-44ac-8627-4acf9eef3335")
        Me.QTabPage3.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage3.Text = "Fígado"
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.BackColor = System.Drawing.Color.White
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.ListView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HoverSelection = True
        Me.ListView2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem75, ListViewItem76, ListViewItem77, ListViewItem78, ListViewItem79, ListViewItem80, ListViewItem81, ListViewItem82, ListViewItem83, ListViewItem84, ListViewItem85, ListViewItem86, ListViewItem87, ListViewItem88, ListViewItem89, ListViewItem90, ListViewItem91, ListViewItem92, ListViewItem93, ListViewItem94, ListViewItem95, ListViewItem96, ListViewItem97, ListViewItem98, ListViewItem99, ListViewItem100, ListViewItem101, ListViewItem102, ListViewItem103})
        Me.ListView2.Location = New System.Drawing.Point(3, 3)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.RightToLeftLayout = True
        Me.ListView2.Size = New System.Drawing.Size(751, 552)
        Me.ListView2.TabIndex = 16
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = " SÍNDROME DE"
        Me.ColumnHeader3.Width = 730
        '
        'QTabPage4
        '
        Me.QTabPage4.ButtonOrder = 3
        '
        'QTabPage4.ColorScheme
        '
        Me.QTabPage4.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage4.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage4.Controls.Add(Me.ListView4)
        Me.QTabPage4.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage4.Name = "QTabPage4"
        Me.QTabPage4.PersistGuid = New System.Guid("05bf1986-5b88-4574-8318-967cac996d7d")
        Me.QTabPage4.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage4.Text = "Coração"
        '
        'ListView4
        '
        Me.ListView4.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView4.BackColor = System.Drawing.Color.White
        Me.ListView4.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.ListView4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView4.FullRowSelect = True
        Me.ListView4.GridLines = True
        Me.ListView4.HoverSelection = True
        Me.ListView4.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem104, ListViewItem105, ListViewItem106, ListViewItem107, ListViewItem108, ListViewItem109, ListViewItem110, ListViewItem111, ListViewItem112, ListViewItem113})
        Me.ListView4.Location = New System.Drawing.Point(3, 3)
        Me.ListView4.MultiSelect = False
        Me.ListView4.Name = "ListView4"
        Me.ListView4.RightToLeftLayout = True
        Me.ListView4.Size = New System.Drawing.Size(751, 552)
        Me.ListView4.TabIndex = 16
        Me.ListView4.UseCompatibleStateImageBehavior = False
        Me.ListView4.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = " SÍNDROME DE"
        Me.ColumnHeader5.Width = 745
        '
        'QTabPage5
        '
        Me.QTabPage5.ButtonOrder = 4
        '
        'QTabPage5.ColorScheme
        '
        Me.QTabPage5.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage5.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage5.Controls.Add(Me.ListView5)
        Me.QTabPage5.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage5.Name = "QTabPage5"
        Me.QTabPage5.PersistGuid = New System.Guid("c18a7b13-c38d-479f-8732-b2368ce7b879")
        Me.QTabPage5.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage5.Text = "Baço"
        '
        'ListView5
        '
        Me.ListView5.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView5.BackColor = System.Drawing.Color.White
        Me.ListView5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6})
        Me.ListView5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView5.FullRowSelect = True
        Me.ListView5.GridLines = True
        Me.ListView5.HoverSelection = True
        Me.ListView5.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem114, ListViewItem115, ListViewItem116, ListViewItem117, ListViewItem118, ListViewItem119, ListViewItem120, ListViewItem121, ListViewItem122, ListViewItem123, ListViewItem124, ListViewItem125, ListViewItem126, ListViewItem127, ListViewItem128, ListViewItem129})
        Me.ListView5.Location = New System.Drawing.Point(3, 3)
        Me.ListView5.MultiSelect = False
        Me.ListView5.Name = "ListView5"
        Me.ListView5.RightToLeftLayout = True
        Me.ListView5.Size = New System.Drawing.Size(751, 552)
        Me.ListView5.TabIndex = 16
        Me.ListView5.UseCompatibleStateImageBehavior = False
        Me.ListView5.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = " SÍNDROME DE"
        Me.ColumnHeader6.Width = 745
        '
        'QTabPage6
        '
        Me.QTabPage6.ButtonOrder = 5
        '
        'QTabPage6.ColorScheme
        '
        Me.QTabPage6.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage6.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage6.Controls.Add(Me.ListView6)
        Me.QTabPage6.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage6.Name = "QTabPage6"
        Me.QTabPage6.PersistGuid = New System.Guid("3668d4ac-5a83-44ff-825f-2151cfd3a78b")
        Me.QTabPage6.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage6.Text = "Estômago"
        '
        'ListView6
        '
        Me.ListView6.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView6.BackColor = System.Drawing.Color.White
        Me.ListView6.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7})
        Me.ListView6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView6.FullRowSelect = True
        Me.ListView6.GridLines = True
        Me.ListView6.HoverSelection = True
        Me.ListView6.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem130, ListViewItem131, ListViewItem132, ListViewItem133, ListViewItem134, ListViewItem135, ListViewItem136, ListViewItem137, ListViewItem138, ListViewItem139})
        Me.ListView6.Location = New System.Drawing.Point(3, 3)
        Me.ListView6.MultiSelect = False
        Me.ListView6.Name = "ListView6"
        Me.ListView6.RightToLeftLayout = True
        Me.ListView6.Size = New System.Drawing.Size(751, 552)
        Me.ListView6.TabIndex = 16
        Me.ListView6.UseCompatibleStateImageBehavior = False
        Me.ListView6.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = " SÍNDROME DE"
        Me.ColumnHeader7.Width = 745
        '
        'QTabPage7
        '
        Me.QTabPage7.ButtonOrder = 6
        '
        'QTabPage7.ColorScheme
        '
        Me.QTabPage7.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage7.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage7.Controls.Add(Me.ListView7)
        Me.QTabPage7.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage7.Name = "QTabPage7"
        Me.QTabPage7.PersistGuid = New System.Guid("0107ca64-4427-4006-b702-1068bfa17656")
        Me.QTabPage7.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage7.Text = "Pulmão"
        '
        'ListView7
        '
        Me.ListView7.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView7.BackColor = System.Drawing.Color.White
        Me.ListView7.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8})
        Me.ListView7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView7.FullRowSelect = True
        Me.ListView7.GridLines = True
        Me.ListView7.HoverSelection = True
        Me.ListView7.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem140, ListViewItem141, ListViewItem142, ListViewItem143, ListViewItem144, ListViewItem145, ListViewItem146, ListViewItem147})
        Me.ListView7.Location = New System.Drawing.Point(3, 3)
        Me.ListView7.MultiSelect = False
        Me.ListView7.Name = "ListView7"
        Me.ListView7.RightToLeftLayout = True
        Me.ListView7.Size = New System.Drawing.Size(751, 552)
        Me.ListView7.TabIndex = 16
        Me.ListView7.UseCompatibleStateImageBehavior = False
        Me.ListView7.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = " SÍNDROME DE"
        Me.ColumnHeader8.Width = 745
        '
        'QTabPage8
        '
        Me.QTabPage8.ButtonOrder = 7
        '
        'QTabPage8.ColorScheme
        '
        Me.QTabPage8.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage8.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage8.Controls.Add(Me.ListView8)
        Me.QTabPage8.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage8.Name = "QTabPage8"
        Me.QTabPage8.PersistGuid = New System.Guid("b785d796-6079-4f19-ad3c-f807e911d417")
        Me.QTabPage8.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage8.Text = "Intestino delgado"
        '
        'ListView8
        '
        Me.ListView8.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView8.BackColor = System.Drawing.Color.White
        Me.ListView8.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9})
        Me.ListView8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView8.FullRowSelect = True
        Me.ListView8.GridLines = True
        Me.ListView8.HoverSelection = True
        Me.ListView8.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem148, ListViewItem149})
        Me.ListView8.Location = New System.Drawing.Point(3, 3)
        Me.ListView8.MultiSelect = False
        Me.ListView8.Name = "ListView8"
        Me.ListView8.RightToLeftLayout = True
        Me.ListView8.Size = New System.Drawing.Size(751, 552)
        Me.ListView8.TabIndex = 16
        Me.ListView8.UseCompatibleStateImageBehavior = False
        Me.ListView8.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = " SÍNDROME DE"
        Me.ColumnHeader9.Width = 745
        '
        'QTabPage9
        '
        Me.QTabPage9.ButtonOrder = 8
        '
        'QTabPage9.ColorScheme
        '
        Me.QTabPage9.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage9.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage9.Controls.Add(Me.ListView9)
        Me.QTabPage9.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage9.Name = "QTabPage9"
        Me.QTabPage9.PersistGuid = New System.Guid("1f51beda-044b-4e27-ae51-d2e0886617ba")
        Me.QTabPage9.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage9.Text = "Intestino grosso"
        '
        'ListView9
        '
        Me.ListView9.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView9.BackColor = System.Drawing.Color.White
        Me.ListView9.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10})
        Me.ListView9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView9.FullRowSelect = True
        Me.ListView9.GridLines = True
        Me.ListView9.HoverSelection = True
        Me.ListView9.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem150, ListViewItem151})
        Me.ListView9.Location = New System.Drawing.Point(3, 3)
        Me.ListView9.MultiSelect = False
        Me.ListView9.Name = "ListView9"
        Me.ListView9.RightToLeftLayout = True
        Me.ListView9.Size = New System.Drawing.Size(751, 552)
        Me.ListView9.TabIndex = 16
        Me.ListView9.UseCompatibleStateImageBehavior = False
        Me.ListView9.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = " SÍNDROME DE"
        Me.ColumnHeader10.Width = 745
        '
        'QTabPage10
        '
        Me.QTabPage10.ButtonOrder = 9
        '
        'QTabPage10.ColorScheme
        '
        Me.QTabPage10.ColorScheme.TabPageBackground1.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage10.ColorScheme.TabPageBackground2.SetColor("LunaBlue", System.Drawing.Color.White)
        Me.QTabPage10.Controls.Add(Me.ListView3)
        Me.QTabPage10.Location = New System.Drawing.Point(0, 30)
        Me.QTabPage10.Name = "QTabPage10"
        Me.QTabPage10.PersistGuid = New System.Guid("1b05ea40-6b55-471f-bc28-0ccfb32c44c8")
        Me.QTabPage10.Size = New System.Drawing.Size(759, 557)
        Me.QTabPage10.Text = "Intestinos"
        '
        'ListView3
        '
        Me.ListView3.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView3.BackColor = System.Drawing.Color.White
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.ListView3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListView3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ListView3.FullRowSelect = True
        Me.ListView3.GridLines = True
        Me.ListView3.HoverSelection = True
        Me.ListView3.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem152, ListViewItem153, ListViewItem154, ListViewItem155, ListViewItem156})
        Me.ListView3.Location = New System.Drawing.Point(3, 3)
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.RightToLeftLayout = True
        Me.ListView3.Size = New System.Drawing.Size(751, 552)
        Me.ListView3.TabIndex = 17
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = " SÍNDROME DE"
        Me.ColumnHeader4.Width = 745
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
        Me.saida.Location = New System.Drawing.Point(734, 18)
        Me.saida.Name = "saida"
        Me.saida.Size = New System.Drawing.Size(35, 47)
        Me.saida.TabIndex = 10
        Me.saida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saida.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(223, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(356, 25)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "FENLALOR - Síndrome dos Zang Fu"
        '
        'sindromeS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(802, 696)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.saida)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sindromeS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl1.ResumeLayout(False)
        Me.QTabPage1.ResumeLayout(False)
        Me.QTabPage2.ResumeLayout(False)
        Me.QTabPage3.ResumeLayout(False)
        Me.QTabPage4.ResumeLayout(False)
        Me.QTabPage5.ResumeLayout(False)
        Me.QTabPage6.ResumeLayout(False)
        Me.QTabPage7.ResumeLayout(False)
        Me.QTabPage8.ResumeLayout(False)
        Me.QTabPage9.ResumeLayout(False)
        Me.QTabPage10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Balao As System.Windows.Forms.ToolTip
    Friend WithEvents saida As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents QTabControl1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents QTabPage1 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents Rins As System.Windows.Forms.RichTextBox
    Friend WithEvents QTabPage2 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage3 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage4 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage5 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage6 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage7 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage8 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage9 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QTabPage10 As Qios.DevSuite.Components.QTabPage
    Friend WithEvents janela As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView6 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView7 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView8 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView9 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
End Class
