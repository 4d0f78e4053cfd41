Partial Class escolher
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(escolher))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.YinYangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntroduçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaLocomotorCranioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaLocomotorColunaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.FisiologiaDeMembranasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FisiologiaCirculatóriaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FisiologiaCardíacaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem
        Me.FisiologiaRespiratóriaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CélulasDoSangueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EndocrinologiaEReproduçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem
        Me.MedulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GeneralidadesFormaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TroncoEncefálicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubastânciaBrancaDoBulboToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormaçãoReticularDoBulboEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TálamoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CórtexCerebralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormaçãoReticularToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeurôniosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HipotálamoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MiologiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaDigestórioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaImunológicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaNervosoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemaNervosoAutônomoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VitaminasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.SOBREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsbNovo = New System.Windows.Forms.ToolStripButton
        Me.tsbSalvar = New System.Windows.Forms.ToolStripButton
        Me.tsbAlterar = New System.Windows.Forms.ToolStripButton
        Me.tsbEscluir = New System.Windows.Forms.ToolStripButton
        Me.tsbSair = New System.Windows.Forms.ToolStripButton
        Me.QRibbonCaption1 = New Qios.DevSuite.Components.Ribbon.QRibbonCaption
        Me.QCompositeMarkupText1 = New Qios.DevSuite.Components.QCompositeMarkupText
        Me.GroupBox1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Balao
        '
        Me.Balao.AutomaticDelay = 1000
        Me.Balao.AutoPopDelay = 10000
        Me.Balao.BackColor = System.Drawing.Color.MediumBlue
        Me.Balao.ForeColor = System.Drawing.Color.White
        Me.Balao.InitialDelay = 1000
        Me.Balao.IsBalloon = True
        Me.Balao.ReshowDelay = 300
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(36, 81)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(551, 162)
        Me.GroupBox1.TabIndex = 230
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(32, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(486, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Textos em MTC e Medicina Ocidental para escolher e Editar"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YinYangToolStripMenuItem, Me.ToolStripMenuItem6, Me.SOBREToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 25)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(622, 24)
        Me.MenuStrip1.TabIndex = 231
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'YinYangToolStripMenuItem
        '
        Me.YinYangToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem51, Me.ToolStripMenuItem38, Me.ToolStripMenuItem47, Me.ToolStripMenuItem46, Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem, Me.ToolStripMenuItem35, Me.ToolStripMenuItem49, Me.MedulaToolStripMenuItem, Me.MiologiaToolStripMenuItem, Me.ToolStripMenuItem50, Me.SistemaDigestórioToolStripMenuItem, Me.SistemaImunológicoToolStripMenuItem, Me.ToolStripMenuItem43, Me.FisiologiaDoSistemaNervosoToolStripMenuItem, Me.SistemaNervosoToolStripMenuItem, Me.SistemaNervosoAutônomoToolStripMenuItem, Me.ToolStripMenuItem48, Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem, Me.VitaminasToolStripMenuItem})
        Me.YinYangToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YinYangToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.YinYangToolStripMenuItem.Image = CType(resources.GetObject("YinYangToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YinYangToolStripMenuItem.Name = "YinYangToolStripMenuItem"
        Me.YinYangToolStripMenuItem.Size = New System.Drawing.Size(243, 20)
        Me.YinYangToolStripMenuItem.Text = "S&obre Medicina Ocidental"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem51.Text = "Anatomia, resumo"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem38.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem38.Text = "Divisão Anatômica do Sistema Nervoso"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem47.Text = "Doenças do Sistema Nervoso"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem46.Text = "Histologia"
        '
        'IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem
        '
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntroduçãoToolStripMenuItem, Me.SistemaLocomotorCranioToolStripMenuItem, Me.SistemaLocomotorColunaToolStripMenuItem})
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Name = "IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem"
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Text = "Int&rodução ao Estudo da Anatomia Descritiva"
        '
        'IntroduçãoToolStripMenuItem
        '
        Me.IntroduçãoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IntroduçãoToolStripMenuItem.Name = "IntroduçãoToolStripMenuItem"
        Me.IntroduçãoToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.IntroduçãoToolStripMenuItem.Text = "Introdução"
        '
        'SistemaLocomotorCranioToolStripMenuItem
        '
        Me.SistemaLocomotorCranioToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaLocomotorCranioToolStripMenuItem.Name = "SistemaLocomotorCranioToolStripMenuItem"
        Me.SistemaLocomotorCranioToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.SistemaLocomotorCranioToolStripMenuItem.Text = "Sistema Locomotor - Crânio"
        '
        'SistemaLocomotorColunaToolStripMenuItem
        '
        Me.SistemaLocomotorColunaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaLocomotorColunaToolStripMenuItem.Name = "SistemaLocomotorColunaToolStripMenuItem"
        Me.SistemaLocomotorColunaToolStripMenuItem.Size = New System.Drawing.Size(299, 22)
        Me.SistemaLocomotorColunaToolStripMenuItem.Text = "Sistema Locomotor - Coluna"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem44, Me.FisiologiaDeMembranasToolStripMenuItem, Me.FisiologiaCirculatóriaToolStripMenuItem, Me.FisiologiaCardíacaToolStripMenuItem, Me.ToolStripMenuItem45, Me.FisiologiaRespiratóriaToolStripMenuItem, Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem, Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem, Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem, Me.CélulasDoSangueToolStripMenuItem, Me.EndocrinologiaEReproduçãoToolStripMenuItem, Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem})
        Me.ToolStripMenuItem35.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem35.Text = "&Fisiologia"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(444, 22)
        Me.ToolStripMenuItem44.Text = "Biofísica e Fisiologia do Edema"
        '
        'FisiologiaDeMembranasToolStripMenuItem
        '
        Me.FisiologiaDeMembranasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDeMembranasToolStripMenuItem.Name = "FisiologiaDeMembranasToolStripMenuItem"
        Me.FisiologiaDeMembranasToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.FisiologiaDeMembranasToolStripMenuItem.Text = "Fisiologia de Membranas"
        '
        'FisiologiaCirculatóriaToolStripMenuItem
        '
        Me.FisiologiaCirculatóriaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaCirculatóriaToolStripMenuItem.Name = "FisiologiaCirculatóriaToolStripMenuItem"
        Me.FisiologiaCirculatóriaToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.FisiologiaCirculatóriaToolStripMenuItem.Text = "Fisiologia Circulatória"
        '
        'FisiologiaCardíacaToolStripMenuItem
        '
        Me.FisiologiaCardíacaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaCardíacaToolStripMenuItem.Name = "FisiologiaCardíacaToolStripMenuItem"
        Me.FisiologiaCardíacaToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.FisiologiaCardíacaToolStripMenuItem.Text = "Fisiologia Cardiovascular"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(444, 22)
        Me.ToolStripMenuItem45.Text = "Fisiologia Renal"
        '
        'FisiologiaRespiratóriaToolStripMenuItem
        '
        Me.FisiologiaRespiratóriaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaRespiratóriaToolStripMenuItem.Name = "FisiologiaRespiratóriaToolStripMenuItem"
        Me.FisiologiaRespiratóriaToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.FisiologiaRespiratóriaToolStripMenuItem.Text = "Fisiologia Respiratória"
        '
        'FisiologiaDoTratoGastrintestinalToolStripMenuItem
        '
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.Name = "FisiologiaDoTratoGastrintestinalToolStripMenuItem"
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.Text = "Fisiologia do Trato Gastrintestinal"
        '
        'OsRinsEOsLíquidosCorporaisToolStripMenuItem
        '
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.Name = "OsRinsEOsLíquidosCorporaisToolStripMenuItem"
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.Text = "Os Rins e os Líquidos Corporais"
        '
        'MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem
        '
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Name = "MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem"
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Text = "Metabolismo e Regulação da Temperatura"
        '
        'CélulasDoSangueToolStripMenuItem
        '
        Me.CélulasDoSangueToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CélulasDoSangueToolStripMenuItem.Name = "CélulasDoSangueToolStripMenuItem"
        Me.CélulasDoSangueToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.CélulasDoSangueToolStripMenuItem.Text = "Células do Sangue"
        '
        'EndocrinologiaEReproduçãoToolStripMenuItem
        '
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.Name = "EndocrinologiaEReproduçãoToolStripMenuItem"
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.Text = "Endocrinologia e Reprodução"
        '
        'FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem
        '
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Name = "FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem"
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Size = New System.Drawing.Size(444, 22)
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Text = "Fisiologia do Exercício e Treinamento Resistivo"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem49.Text = "Fungos"
        '
        'MedulaToolStripMenuItem
        '
        Me.MedulaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralidadesFormaToolStripMenuItem, Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem, Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem, Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem, Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem, Me.TroncoEncefálicoToolStripMenuItem, Me.SubstânciaCinzentaDoBulboToolStripMenuItem, Me.SubastânciaBrancaDoBulboToolStripMenuItem, Me.FormaçãoReticularDoBulboEToolStripMenuItem, Me.TálamoToolStripMenuItem, Me.RelaçõesTálamoCorticaisEToolStripMenuItem, Me.CórtexCerebralToolStripMenuItem, Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem, Me.ÁreasSensitivasDoCórtexToolStripMenuItem, Me.FormaçãoReticularToolStripMenuItem, Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem, Me.NeurôniosToolStripMenuItem, Me.HipotálamoToolStripMenuItem})
        Me.MedulaToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedulaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MedulaToolStripMenuItem.Name = "MedulaToolStripMenuItem"
        Me.MedulaToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.MedulaToolStripMenuItem.Text = "&Medula"
        '
        'GeneralidadesFormaToolStripMenuItem
        '
        Me.GeneralidadesFormaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GeneralidadesFormaToolStripMenuItem.Name = "GeneralidadesFormaToolStripMenuItem"
        Me.GeneralidadesFormaToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.GeneralidadesFormaToolStripMenuItem.Text = "Generalidades, Forma e Estrutura Geral"
        '
        'ConecçãoComOsNervosEspinhaisToolStripMenuItem
        '
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.Name = "ConecçãoComOsNervosEspinhaisToolStripMenuItem"
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.Text = "Conexões com os Nervos Espinhais, Topografia Vertebromedulares e Envoltórios da Me" & _
            "dula"
        '
        'AnestesiasNosEspaçosMeníngeosToolStripMenuItem
        '
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Name = "AnestesiasNosEspaçosMeníngeosToolStripMenuItem"
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Text = "Anestesias nos Espaços Meníngeos"
        '
        'EstruturaDoSistemaNervosoCentralToolStripMenuItem
        '
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.Name = "EstruturaDoSistemaNervosoCentralToolStripMenuItem"
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.Text = "Estrutura do Sistema Nervoso Central"
        '
        'IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem
        '
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Name = "IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem"
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Text = "Identificação de Tractos e Fascículos e Vias"
        '
        'TroncoEncefálicoToolStripMenuItem
        '
        Me.TroncoEncefálicoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TroncoEncefálicoToolStripMenuItem.Name = "TroncoEncefálicoToolStripMenuItem"
        Me.TroncoEncefálicoToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.TroncoEncefálicoToolStripMenuItem.Text = "Tronco Encefálico"
        '
        'SubstânciaCinzentaDoBulboToolStripMenuItem
        '
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.Name = "SubstânciaCinzentaDoBulboToolStripMenuItem"
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.Text = "Substância Cinzenta do Bulbo"
        '
        'SubastânciaBrancaDoBulboToolStripMenuItem
        '
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.Name = "SubastânciaBrancaDoBulboToolStripMenuItem"
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.Text = "Subastância Branca do Bulbo"
        '
        'FormaçãoReticularDoBulboEToolStripMenuItem
        '
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.Name = "FormaçãoReticularDoBulboEToolStripMenuItem"
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.Text = "Formação Reticular do Bulbo e Correlações Anatomoclínicas"
        '
        'TálamoToolStripMenuItem
        '
        Me.TálamoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TálamoToolStripMenuItem.Name = "TálamoToolStripMenuItem"
        Me.TálamoToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.TálamoToolStripMenuItem.Text = "Tálamo"
        '
        'RelaçõesTálamoCorticaisEToolStripMenuItem
        '
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.Name = "RelaçõesTálamoCorticaisEToolStripMenuItem"
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.Text = "Relações Tálamo Corticais e Considerações Funcionais sobre o Tálamo"
        '
        'CórtexCerebralToolStripMenuItem
        '
        Me.CórtexCerebralToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CórtexCerebralToolStripMenuItem.Name = "CórtexCerebralToolStripMenuItem"
        Me.CórtexCerebralToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.CórtexCerebralToolStripMenuItem.Text = "Córtex Cerebral"
        '
        'ClassificaçãoFuncionalDoCórtexToolStripMenuItem
        '
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Name = "ClassificaçãoFuncionalDoCórtexToolStripMenuItem"
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Text = "Classificação Funcional do Córtex"
        '
        'ÁreasSensitivasDoCórtexToolStripMenuItem
        '
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.Name = "ÁreasSensitivasDoCórtexToolStripMenuItem"
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.Text = "Áreas Sensitivas do Córtex"
        '
        'FormaçãoReticularToolStripMenuItem
        '
        Me.FormaçãoReticularToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FormaçãoReticularToolStripMenuItem.Name = "FormaçãoReticularToolStripMenuItem"
        Me.FormaçãoReticularToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.FormaçãoReticularToolStripMenuItem.Text = "Formação Reticular"
        '
        'ConexõesDaFormaçãoReticularEControlesToolStripMenuItem
        '
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Name = "ConexõesDaFormaçãoReticularEControlesToolStripMenuItem"
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Text = "Conexões da Formação Reticular e Controles"
        '
        'NeurôniosToolStripMenuItem
        '
        Me.NeurôniosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.NeurôniosToolStripMenuItem.Name = "NeurôniosToolStripMenuItem"
        Me.NeurôniosToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.NeurôniosToolStripMenuItem.Text = "Neurônios"
        '
        'HipotálamoToolStripMenuItem
        '
        Me.HipotálamoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.HipotálamoToolStripMenuItem.Name = "HipotálamoToolStripMenuItem"
        Me.HipotálamoToolStripMenuItem.Size = New System.Drawing.Size(771, 22)
        Me.HipotálamoToolStripMenuItem.Text = "Hipotálamo"
        '
        'MiologiaToolStripMenuItem
        '
        Me.MiologiaToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiologiaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MiologiaToolStripMenuItem.Name = "MiologiaToolStripMenuItem"
        Me.MiologiaToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.MiologiaToolStripMenuItem.Text = "Mio&logia"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem50.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem50.Text = "Salmonelas"
        '
        'SistemaDigestórioToolStripMenuItem
        '
        Me.SistemaDigestórioToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SistemaDigestórioToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaDigestórioToolStripMenuItem.Name = "SistemaDigestórioToolStripMenuItem"
        Me.SistemaDigestórioToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.SistemaDigestórioToolStripMenuItem.Text = "Sistema &Digestório"
        '
        'SistemaImunológicoToolStripMenuItem
        '
        Me.SistemaImunológicoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SistemaImunológicoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaImunológicoToolStripMenuItem.Name = "SistemaImunológicoToolStripMenuItem"
        Me.SistemaImunológicoToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.SistemaImunológicoToolStripMenuItem.Text = "&Sistema Imunológico"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem43.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem43.Text = "Sistema Muscular"
        '
        'FisiologiaDoSistemaNervosoToolStripMenuItem
        '
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.Name = "FisiologiaDoSistemaNervosoToolStripMenuItem"
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.Text = "Sistema Nervoso, Fisiologia"
        '
        'SistemaNervosoToolStripMenuItem
        '
        Me.SistemaNervosoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SistemaNervosoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaNervosoToolStripMenuItem.Name = "SistemaNervosoToolStripMenuItem"
        Me.SistemaNervosoToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.SistemaNervosoToolStripMenuItem.Text = "S&istema Nervoso"
        '
        'SistemaNervosoAutônomoToolStripMenuItem
        '
        Me.SistemaNervosoAutônomoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem, Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem, Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem})
        Me.SistemaNervosoAutônomoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaNervosoAutônomoToolStripMenuItem.Name = "SistemaNervosoAutônomoToolStripMenuItem"
        Me.SistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.SistemaNervosoAutônomoToolStripMenuItem.Text = "Sis&tema Nervoso Autônomo"
        '
        'OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem
        '
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Name = "OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem"
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(526, 22)
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Text = "Organização Mofofuncional do Sistema Nervoso Autônomo"
        '
        'OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem
        '
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Name = "OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem"
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Size = New System.Drawing.Size(526, 22)
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Text = "Organização Morfológica e Diferenças Anatômicas"
        '
        'AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem
        '
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Name = "AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem"
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(526, 22)
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Text = "Aspectos Funcionais do Sistema Nervoso Autônomo"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(428, 22)
        Me.ToolStripMenuItem48.Text = "Vermes e Bactérias - Doenças Infecciosas"
        '
        'VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem
        '
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Name = "VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem"
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Text = "Vírus Características Gerais e Classificação"
        '
        'VitaminasToolStripMenuItem
        '
        Me.VitaminasToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VitaminasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VitaminasToolStripMenuItem.Name = "VitaminasToolStripMenuItem"
        Me.VitaminasToolStripMenuItem.Size = New System.Drawing.Size(428, 22)
        Me.VitaminasToolStripMenuItem.Text = "Vitaminas"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem37, Me.ToolStripMenuItem4, Me.ToolStripMenuItem42, Me.ToolStripMenuItem17, Me.ToolStripMenuItem36, Me.ToolStripMenuItem18, Me.SistemasToolStripMenuItem, Me.ToolStripMenuItem52, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem10, Me.ToolStripMenuItem19, Me.ToolStripMenuItem41, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem1, Me.ToolStripMenuItem26, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem23, Me.ToolStripMenuItem27, Me.ToolStripMenuItem33, Me.ToolStripMenuItem28})
        Me.ToolStripMenuItem6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(184, 20)
        Me.ToolStripMenuItem6.Text = "&Sobre MTC e afins"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem7.Text = "&Noções Gerais de Acupuntura"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem8.Text = "&Acupuntura Constitucional"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32})
        Me.ToolStripMenuItem9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem9.Text = "A&uriculoterapia Chinesa, Francesa e Protocolos de Sistemas"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(571, 22)
        Me.ToolStripMenuItem14.Text = "Definição e História"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(571, 22)
        Me.ToolStripMenuItem15.Text = "Anatomia"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(571, 22)
        Me.ToolStripMenuItem16.Text = "Teoria Neuro Humoral e Diagnóstico"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(571, 22)
        Me.ToolStripMenuItem29.Text = "Escola Chinesa"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(571, 22)
        Me.ToolStripMenuItem30.Text = "Escola Francesa"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(571, 22)
        Me.ToolStripMenuItem31.Text = "Relação das Doenças na Medicina Ocidental com Auriculoterapia"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(571, 22)
        Me.ToolStripMenuItem32.Text = "Sistemas e Tratamentos"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem37.Text = "Diagnóstico da dor segundo a Medicina Tradicional Chinesa"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem4.Text = "Emoções na MTC"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem42.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem42.Text = "Fitoterapia"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem17.Text = "&Fisiognomonia"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem36.Text = "História da Acupuntura"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem18.Text = "&Inter-relações entre Zang e Fu"
        '
        'SistemasToolStripMenuItem
        '
        Me.SistemasToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SistemasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemasToolStripMenuItem.Name = "SistemasToolStripMenuItem"
        Me.SistemasToolStripMenuItem.Size = New System.Drawing.Size(540, 22)
        Me.SistemasToolStripMenuItem.Text = "&Iridologia"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem52.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem52.Text = "Lian Gong"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem39.Text = "Manual de Biossegurança em Acupuntura"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem40.Text = "Pontos Extrameridianos"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem10.Text = "&Pulsologia"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem19.Text = "&Qi, Xue e Jinye"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem41.Text = "Quiropraxia"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem20.Text = "&Relações entre Zang e Fu"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem21.Text = "&Sintomas de Excesso e Deficiência Zang e Fu"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem22.Text = "S&obre os Meridianos"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem1.Text = "Tai Chi Chuan"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem26.Text = "Teoria da &Ventosaterapia"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem24.Text = "T&eoria de Moxabustão"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem25.Text = "Te&oria do Relógio Cósmico"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem23.Text = "&Teoria dos Cinco Elementos"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem27.Text = "Teoria &Yin e Yang"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem33.Text = "Terapia Floral de Bach"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(540, 22)
        Me.ToolStripMenuItem28.Text = "&Zang e Fu"
        '
        'SOBREToolStripMenuItem
        '
        Me.SOBREToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOBREToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SOBREToolStripMenuItem.Image = My.Resources.Resources.sair
        Me.SOBREToolStripMenuItem.Name = "SOBREToolStripMenuItem"
        Me.SOBREToolStripMenuItem.Size = New System.Drawing.Size(78, 20)
        Me.SOBREToolStripMenuItem.Text = "SAIR"
        '
        'tsbNovo
        '
        Me.tsbNovo.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsbNovo.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbNovo.Image = My.Resources.Resources.novo
        Me.tsbNovo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNovo.Name = "tsbNovo"
        Me.tsbNovo.Size = New System.Drawing.Size(72, 34)
        Me.tsbNovo.Text = "  Limpar   "
        Me.tsbNovo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.tsbNovo.ToolTipText = "Novo"
        '
        'tsbSalvar
        '
        Me.tsbSalvar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbSalvar.Image = My.Resources.Resources.salvar
        Me.tsbSalvar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSalvar.Name = "tsbSalvar"
        Me.tsbSalvar.Size = New System.Drawing.Size(64, 34)
        Me.tsbSalvar.Text = "  Salvar  "
        Me.tsbSalvar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbAlterar
        '
        Me.tsbAlterar.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbAlterar.Image = My.Resources.Resources.alterar
        Me.tsbAlterar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlterar.Name = "tsbAlterar"
        Me.tsbAlterar.Size = New System.Drawing.Size(69, 34)
        Me.tsbAlterar.Text = "  Alterar  "
        Me.tsbAlterar.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbEscluir
        '
        Me.tsbEscluir.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbEscluir.Image = My.Resources.Resources.close
        Me.tsbEscluir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEscluir.Name = "tsbEscluir"
        Me.tsbEscluir.Size = New System.Drawing.Size(66, 34)
        Me.tsbEscluir.Text = "  Excluir  "
        Me.tsbEscluir.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsbSair
        '
        Me.tsbSair.ForeColor = System.Drawing.Color.MidnightBlue
        Me.tsbSair.Image = My.Resources.Resources.sair
        Me.tsbSair.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSair.Name = "tsbSair"
        Me.tsbSair.Size = New System.Drawing.Size(50, 34)
        Me.tsbSair.Text = "  Sair  "
        Me.tsbSair.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'QRibbonCaption1
        '
        Me.QRibbonCaption1.BackgroundImageAlign = CType(6, Qios.DevSuite.Components.QImageAlign)
        Me.QRibbonCaption1.CaptionFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QRibbonCaption1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeMarkupText1)
        Me.QRibbonCaption1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.QRibbonCaption1.Location = New System.Drawing.Point(0, 0)
        Me.QRibbonCaption1.Name = "QRibbonCaption1"
        Me.QRibbonCaption1.Size = New System.Drawing.Size(622, 26)
        Me.QRibbonCaption1.TabIndex = 418
        Me.QRibbonCaption1.Text = "FENLALOR - Escolher Matéria"
        '
        'QCompositeMarkupText1
        '
        Me.QCompositeMarkupText1.ItemName = ""
        Me.QCompositeMarkupText1.MarkupText = " "
        '
        'escolher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(622, 277)
        Me.ControlBox = False
        Me.Controls.Add(Me.QRibbonCaption1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "escolher"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
