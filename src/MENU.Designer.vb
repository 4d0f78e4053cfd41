Partial Class MENU
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MENU))
        Me.Balao = New System.Windows.Forms.ToolTip(Me.components)
        Me.MTCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AULASESTUDOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.YinYangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.CincoElementosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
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
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem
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
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.SistemasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.CriarAulaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VerAulaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ManualDoAlunoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SOBREToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BibliografiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SobreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox
        Me.CloudStartMenuButton5 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton6 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton7 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton8 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton4 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton3 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton1 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.CloudStartMenuButton2 = New CloudToolkitN6.Windows.Vista.CloudStartMenuButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem70 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem71 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem72 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem87 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem88 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem89 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem95 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem96 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem97 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem99 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem100 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem101 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem102 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem103 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem104 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem105 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem106 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem107 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem108 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem109 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem110 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem111 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem112 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem113 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem114 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem115 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem116 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem117 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem118 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem119 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem120 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem121 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem122 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem123 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem124 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem125 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem126 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem127 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem128 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem129 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem130 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem131 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem132 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem133 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem134 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem135 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem136 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem137 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem138 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem139 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem140 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem141 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem142 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem143 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem144 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem145 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem146 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem147 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem148 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem149 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem150 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem151 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem152 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem153 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem154 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem155 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem156 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem157 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem158 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem159 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem160 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem164 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem161 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem162 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem163 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem165 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem170 = New System.Windows.Forms.ToolStripMenuItem
        Me.PacienteEAnamneseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AgendaDeCompromissosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem166 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem167 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem168 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem169 = New System.Windows.Forms.ToolStripMenuItem
        Me.CadastroPessoalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.pinel = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.QRibbonCaption1 = New Qios.DevSuite.Components.Ribbon.QRibbonCaption
        Me.QCompositeText1 = New Qios.DevSuite.Components.QCompositeText
        Me.QCompositeText2 = New Qios.DevSuite.Components.QCompositeText
        Me.QCompositeText3 = New Qios.DevSuite.Components.QCompositeText
        Me.QCompositeText4 = New Qios.DevSuite.Components.QCompositeText
        Me.QCompositeText5 = New Qios.DevSuite.Components.QCompositeText
        Me.QCompositeText6 = New Qios.DevSuite.Components.QCompositeText
        Me.QCompositeMarkupText1 = New Qios.DevSuite.Components.QCompositeMarkupText
        Me.Qminimize = New Qios.DevSuite.Components.QCompositeButton
        Me.QSair = New Qios.DevSuite.Components.QCompositeButton
        Me.QCompositeImage1 = New Qios.DevSuite.Components.QCompositeImage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.thetaSparkle = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonCheckButton2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pinel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pinel.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pinel.Panel.SuspendLayout()
        Me.pinel.SuspendLayout()
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'MTCToolStripMenuItem
        '
        Me.MTCToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem1, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripSeparator1, Me.SairToolStripMenuItem})
        Me.MTCToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTCToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MTCToolStripMenuItem.Name = "MTCToolStripMenuItem"
        Me.MTCToolStripMenuItem.Size = New System.Drawing.Size(45, 23)
        Me.MTCToolStripMenuItem.Text = "MTC"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem3.Text = "Meridianos e Pontos, Localização, Funções e Anatomia"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem1.Text = "Pontos Principais: Shu, Mu, Alarme, Tonificar/Sedar..."
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem11.Text = "Síndromes"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(406, 22)
        Me.ToolStripMenuItem12.Text = "Língua"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(403, 6)
        '
        'SairToolStripMenuItem
        '
        Me.SairToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SairToolStripMenuItem.Image = CType(resources.GetObject("SairToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Size = New System.Drawing.Size(406, 22)
        Me.SairToolStripMenuItem.Text = "Sair"
        '
        'AULASESTUDOToolStripMenuItem
        '
        Me.AULASESTUDOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem34, Me.ToolStripSeparator2, Me.ToolStripMenuItem13, Me.ToolStripSeparator4, Me.ManualDoAlunoToolStripMenuItem})
        Me.AULASESTUDOToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AULASESTUDOToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AULASESTUDOToolStripMenuItem.Name = "AULASESTUDOToolStripMenuItem"
        Me.AULASESTUDOToolStripMenuItem.Size = New System.Drawing.Size(123, 23)
        Me.AULASESTUDOToolStripMenuItem.Text = "AULAS / ESTUDO"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YinYangToolStripMenuItem, Me.ToolStripMenuItem6})
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem2.Text = "Textos do FENLALOR"
        '
        'YinYangToolStripMenuItem
        '
        Me.YinYangToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem51, Me.ToolStripMenuItem5, Me.CincoElementosToolStripMenuItem, Me.ToolStripMenuItem38, Me.ToolStripMenuItem47, Me.ToolStripMenuItem46, Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem, Me.ToolStripMenuItem35, Me.ToolStripMenuItem49, Me.MedulaToolStripMenuItem, Me.MiologiaToolStripMenuItem, Me.ToolStripMenuItem50, Me.SistemaDigestórioToolStripMenuItem, Me.SistemaImunológicoToolStripMenuItem, Me.ToolStripMenuItem43, Me.FisiologiaDoSistemaNervosoToolStripMenuItem, Me.SistemaNervosoToolStripMenuItem, Me.SistemaNervosoAutônomoToolStripMenuItem, Me.ToolStripMenuItem56, Me.ToolStripMenuItem48, Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem, Me.VitaminasToolStripMenuItem})
        Me.YinYangToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.YinYangToolStripMenuItem.Image = CType(resources.GetObject("YinYangToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YinYangToolStripMenuItem.Name = "YinYangToolStripMenuItem"
        Me.YinYangToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.YinYangToolStripMenuItem.Text = "S&obre Medicina Ocidental"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem51.Text = "Anatomia, resumo"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem5.Text = "Anatomia Muscular, Imagem"
        '
        'CincoElementosToolStripMenuItem
        '
        Me.CincoElementosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CincoElementosToolStripMenuItem.Name = "CincoElementosToolStripMenuItem"
        Me.CincoElementosToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.CincoElementosToolStripMenuItem.Text = "Dermátomos, Imagem"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem38.Text = "Divisão Anatômica do Sistema Nervoso"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem47.Text = "Doenças do Sistema Nervoso"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem46.Text = "Histologia"
        '
        'IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem
        '
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IntroduçãoToolStripMenuItem, Me.SistemaLocomotorCranioToolStripMenuItem, Me.SistemaLocomotorColunaToolStripMenuItem})
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Name = "IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem"
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Text = "Introdução ao Estudo da Anatomia Descritiva"
        '
        'IntroduçãoToolStripMenuItem
        '
        Me.IntroduçãoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IntroduçãoToolStripMenuItem.Name = "IntroduçãoToolStripMenuItem"
        Me.IntroduçãoToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.IntroduçãoToolStripMenuItem.Text = "Introdução"
        '
        'SistemaLocomotorCranioToolStripMenuItem
        '
        Me.SistemaLocomotorCranioToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaLocomotorCranioToolStripMenuItem.Name = "SistemaLocomotorCranioToolStripMenuItem"
        Me.SistemaLocomotorCranioToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.SistemaLocomotorCranioToolStripMenuItem.Text = "Sistema Locomotor - Crânio"
        '
        'SistemaLocomotorColunaToolStripMenuItem
        '
        Me.SistemaLocomotorColunaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaLocomotorColunaToolStripMenuItem.Name = "SistemaLocomotorColunaToolStripMenuItem"
        Me.SistemaLocomotorColunaToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.SistemaLocomotorColunaToolStripMenuItem.Text = "Sistema Locomotor - Coluna"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem44, Me.FisiologiaDeMembranasToolStripMenuItem, Me.FisiologiaCirculatóriaToolStripMenuItem, Me.FisiologiaCardíacaToolStripMenuItem, Me.ToolStripMenuItem45, Me.FisiologiaRespiratóriaToolStripMenuItem, Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem, Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem, Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem, Me.CélulasDoSangueToolStripMenuItem, Me.EndocrinologiaEReproduçãoToolStripMenuItem, Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem})
        Me.ToolStripMenuItem35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem35.Text = "Fisiologia"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(356, 22)
        Me.ToolStripMenuItem44.Text = "Biofísica e Fisiologia do Edema"
        '
        'FisiologiaDeMembranasToolStripMenuItem
        '
        Me.FisiologiaDeMembranasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDeMembranasToolStripMenuItem.Name = "FisiologiaDeMembranasToolStripMenuItem"
        Me.FisiologiaDeMembranasToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.FisiologiaDeMembranasToolStripMenuItem.Text = "Fisiologia de Membranas"
        '
        'FisiologiaCirculatóriaToolStripMenuItem
        '
        Me.FisiologiaCirculatóriaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaCirculatóriaToolStripMenuItem.Name = "FisiologiaCirculatóriaToolStripMenuItem"
        Me.FisiologiaCirculatóriaToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.FisiologiaCirculatóriaToolStripMenuItem.Text = "Fisiologia Circulatória"
        '
        'FisiologiaCardíacaToolStripMenuItem
        '
        Me.FisiologiaCardíacaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaCardíacaToolStripMenuItem.Name = "FisiologiaCardíacaToolStripMenuItem"
        Me.FisiologiaCardíacaToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.FisiologiaCardíacaToolStripMenuItem.Text = "Fisiologia Cardiovascular"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(356, 22)
        Me.ToolStripMenuItem45.Text = "Fisiologia Renal"
        '
        'FisiologiaRespiratóriaToolStripMenuItem
        '
        Me.FisiologiaRespiratóriaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaRespiratóriaToolStripMenuItem.Name = "FisiologiaRespiratóriaToolStripMenuItem"
        Me.FisiologiaRespiratóriaToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.FisiologiaRespiratóriaToolStripMenuItem.Text = "Fisiologia Respiratória"
        '
        'FisiologiaDoTratoGastrintestinalToolStripMenuItem
        '
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.Name = "FisiologiaDoTratoGastrintestinalToolStripMenuItem"
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.FisiologiaDoTratoGastrintestinalToolStripMenuItem.Text = "Fisiologia do Trato Gastrintestinal"
        '
        'OsRinsEOsLíquidosCorporaisToolStripMenuItem
        '
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.Name = "OsRinsEOsLíquidosCorporaisToolStripMenuItem"
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.OsRinsEOsLíquidosCorporaisToolStripMenuItem.Text = "Os Rins e os Líquidos Corporais"
        '
        'MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem
        '
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Name = "MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem"
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Text = "Metabolismo e Regulação da Temperatura"
        '
        'CélulasDoSangueToolStripMenuItem
        '
        Me.CélulasDoSangueToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CélulasDoSangueToolStripMenuItem.Name = "CélulasDoSangueToolStripMenuItem"
        Me.CélulasDoSangueToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.CélulasDoSangueToolStripMenuItem.Text = "Células do Sangue"
        '
        'EndocrinologiaEReproduçãoToolStripMenuItem
        '
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.Name = "EndocrinologiaEReproduçãoToolStripMenuItem"
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.EndocrinologiaEReproduçãoToolStripMenuItem.Text = "Endocrinologia e Reprodução"
        '
        'FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem
        '
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Name = "FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem"
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Size = New System.Drawing.Size(356, 22)
        Me.FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Text = "Fisiologia do Exercício e Treinamento Resistivo"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem49.Text = "Fungos"
        '
        'MedulaToolStripMenuItem
        '
        Me.MedulaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralidadesFormaToolStripMenuItem, Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem, Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem, Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem, Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem, Me.TroncoEncefálicoToolStripMenuItem, Me.SubstânciaCinzentaDoBulboToolStripMenuItem, Me.SubastânciaBrancaDoBulboToolStripMenuItem, Me.FormaçãoReticularDoBulboEToolStripMenuItem, Me.TálamoToolStripMenuItem, Me.RelaçõesTálamoCorticaisEToolStripMenuItem, Me.CórtexCerebralToolStripMenuItem, Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem, Me.ÁreasSensitivasDoCórtexToolStripMenuItem, Me.FormaçãoReticularToolStripMenuItem, Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem, Me.NeurôniosToolStripMenuItem, Me.HipotálamoToolStripMenuItem})
        Me.MedulaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MedulaToolStripMenuItem.Name = "MedulaToolStripMenuItem"
        Me.MedulaToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.MedulaToolStripMenuItem.Text = "Medula"
        '
        'GeneralidadesFormaToolStripMenuItem
        '
        Me.GeneralidadesFormaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GeneralidadesFormaToolStripMenuItem.Name = "GeneralidadesFormaToolStripMenuItem"
        Me.GeneralidadesFormaToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.GeneralidadesFormaToolStripMenuItem.Text = "Generalidades, Forma e Estrutura Geral"
        '
        'ConecçãoComOsNervosEspinhaisToolStripMenuItem
        '
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.Name = "ConecçãoComOsNervosEspinhaisToolStripMenuItem"
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.ConecçãoComOsNervosEspinhaisToolStripMenuItem.Text = "Conexões com os Nervos Espinhais, Topografia Vertebromedulares e Envoltórios da M" & _
            "edula"
        '
        'AnestesiasNosEspaçosMeníngeosToolStripMenuItem
        '
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Name = "AnestesiasNosEspaçosMeníngeosToolStripMenuItem"
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Text = "Anestesias nos Espaços Meníngeos"
        '
        'EstruturaDoSistemaNervosoCentralToolStripMenuItem
        '
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.Name = "EstruturaDoSistemaNervosoCentralToolStripMenuItem"
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.EstruturaDoSistemaNervosoCentralToolStripMenuItem.Text = "Estrutura do Sistema Nervoso Central"
        '
        'IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem
        '
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Name = "IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem"
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Text = "Identificação de Tractos e Fascículos e Vias"
        '
        'TroncoEncefálicoToolStripMenuItem
        '
        Me.TroncoEncefálicoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TroncoEncefálicoToolStripMenuItem.Name = "TroncoEncefálicoToolStripMenuItem"
        Me.TroncoEncefálicoToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.TroncoEncefálicoToolStripMenuItem.Text = "Tronco Encefálico"
        '
        'SubstânciaCinzentaDoBulboToolStripMenuItem
        '
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.Name = "SubstânciaCinzentaDoBulboToolStripMenuItem"
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.SubstânciaCinzentaDoBulboToolStripMenuItem.Text = "Substância Cinzenta do Bulbo"
        '
        'SubastânciaBrancaDoBulboToolStripMenuItem
        '
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.Name = "SubastânciaBrancaDoBulboToolStripMenuItem"
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.SubastânciaBrancaDoBulboToolStripMenuItem.Text = "Subastância Branca do Bulbo"
        '
        'FormaçãoReticularDoBulboEToolStripMenuItem
        '
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.Name = "FormaçãoReticularDoBulboEToolStripMenuItem"
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.FormaçãoReticularDoBulboEToolStripMenuItem.Text = "Formação Reticular do Bulbo e Correlações Anatomoclínicas"
        '
        'TálamoToolStripMenuItem
        '
        Me.TálamoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.TálamoToolStripMenuItem.Name = "TálamoToolStripMenuItem"
        Me.TálamoToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.TálamoToolStripMenuItem.Text = "Tálamo"
        '
        'RelaçõesTálamoCorticaisEToolStripMenuItem
        '
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.Name = "RelaçõesTálamoCorticaisEToolStripMenuItem"
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.RelaçõesTálamoCorticaisEToolStripMenuItem.Text = "Relações Tálamo Corticais e Considerações Funcionais sobre o Tálamo"
        '
        'CórtexCerebralToolStripMenuItem
        '
        Me.CórtexCerebralToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CórtexCerebralToolStripMenuItem.Name = "CórtexCerebralToolStripMenuItem"
        Me.CórtexCerebralToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.CórtexCerebralToolStripMenuItem.Text = "Córtex Cerebral"
        '
        'ClassificaçãoFuncionalDoCórtexToolStripMenuItem
        '
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Name = "ClassificaçãoFuncionalDoCórtexToolStripMenuItem"
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Text = "Classificação Funcional do Córtex"
        '
        'ÁreasSensitivasDoCórtexToolStripMenuItem
        '
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.Name = "ÁreasSensitivasDoCórtexToolStripMenuItem"
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.ÁreasSensitivasDoCórtexToolStripMenuItem.Text = "Áreas Sensitivas do Córtex"
        '
        'FormaçãoReticularToolStripMenuItem
        '
        Me.FormaçãoReticularToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FormaçãoReticularToolStripMenuItem.Name = "FormaçãoReticularToolStripMenuItem"
        Me.FormaçãoReticularToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.FormaçãoReticularToolStripMenuItem.Text = "Formação Reticular"
        '
        'ConexõesDaFormaçãoReticularEControlesToolStripMenuItem
        '
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Name = "ConexõesDaFormaçãoReticularEControlesToolStripMenuItem"
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Text = "Conexões da Formação Reticular e Controles"
        '
        'NeurôniosToolStripMenuItem
        '
        Me.NeurôniosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.NeurôniosToolStripMenuItem.Name = "NeurôniosToolStripMenuItem"
        Me.NeurôniosToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.NeurôniosToolStripMenuItem.Text = "Neurônios"
        '
        'HipotálamoToolStripMenuItem
        '
        Me.HipotálamoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.HipotálamoToolStripMenuItem.Name = "HipotálamoToolStripMenuItem"
        Me.HipotálamoToolStripMenuItem.Size = New System.Drawing.Size(630, 22)
        Me.HipotálamoToolStripMenuItem.Text = "Hipotálamo"
        '
        'MiologiaToolStripMenuItem
        '
        Me.MiologiaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.MiologiaToolStripMenuItem.Name = "MiologiaToolStripMenuItem"
        Me.MiologiaToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.MiologiaToolStripMenuItem.Text = "Miologia"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem50.Text = "Salmonelas"
        '
        'SistemaDigestórioToolStripMenuItem
        '
        Me.SistemaDigestórioToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaDigestórioToolStripMenuItem.Name = "SistemaDigestórioToolStripMenuItem"
        Me.SistemaDigestórioToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.SistemaDigestórioToolStripMenuItem.Text = "Sistema Digestório"
        '
        'SistemaImunológicoToolStripMenuItem
        '
        Me.SistemaImunológicoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaImunológicoToolStripMenuItem.Name = "SistemaImunológicoToolStripMenuItem"
        Me.SistemaImunológicoToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.SistemaImunológicoToolStripMenuItem.Text = "Sistema Imunológico"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem43.Text = "Sistema Muscular"
        '
        'FisiologiaDoSistemaNervosoToolStripMenuItem
        '
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.Name = "FisiologiaDoSistemaNervosoToolStripMenuItem"
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.FisiologiaDoSistemaNervosoToolStripMenuItem.Text = "Sistema Nervoso, Fisiologia"
        '
        'SistemaNervosoToolStripMenuItem
        '
        Me.SistemaNervosoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaNervosoToolStripMenuItem.Name = "SistemaNervosoToolStripMenuItem"
        Me.SistemaNervosoToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.SistemaNervosoToolStripMenuItem.Text = "Sistema Nervoso"
        '
        'SistemaNervosoAutônomoToolStripMenuItem
        '
        Me.SistemaNervosoAutônomoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem, Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem, Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem})
        Me.SistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemaNervosoAutônomoToolStripMenuItem.Name = "SistemaNervosoAutônomoToolStripMenuItem"
        Me.SistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.SistemaNervosoAutônomoToolStripMenuItem.Text = "Sistema Nervoso Autônomo"
        '
        'OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem
        '
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Name = "OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem"
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
        Me.OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Text = "Organização Mofofuncional do Sistema Nervoso Autônomo"
        '
        'OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem
        '
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Name = "OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem"
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
        Me.OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Text = "Organização Morfológica e Diferenças Anatômicas"
        '
        'AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem
        '
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Name = "AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem"
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
        Me.AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Text = "Aspectos Funcionais do Sistema Nervoso Autônomo"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem56.Text = "Termos Anatômicos Descritivos"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(354, 22)
        Me.ToolStripMenuItem48.Text = "Vermes e Bactérias - Doenças Infecciosas"
        '
        'VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem
        '
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Name = "VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem"
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Text = "Vírus Características Gerais e Classificação"
        '
        'VitaminasToolStripMenuItem
        '
        Me.VitaminasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VitaminasToolStripMenuItem.Name = "VitaminasToolStripMenuItem"
        Me.VitaminasToolStripMenuItem.Size = New System.Drawing.Size(354, 22)
        Me.VitaminasToolStripMenuItem.Text = "Vitaminas"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem37, Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem42, Me.ToolStripMenuItem17, Me.ToolStripMenuItem36, Me.ToolStripMenuItem18, Me.SistemasToolStripMenuItem, Me.ToolStripMenuItem52, Me.ToolStripMenuItem53, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem10, Me.ToolStripMenuItem19, Me.ToolStripMenuItem41, Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem26, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem23, Me.ToolStripMenuItem27, Me.ToolStripMenuItem33, Me.ToolStripMenuItem28})
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(228, 22)
        Me.ToolStripMenuItem6.Text = "&Sobre MTC e afins"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem7.Text = "Noções Gerais de Acupuntura"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem8.Text = "Acupuntura Constitucional"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32})
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem9.Text = "Auriculoterapia Chinesa, Francesa e Protocolos de Sistemas"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(464, 22)
        Me.ToolStripMenuItem14.Text = "Definição e História"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(464, 22)
        Me.ToolStripMenuItem15.Text = "Anatomia"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(464, 22)
        Me.ToolStripMenuItem16.Text = "Teoria Neuro Humoral e Diagnóstico"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(464, 22)
        Me.ToolStripMenuItem29.Text = "Escola Chinesa"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(464, 22)
        Me.ToolStripMenuItem30.Text = "Escola Francesa"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(464, 22)
        Me.ToolStripMenuItem31.Text = "Relação das Doenças na Medicina Ocidental com Auriculoterapia"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(464, 22)
        Me.ToolStripMenuItem32.Text = "Sistemas e Tratamentos"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem37.Text = "Diagnóstico da dor segundo a Medicina Tradicional Chinesa"
        '
        'DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem
        '
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.Name = "DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem"
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.Size = New System.Drawing.Size(480, 22)
        Me.DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.Text = "Diagrama do Estimulo da Acupuntura, Auriculoacupuntura e Moxa"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem4.Text = "Emoções na MTC"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem42.Text = "Fitoterapia"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem17.Text = "Fisiognomonia"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem36.Text = "História da Acupuntura"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem18.Text = "Inter-relações entre Zang e Fu"
        '
        'SistemasToolStripMenuItem
        '
        Me.SistemasToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SistemasToolStripMenuItem.Name = "SistemasToolStripMenuItem"
        Me.SistemasToolStripMenuItem.Size = New System.Drawing.Size(480, 22)
        Me.SistemasToolStripMenuItem.Text = "Iridologia"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem52.Text = "Lian Gong"
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem53.Text = "Lian Gong, Exercícios"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem39.Text = "Manual de Biossegurança em Acupuntura"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem40.Text = "Pontos Extrameridianos"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem10.Text = "Pulsologia"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem19.Text = "Qi, Xue e Jinye"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem41.Text = "Quiropraxia"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem20.Text = "Relações entre Zang e Fu"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem21.Text = "Sintomas de Excesso e Deficiência Zang e Fu"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem22.Text = "Sobre os Meridianos"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem54.Text = "Tai Chi Chuan"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem55.Text = "Tai Chi Chuan - Video da forma Yang de 24 movimentos"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem26.Text = "Teoria da Ventosaterapia"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem24.Text = "Teoria de Moxabustão"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem25.Text = "Teoria do Relógio Cósmico"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem23.Text = "Teoria dos Cinco Elementos"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem27.Text = "Teoria Yin e Yang"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem33.Text = "Terapia Floral de Bach"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(480, 22)
        Me.ToolStripMenuItem28.Text = "Zang e Fu"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem34.Image = CType(resources.GetObject("ToolStripMenuItem34.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem34.Text = "Criar, Editar e Ver Textos"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(282, 6)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CriarAulaToolStripMenuItem1, Me.VerAulaToolStripMenuItem1})
        Me.ToolStripMenuItem13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(285, 22)
        Me.ToolStripMenuItem13.Text = "Criar, Editar e Ver Matérias e Aulas"
        '
        'CriarAulaToolStripMenuItem1
        '
        Me.CriarAulaToolStripMenuItem1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CriarAulaToolStripMenuItem1.Image = CType(resources.GetObject("CriarAulaToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CriarAulaToolStripMenuItem1.Name = "CriarAulaToolStripMenuItem1"
        Me.CriarAulaToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.CriarAulaToolStripMenuItem1.Text = "Criar Matéria"
        '
        'VerAulaToolStripMenuItem1
        '
        Me.VerAulaToolStripMenuItem1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.VerAulaToolStripMenuItem1.Image = CType(resources.GetObject("VerAulaToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.VerAulaToolStripMenuItem1.Name = "VerAulaToolStripMenuItem1"
        Me.VerAulaToolStripMenuItem1.Size = New System.Drawing.Size(261, 22)
        Me.VerAulaToolStripMenuItem1.Text = "Editar - Ver Aulas das Matérias"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(282, 6)
        '
        'ManualDoAlunoToolStripMenuItem
        '
        Me.ManualDoAlunoToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ManualDoAlunoToolStripMenuItem.Image = CType(resources.GetObject("ManualDoAlunoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ManualDoAlunoToolStripMenuItem.Name = "ManualDoAlunoToolStripMenuItem"
        Me.ManualDoAlunoToolStripMenuItem.Size = New System.Drawing.Size(285, 22)
        Me.ManualDoAlunoToolStripMenuItem.Text = "Manual do Aluno"
        '
        'SOBREToolStripMenuItem
        '
        Me.SOBREToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AjudaToolStripMenuItem, Me.BibliografiaToolStripMenuItem, Me.SobreToolStripMenuItem1})
        Me.SOBREToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOBREToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SOBREToolStripMenuItem.Name = "SOBREToolStripMenuItem"
        Me.SOBREToolStripMenuItem.Size = New System.Drawing.Size(60, 23)
        Me.SOBREToolStripMenuItem.Text = "AJUDA"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AjudaToolStripMenuItem.Image = CType(resources.GetObject("AjudaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AjudaToolStripMenuItem.Text = "&Ajuda"
        '
        'BibliografiaToolStripMenuItem
        '
        Me.BibliografiaToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BibliografiaToolStripMenuItem.Image = CType(resources.GetObject("BibliografiaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BibliografiaToolStripMenuItem.Name = "BibliografiaToolStripMenuItem"
        Me.BibliografiaToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.BibliografiaToolStripMenuItem.Text = "&Bibliografia"
        '
        'SobreToolStripMenuItem1
        '
        Me.SobreToolStripMenuItem1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.SobreToolStripMenuItem1.Image = My.Resources.Resources.display2
        Me.SobreToolStripMenuItem1.Name = "SobreToolStripMenuItem1"
        Me.SobreToolStripMenuItem1.Size = New System.Drawing.Size(156, 22)
        Me.SobreToolStripMenuItem1.Text = "&Sobre o FENLALOR"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.ReadOnly = True
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(165, 23)
        Me.ToolStripTextBox1.Text = "                                                                                 "
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BackColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.ReadOnly = True
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(330, 23)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripTextBox2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripTextBox2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.ReadOnly = True
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(250, 23)
        Me.ToolStripTextBox2.Text = "Esc - Abre/fecha Menu de acesso rápido"
        '
        'CloudStartMenuButton5
        '
        Me.CloudStartMenuButton5.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton5.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton5.ButtonText = "Agenda de compromisso"
        Me.CloudStartMenuButton5.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton5.CornerRadius = 8
        Me.CloudStartMenuButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton5.DrawHoverOverIcon = False
        Me.CloudStartMenuButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton5.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton5.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton5.Icon = Nothing
        Me.CloudStartMenuButton5.IsAnimated = True
        Me.CloudStartMenuButton5.Location = New System.Drawing.Point(706, 168)
        Me.CloudStartMenuButton5.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton5.Name = "CloudStartMenuButton5"
        Me.CloudStartMenuButton5.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton5.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton5.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton5.StartMenuIndex = 0
        Me.CloudStartMenuButton5.TabIndex = 248
        Me.CloudStartMenuButton5.TextCentered = True
        Me.CloudStartMenuButton5.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton5.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'CloudStartMenuButton6
        '
        Me.CloudStartMenuButton6.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton6.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton6.ButtonText = "Cliente, anamnese"
        Me.CloudStartMenuButton6.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton6.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton6.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton6.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton6.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton6.CornerRadius = 8
        Me.CloudStartMenuButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton6.DrawHoverOverIcon = False
        Me.CloudStartMenuButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton6.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton6.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton6.Icon = Nothing
        Me.CloudStartMenuButton6.IsAnimated = True
        Me.CloudStartMenuButton6.Location = New System.Drawing.Point(475, 168)
        Me.CloudStartMenuButton6.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton6.Name = "CloudStartMenuButton6"
        Me.CloudStartMenuButton6.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton6.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton6.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton6.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton6.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton6.StartMenuIndex = 0
        Me.CloudStartMenuButton6.TabIndex = 247
        Me.CloudStartMenuButton6.TextCentered = True
        Me.CloudStartMenuButton6.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton6.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'CloudStartMenuButton7
        '
        Me.CloudStartMenuButton7.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton7.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton7.ButtonText = "Criar, editar e ver aula"
        Me.CloudStartMenuButton7.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton7.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton7.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton7.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton7.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton7.CornerRadius = 8
        Me.CloudStartMenuButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton7.DrawHoverOverIcon = False
        Me.CloudStartMenuButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton7.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton7.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton7.Icon = Nothing
        Me.CloudStartMenuButton7.IsAnimated = True
        Me.CloudStartMenuButton7.Location = New System.Drawing.Point(244, 168)
        Me.CloudStartMenuButton7.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton7.Name = "CloudStartMenuButton7"
        Me.CloudStartMenuButton7.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton7.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton7.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton7.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton7.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton7.StartMenuIndex = 0
        Me.CloudStartMenuButton7.TabIndex = 246
        Me.CloudStartMenuButton7.TextCentered = True
        Me.CloudStartMenuButton7.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton7.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'CloudStartMenuButton8
        '
        Me.CloudStartMenuButton8.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton8.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton8.ButtonText = "Criar matéria"
        Me.CloudStartMenuButton8.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton8.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton8.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton8.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton8.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton8.CornerRadius = 8
        Me.CloudStartMenuButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton8.DrawHoverOverIcon = False
        Me.CloudStartMenuButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton8.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton8.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton8.Icon = Nothing
        Me.CloudStartMenuButton8.IsAnimated = True
        Me.CloudStartMenuButton8.Location = New System.Drawing.Point(13, 168)
        Me.CloudStartMenuButton8.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton8.Name = "CloudStartMenuButton8"
        Me.CloudStartMenuButton8.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton8.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton8.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton8.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton8.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton8.StartMenuIndex = 0
        Me.CloudStartMenuButton8.TabIndex = 245
        Me.CloudStartMenuButton8.TextCentered = True
        Me.CloudStartMenuButton8.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton8.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'CloudStartMenuButton4
        '
        Me.CloudStartMenuButton4.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton4.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton4.ButtonText = "Língua"
        Me.CloudStartMenuButton4.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton4.CornerRadius = 8
        Me.CloudStartMenuButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton4.DrawHoverOverIcon = False
        Me.CloudStartMenuButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton4.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton4.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton4.Icon = Nothing
        Me.CloudStartMenuButton4.IsAnimated = True
        Me.CloudStartMenuButton4.Location = New System.Drawing.Point(706, 58)
        Me.CloudStartMenuButton4.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton4.Name = "CloudStartMenuButton4"
        Me.CloudStartMenuButton4.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton4.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton4.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton4.StartMenuIndex = 0
        Me.CloudStartMenuButton4.TabIndex = 244
        Me.CloudStartMenuButton4.TextCentered = True
        Me.CloudStartMenuButton4.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton4.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'CloudStartMenuButton3
        '
        Me.CloudStartMenuButton3.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton3.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton3.ButtonText = "Síndromes"
        Me.CloudStartMenuButton3.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton3.CornerRadius = 8
        Me.CloudStartMenuButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton3.DrawHoverOverIcon = False
        Me.CloudStartMenuButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton3.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton3.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton3.Icon = Nothing
        Me.CloudStartMenuButton3.IsAnimated = True
        Me.CloudStartMenuButton3.Location = New System.Drawing.Point(475, 58)
        Me.CloudStartMenuButton3.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton3.Name = "CloudStartMenuButton3"
        Me.CloudStartMenuButton3.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton3.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton3.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton3.StartMenuIndex = 0
        Me.CloudStartMenuButton3.TabIndex = 243
        Me.CloudStartMenuButton3.TextCentered = True
        Me.CloudStartMenuButton3.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton3.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'CloudStartMenuButton1
        '
        Me.CloudStartMenuButton1.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton1.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton1.ButtonText = "Pontos principais"
        Me.CloudStartMenuButton1.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton1.CornerRadius = 8
        Me.CloudStartMenuButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton1.DrawHoverOverIcon = False
        Me.CloudStartMenuButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton1.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton1.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton1.Icon = Nothing
        Me.CloudStartMenuButton1.IsAnimated = True
        Me.CloudStartMenuButton1.Location = New System.Drawing.Point(244, 58)
        Me.CloudStartMenuButton1.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton1.Name = "CloudStartMenuButton1"
        Me.CloudStartMenuButton1.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton1.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton1.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton1.StartMenuIndex = 0
        Me.CloudStartMenuButton1.TabIndex = 242
        Me.CloudStartMenuButton1.TextCentered = True
        Me.CloudStartMenuButton1.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton1.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'CloudStartMenuButton2
        '
        Me.CloudStartMenuButton2.AnimationOpacityChange = 0.1
        Me.CloudStartMenuButton2.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuButton2.ButtonText = "Meridianos e pontos"
        Me.CloudStartMenuButton2.ClickedColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ClickedColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.ControlOpacity = CType(255, Byte)
        Me.CloudStartMenuButton2.CornerRadius = 8
        Me.CloudStartMenuButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloudStartMenuButton2.DrawHoverOverIcon = False
        Me.CloudStartMenuButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloudStartMenuButton2.ForeColor = System.Drawing.Color.Black
        Me.CloudStartMenuButton2.GlowColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.CloudStartMenuButton2.Icon = Nothing
        Me.CloudStartMenuButton2.IsAnimated = True
        Me.CloudStartMenuButton2.Location = New System.Drawing.Point(13, 58)
        Me.CloudStartMenuButton2.MaximumGlowOpacity = 0.8R
        Me.CloudStartMenuButton2.Name = "CloudStartMenuButton2"
        Me.CloudStartMenuButton2.NormalColors_1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_3 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloudStartMenuButton2.NormalColors_4 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CloudStartMenuButton2.Size = New System.Drawing.Size(205, 75)
        Me.CloudStartMenuButton2.StartMenuIndex = 0
        Me.CloudStartMenuButton2.TabIndex = 241
        Me.CloudStartMenuButton2.TextCentered = True
        Me.CloudStartMenuButton2.TextDistanceFromBorder = 5
        Me.CloudStartMenuButton2.TextIconRelation = CType(0, CloudToolkitN6.Windows.Vista.CloudStartMenuButton.TextIconRelation_Enum)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 8, 2, 5)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem57, Me.ToolStripMenuItem63, Me.ToolStripMenuItem170, Me.ToolStripMenuItem166})
        Me.MenuStrip1.Location = New System.Drawing.Point(1, 28)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1014, 32)
        Me.MenuStrip1.TabIndex = 14
        Me.MenuStrip1.Text = "MenuStrip2"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem58, Me.ToolStripMenuItem59, Me.ToolStripMenuItem60, Me.ToolStripMenuItem61, Me.ToolStripSeparator3, Me.ToolStripMenuItem62})
        Me.ToolStripMenuItem57.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem57.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem57.Image = CType(resources.GetObject("ToolStripMenuItem57.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(62, 28)
        Me.ToolStripMenuItem57.Text = "MTC"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem58.Image = CType(resources.GetObject("ToolStripMenuItem58.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(427, 22)
        Me.ToolStripMenuItem58.Text = "&Meridianos e Pontos, Localização, Funções e Anatomia"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem59.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem59.Image = CType(resources.GetObject("ToolStripMenuItem59.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(427, 22)
        Me.ToolStripMenuItem59.Text = "&Pontos Principais: Shu, Mu, Alarme, Tonificar/Sedar..."
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem60.Image = CType(resources.GetObject("ToolStripMenuItem60.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(427, 22)
        Me.ToolStripMenuItem60.Text = "Sí&ndromes"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem61.Image = CType(resources.GetObject("ToolStripMenuItem61.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(427, 22)
        Me.ToolStripMenuItem61.Text = "&Língua"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(424, 6)
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem62.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem62.Image = CType(resources.GetObject("ToolStripMenuItem62.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(427, 22)
        Me.ToolStripMenuItem62.Text = "&Sair"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem64, Me.ToolStripMenuItem164, Me.ToolStripSeparator5, Me.ToolStripMenuItem161, Me.ToolStripSeparator6, Me.ToolStripMenuItem165})
        Me.ToolStripMenuItem63.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem63.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem63.Image = CType(resources.GetObject("ToolStripMenuItem63.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(147, 28)
        Me.ToolStripMenuItem63.Text = " AULAS / ESTUDO"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem65, Me.ToolStripMenuItem123})
        Me.ToolStripMenuItem64.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem64.Image = CType(resources.GetObject("ToolStripMenuItem64.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(239, 22)
        Me.ToolStripMenuItem64.Text = "Textos do FENLALOR"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem66, Me.ToolStripMenuItem67, Me.ToolStripMenuItem68, Me.ToolStripMenuItem69, Me.ToolStripMenuItem70, Me.ToolStripMenuItem71, Me.ToolStripMenuItem72, Me.ToolStripMenuItem76, Me.ToolStripMenuItem89, Me.ToolStripMenuItem90, Me.ToolStripMenuItem109, Me.ToolStripMenuItem110, Me.ToolStripMenuItem111, Me.ToolStripMenuItem112, Me.ToolStripMenuItem113, Me.ToolStripMenuItem114, Me.ToolStripMenuItem115, Me.ToolStripMenuItem116, Me.ToolStripMenuItem120, Me.ToolStripMenuItem121, Me.ToolStripMenuItem122})
        Me.ToolStripMenuItem65.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem65.Image = CType(resources.GetObject("ToolStripMenuItem65.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(238, 22)
        Me.ToolStripMenuItem65.Text = "S&obre Medicina Ocidental"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem66.Text = "Anatomia, resumo"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem67.Text = "&Anatomia Muscular, Imagem"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem68.Text = "D&ermátomos, Imagem"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem69.Text = "Divisão Anatômica do Sistema Nervoso"
        '
        'ToolStripMenuItem70
        '
        Me.ToolStripMenuItem70.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem70.Name = "ToolStripMenuItem70"
        Me.ToolStripMenuItem70.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem70.Text = "Doenças do Sistema Nervoso"
        '
        'ToolStripMenuItem71
        '
        Me.ToolStripMenuItem71.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem71.Name = "ToolStripMenuItem71"
        Me.ToolStripMenuItem71.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem71.Text = "Histologia"
        '
        'ToolStripMenuItem72
        '
        Me.ToolStripMenuItem72.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75})
        Me.ToolStripMenuItem72.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem72.Name = "ToolStripMenuItem72"
        Me.ToolStripMenuItem72.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem72.Text = "Int&rodução ao Estudo da Anatomia Descritiva"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(257, 22)
        Me.ToolStripMenuItem73.Text = "Introdução"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(257, 22)
        Me.ToolStripMenuItem74.Text = "Sistema Locomotor - Crânio"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(257, 22)
        Me.ToolStripMenuItem75.Text = "Sistema Locomotor - Coluna"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem77, Me.ToolStripMenuItem78, Me.ToolStripMenuItem79, Me.ToolStripMenuItem80, Me.ToolStripMenuItem81, Me.ToolStripMenuItem82, Me.ToolStripMenuItem83, Me.ToolStripMenuItem84, Me.ToolStripMenuItem85, Me.ToolStripMenuItem86, Me.ToolStripMenuItem87, Me.ToolStripMenuItem88})
        Me.ToolStripMenuItem76.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem76.Text = "&Fisiologia"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem77.Text = "Biofísica e Fisiologia do Edema"
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem78.Text = "Fisiologia de Membranas"
        '
        'ToolStripMenuItem79
        '
        Me.ToolStripMenuItem79.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem79.Text = "Fisiologia Circulatória"
        '
        'ToolStripMenuItem80
        '
        Me.ToolStripMenuItem80.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem80.Text = "Fisiologia Cardiovascular"
        '
        'ToolStripMenuItem81
        '
        Me.ToolStripMenuItem81.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem81.Text = "Fisiologia Renal"
        '
        'ToolStripMenuItem82
        '
        Me.ToolStripMenuItem82.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem82.Text = "Fisiologia Respiratória"
        '
        'ToolStripMenuItem83
        '
        Me.ToolStripMenuItem83.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem83.Text = "Fisiologia do Trato Gastrintestinal"
        '
        'ToolStripMenuItem84
        '
        Me.ToolStripMenuItem84.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem84.Text = "Os Rins e os Líquidos Corporais"
        '
        'ToolStripMenuItem85
        '
        Me.ToolStripMenuItem85.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem85.Text = "Metabolismo e Regulação da Temperatura"
        '
        'ToolStripMenuItem86
        '
        Me.ToolStripMenuItem86.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem86.Text = "Células do Sangue"
        '
        'ToolStripMenuItem87
        '
        Me.ToolStripMenuItem87.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem87.Name = "ToolStripMenuItem87"
        Me.ToolStripMenuItem87.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem87.Text = "Endocrinologia e Reprodução"
        '
        'ToolStripMenuItem88
        '
        Me.ToolStripMenuItem88.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem88.Name = "ToolStripMenuItem88"
        Me.ToolStripMenuItem88.Size = New System.Drawing.Size(373, 22)
        Me.ToolStripMenuItem88.Text = "Fisiologia do Exercício e Treinamento Resistivo"
        '
        'ToolStripMenuItem89
        '
        Me.ToolStripMenuItem89.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem89.Name = "ToolStripMenuItem89"
        Me.ToolStripMenuItem89.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem89.Text = "Fungos"
        '
        'ToolStripMenuItem90
        '
        Me.ToolStripMenuItem90.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem91, Me.ToolStripMenuItem92, Me.ToolStripMenuItem93, Me.ToolStripMenuItem94, Me.ToolStripMenuItem95, Me.ToolStripMenuItem96, Me.ToolStripMenuItem97, Me.ToolStripMenuItem98, Me.ToolStripMenuItem99, Me.ToolStripMenuItem100, Me.ToolStripMenuItem101, Me.ToolStripMenuItem102, Me.ToolStripMenuItem103, Me.ToolStripMenuItem104, Me.ToolStripMenuItem105, Me.ToolStripMenuItem106, Me.ToolStripMenuItem107, Me.ToolStripMenuItem108})
        Me.ToolStripMenuItem90.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem90.Text = "&Medula"
        '
        'ToolStripMenuItem91
        '
        Me.ToolStripMenuItem91.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem91.Text = "Generalidades, Forma e Estrutura Geral"
        '
        'ToolStripMenuItem92
        '
        Me.ToolStripMenuItem92.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem92.Text = "Conexões com os Nervos Espinhais, Topografia Vertebromedulares e Envoltórios da M" & _
            "edula"
        '
        'ToolStripMenuItem93
        '
        Me.ToolStripMenuItem93.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem93.Text = "Anestesias nos Espaços Meníngeos"
        '
        'ToolStripMenuItem94
        '
        Me.ToolStripMenuItem94.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem94.Text = "Estrutura do Sistema Nervoso Central"
        '
        'ToolStripMenuItem95
        '
        Me.ToolStripMenuItem95.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem95.Text = "Identificação de Tractos e Fascículos e Vias"
        '
        'ToolStripMenuItem96
        '
        Me.ToolStripMenuItem96.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem96.Text = "Tronco Encefálico"
        '
        'ToolStripMenuItem97
        '
        Me.ToolStripMenuItem97.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem97.Text = "Substância Cinzenta do Bulbo"
        '
        'ToolStripMenuItem98
        '
        Me.ToolStripMenuItem98.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem98.Text = "Subastância Branca do Bulbo"
        '
        'ToolStripMenuItem99
        '
        Me.ToolStripMenuItem99.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem99.Name = "ToolStripMenuItem99"
        Me.ToolStripMenuItem99.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem99.Text = "Formação Reticular do Bulbo e Correlações Anatomoclínicas"
        '
        'ToolStripMenuItem100
        '
        Me.ToolStripMenuItem100.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem100.Name = "ToolStripMenuItem100"
        Me.ToolStripMenuItem100.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem100.Text = "Tálamo"
        '
        'ToolStripMenuItem101
        '
        Me.ToolStripMenuItem101.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem101.Name = "ToolStripMenuItem101"
        Me.ToolStripMenuItem101.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem101.Text = "Relações Tálamo Corticais e Considerações Funcionais sobre o Tálamo"
        '
        'ToolStripMenuItem102
        '
        Me.ToolStripMenuItem102.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem102.Name = "ToolStripMenuItem102"
        Me.ToolStripMenuItem102.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem102.Text = "Córtex Cerebral"
        '
        'ToolStripMenuItem103
        '
        Me.ToolStripMenuItem103.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem103.Name = "ToolStripMenuItem103"
        Me.ToolStripMenuItem103.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem103.Text = "Classificação Funcional do Córtex"
        '
        'ToolStripMenuItem104
        '
        Me.ToolStripMenuItem104.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem104.Name = "ToolStripMenuItem104"
        Me.ToolStripMenuItem104.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem104.Text = "Áreas Sensitivas do Córtex"
        '
        'ToolStripMenuItem105
        '
        Me.ToolStripMenuItem105.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem105.Name = "ToolStripMenuItem105"
        Me.ToolStripMenuItem105.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem105.Text = "Formação Reticular"
        '
        'ToolStripMenuItem106
        '
        Me.ToolStripMenuItem106.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem106.Name = "ToolStripMenuItem106"
        Me.ToolStripMenuItem106.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem106.Text = "Conexões da Formação Reticular e Controles"
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem107.Text = "Neurônios"
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(664, 22)
        Me.ToolStripMenuItem108.Text = "Hipotálamo"
        '
        'ToolStripMenuItem109
        '
        Me.ToolStripMenuItem109.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem109.Name = "ToolStripMenuItem109"
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem109.Text = "Mio&logia"
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem110.Text = "Salmonelas"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem111.Text = "Sistema &Digestório"
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem112.Text = "&Sistema Imunológico"
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem113.Text = "Sistema Muscular"
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem114.Text = "Sistema Nervoso, Fisiologia"
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem115.Text = "S&istema Nervoso"
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem117, Me.ToolStripMenuItem118, Me.ToolStripMenuItem119})
        Me.ToolStripMenuItem116.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem116.Text = "Sis&tema Nervoso Autônomo"
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(453, 22)
        Me.ToolStripMenuItem117.Text = "Organização Mofofuncional do Sistema Nervoso Autônomo"
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(453, 22)
        Me.ToolStripMenuItem118.Text = "Organização Morfológica e Diferenças Anatômicas"
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(453, 22)
        Me.ToolStripMenuItem119.Text = "Aspectos Funcionais do Sistema Nervoso Autônomo"
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem120.Text = "Vermes e Bactérias - Doenças Infecciosas"
        '
        'ToolStripMenuItem121
        '
        Me.ToolStripMenuItem121.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem121.Name = "ToolStripMenuItem121"
        Me.ToolStripMenuItem121.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem121.Text = "Vírus Características Gerais e Classificação"
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(371, 22)
        Me.ToolStripMenuItem122.Text = "Vitaminas"
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem124, Me.ToolStripMenuItem125, Me.ToolStripMenuItem126, Me.ToolStripMenuItem134, Me.ToolStripMenuItem135, Me.ToolStripMenuItem136, Me.ToolStripMenuItem137, Me.ToolStripMenuItem138, Me.ToolStripMenuItem139, Me.ToolStripMenuItem140, Me.ToolStripMenuItem141, Me.ToolStripMenuItem142, Me.ToolStripMenuItem143, Me.ToolStripMenuItem144, Me.ToolStripMenuItem145, Me.ToolStripMenuItem146, Me.ToolStripMenuItem147, Me.ToolStripMenuItem148, Me.ToolStripMenuItem149, Me.ToolStripMenuItem150, Me.ToolStripMenuItem151, Me.ToolStripMenuItem152, Me.ToolStripMenuItem153, Me.ToolStripMenuItem154, Me.ToolStripMenuItem155, Me.ToolStripMenuItem156, Me.ToolStripMenuItem157, Me.ToolStripMenuItem158, Me.ToolStripMenuItem159, Me.ToolStripMenuItem160})
        Me.ToolStripMenuItem123.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem123.Image = CType(resources.GetObject("ToolStripMenuItem123.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(238, 22)
        Me.ToolStripMenuItem123.Text = "&Sobre MTC e afins"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem124.Text = "&Noções Gerais de Acupuntura"
        '
        'ToolStripMenuItem125
        '
        Me.ToolStripMenuItem125.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem125.Name = "ToolStripMenuItem125"
        Me.ToolStripMenuItem125.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem125.Text = "&Acupuntura Constitucional"
        '
        'ToolStripMenuItem126
        '
        Me.ToolStripMenuItem126.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem127, Me.ToolStripMenuItem128, Me.ToolStripMenuItem129, Me.ToolStripMenuItem130, Me.ToolStripMenuItem131, Me.ToolStripMenuItem132, Me.ToolStripMenuItem133})
        Me.ToolStripMenuItem126.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem126.Name = "ToolStripMenuItem126"
        Me.ToolStripMenuItem126.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem126.Text = "A&uriculoterapia Chinesa, Francesa e Protocolos de Sistemas"
        '
        'ToolStripMenuItem127
        '
        Me.ToolStripMenuItem127.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem127.Name = "ToolStripMenuItem127"
        Me.ToolStripMenuItem127.Size = New System.Drawing.Size(491, 22)
        Me.ToolStripMenuItem127.Text = "Definição e História"
        '
        'ToolStripMenuItem128
        '
        Me.ToolStripMenuItem128.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem128.Name = "ToolStripMenuItem128"
        Me.ToolStripMenuItem128.Size = New System.Drawing.Size(491, 22)
        Me.ToolStripMenuItem128.Text = "Anatomia"
        '
        'ToolStripMenuItem129
        '
        Me.ToolStripMenuItem129.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem129.Name = "ToolStripMenuItem129"
        Me.ToolStripMenuItem129.Size = New System.Drawing.Size(491, 22)
        Me.ToolStripMenuItem129.Text = "Teoria Neuro Humoral e Diagnóstico"
        '
        'ToolStripMenuItem130
        '
        Me.ToolStripMenuItem130.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem130.Name = "ToolStripMenuItem130"
        Me.ToolStripMenuItem130.Size = New System.Drawing.Size(491, 22)
        Me.ToolStripMenuItem130.Text = "Escola Chinesa"
        '
        'ToolStripMenuItem131
        '
        Me.ToolStripMenuItem131.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem131.Name = "ToolStripMenuItem131"
        Me.ToolStripMenuItem131.Size = New System.Drawing.Size(491, 22)
        Me.ToolStripMenuItem131.Text = "Escola Francesa"
        '
        'ToolStripMenuItem132
        '
        Me.ToolStripMenuItem132.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem132.Name = "ToolStripMenuItem132"
        Me.ToolStripMenuItem132.Size = New System.Drawing.Size(491, 22)
        Me.ToolStripMenuItem132.Text = "Relação das Doenças na Medicina Ocidental com Auriculoterapia"
        '
        'ToolStripMenuItem133
        '
        Me.ToolStripMenuItem133.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem133.Name = "ToolStripMenuItem133"
        Me.ToolStripMenuItem133.Size = New System.Drawing.Size(491, 22)
        Me.ToolStripMenuItem133.Text = "Sistemas e Tratamentos"
        '
        'ToolStripMenuItem134
        '
        Me.ToolStripMenuItem134.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem134.Name = "ToolStripMenuItem134"
        Me.ToolStripMenuItem134.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem134.Text = "Avaliação Psico - Orgânica na MTC"
        Me.ToolStripMenuItem134.Visible = False
        '
        'ToolStripMenuItem135
        '
        Me.ToolStripMenuItem135.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem135.Name = "ToolStripMenuItem135"
        Me.ToolStripMenuItem135.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem135.Text = "Diagnóstico da dor segundo a Medicina Tradicional Chinesa"
        '
        'ToolStripMenuItem136
        '
        Me.ToolStripMenuItem136.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem136.Name = "ToolStripMenuItem136"
        Me.ToolStripMenuItem136.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem136.Text = "&Diagrama do Estimulo da Acupuntura, Auriculoacupuntura e Moxa"
        '
        'ToolStripMenuItem137
        '
        Me.ToolStripMenuItem137.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem137.Name = "ToolStripMenuItem137"
        Me.ToolStripMenuItem137.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem137.Text = "Fitoterapia"
        '
        'ToolStripMenuItem138
        '
        Me.ToolStripMenuItem138.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem138.Name = "ToolStripMenuItem138"
        Me.ToolStripMenuItem138.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem138.Text = "&Fisiognomonia"
        '
        'ToolStripMenuItem139
        '
        Me.ToolStripMenuItem139.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem139.Name = "ToolStripMenuItem139"
        Me.ToolStripMenuItem139.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem139.Text = "História da Acupuntura"
        '
        'ToolStripMenuItem140
        '
        Me.ToolStripMenuItem140.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem140.Name = "ToolStripMenuItem140"
        Me.ToolStripMenuItem140.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem140.Text = "&Inter-relações entre Zang e Fu"
        '
        'ToolStripMenuItem141
        '
        Me.ToolStripMenuItem141.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem141.Name = "ToolStripMenuItem141"
        Me.ToolStripMenuItem141.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem141.Text = "&Iridologia"
        '
        'ToolStripMenuItem142
        '
        Me.ToolStripMenuItem142.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem142.Name = "ToolStripMenuItem142"
        Me.ToolStripMenuItem142.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem142.Text = "Lian Gong"
        '
        'ToolStripMenuItem143
        '
        Me.ToolStripMenuItem143.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem143.Name = "ToolStripMenuItem143"
        Me.ToolStripMenuItem143.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem143.Text = "Lian Gong, Exercícios"
        '
        'ToolStripMenuItem144
        '
        Me.ToolStripMenuItem144.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem144.Text = "Manual de Biossegurança em Acupuntura"
        '
        'ToolStripMenuItem145
        '
        Me.ToolStripMenuItem145.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem145.Text = "Pontos Extrameridianos"
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem146.Name = "ToolStripMenuItem146"
        Me.ToolStripMenuItem146.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem146.Text = "&Pulsologia"
        '
        'ToolStripMenuItem147
        '
        Me.ToolStripMenuItem147.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem147.Name = "ToolStripMenuItem147"
        Me.ToolStripMenuItem147.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem147.Text = "&Qi, Xue e Jinye"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem148.Name = "ToolStripMenuItem148"
        Me.ToolStripMenuItem148.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem148.Text = "Quiropraxia"
        '
        'ToolStripMenuItem149
        '
        Me.ToolStripMenuItem149.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem149.Name = "ToolStripMenuItem149"
        Me.ToolStripMenuItem149.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem149.Text = "&Relações entre Zang e Fu"
        '
        'ToolStripMenuItem150
        '
        Me.ToolStripMenuItem150.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem150.Name = "ToolStripMenuItem150"
        Me.ToolStripMenuItem150.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem150.Text = "&Sintomas de Excesso e Deficiência Zang e Fu"
        '
        'ToolStripMenuItem151
        '
        Me.ToolStripMenuItem151.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem151.Name = "ToolStripMenuItem151"
        Me.ToolStripMenuItem151.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem151.Text = "S&obre os Meridianos"
        '
        'ToolStripMenuItem152
        '
        Me.ToolStripMenuItem152.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem152.Name = "ToolStripMenuItem152"
        Me.ToolStripMenuItem152.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem152.Text = "Tai Chi Chuan"
        '
        'ToolStripMenuItem153
        '
        Me.ToolStripMenuItem153.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem153.Name = "ToolStripMenuItem153"
        Me.ToolStripMenuItem153.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem153.Text = "Tai Chi Chuan - Video da forma Yang de 24 movimentos"
        '
        'ToolStripMenuItem154
        '
        Me.ToolStripMenuItem154.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem154.Name = "ToolStripMenuItem154"
        Me.ToolStripMenuItem154.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem154.Text = "Teoria da &Ventosaterapia"
        '
        'ToolStripMenuItem155
        '
        Me.ToolStripMenuItem155.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem155.Name = "ToolStripMenuItem155"
        Me.ToolStripMenuItem155.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem155.Text = "T&eoria de Moxabustão"
        '
        'ToolStripMenuItem156
        '
        Me.ToolStripMenuItem156.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem156.Name = "ToolStripMenuItem156"
        Me.ToolStripMenuItem156.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem156.Text = "Te&oria do Relógio Cósmico"
        '
        'ToolStripMenuItem157
        '
        Me.ToolStripMenuItem157.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem157.Name = "ToolStripMenuItem157"
        Me.ToolStripMenuItem157.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem157.Text = "&Teoria dos Cinco Elementos"
        '
        'ToolStripMenuItem158
        '
        Me.ToolStripMenuItem158.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem158.Name = "ToolStripMenuItem158"
        Me.ToolStripMenuItem158.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem158.Text = "Teoria &Yin e Yang"
        '
        'ToolStripMenuItem159
        '
        Me.ToolStripMenuItem159.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem159.Name = "ToolStripMenuItem159"
        Me.ToolStripMenuItem159.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem159.Text = "Terapia Floral de Bach"
        '
        'ToolStripMenuItem160
        '
        Me.ToolStripMenuItem160.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem160.Name = "ToolStripMenuItem160"
        Me.ToolStripMenuItem160.Size = New System.Drawing.Size(501, 22)
        Me.ToolStripMenuItem160.Text = "&Zang e Fu"
        '
        'ToolStripMenuItem164
        '
        Me.ToolStripMenuItem164.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem164.Image = CType(resources.GetObject("ToolStripMenuItem164.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem164.Name = "ToolStripMenuItem164"
        Me.ToolStripMenuItem164.Size = New System.Drawing.Size(239, 22)
        Me.ToolStripMenuItem164.Text = "Criar, Editar e Ver Textos"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(236, 6)
        '
        'ToolStripMenuItem161
        '
        Me.ToolStripMenuItem161.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem162, Me.ToolStripMenuItem163})
        Me.ToolStripMenuItem161.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem161.Image = CType(resources.GetObject("ToolStripMenuItem161.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem161.Name = "ToolStripMenuItem161"
        Me.ToolStripMenuItem161.Size = New System.Drawing.Size(239, 22)
        Me.ToolStripMenuItem161.Text = "Criar, Editar e Ver Aulas"
        '
        'ToolStripMenuItem162
        '
        Me.ToolStripMenuItem162.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem162.Image = CType(resources.GetObject("ToolStripMenuItem162.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem162.Name = "ToolStripMenuItem162"
        Me.ToolStripMenuItem162.Size = New System.Drawing.Size(272, 22)
        Me.ToolStripMenuItem162.Text = "Criar Matéria"
        '
        'ToolStripMenuItem163
        '
        Me.ToolStripMenuItem163.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem163.Image = CType(resources.GetObject("ToolStripMenuItem163.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem163.Name = "ToolStripMenuItem163"
        Me.ToolStripMenuItem163.Size = New System.Drawing.Size(272, 22)
        Me.ToolStripMenuItem163.Text = "Editar - Ver Aula das Matérias"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(236, 6)
        '
        'ToolStripMenuItem165
        '
        Me.ToolStripMenuItem165.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem165.Image = CType(resources.GetObject("ToolStripMenuItem165.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem165.Name = "ToolStripMenuItem165"
        Me.ToolStripMenuItem165.Size = New System.Drawing.Size(239, 22)
        Me.ToolStripMenuItem165.Text = "Manual do Aluno"
        '
        'ToolStripMenuItem170
        '
        Me.ToolStripMenuItem170.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PacienteEAnamneseToolStripMenuItem, Me.AgendaDeCompromissosToolStripMenuItem})
        Me.ToolStripMenuItem170.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem170.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem170.Image = CType(resources.GetObject("ToolStripMenuItem170.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem170.Name = "ToolStripMenuItem170"
        Me.ToolStripMenuItem170.Size = New System.Drawing.Size(85, 28)
        Me.ToolStripMenuItem170.Text = "CLIENTE"
        '
        'PacienteEAnamneseToolStripMenuItem
        '
        Me.PacienteEAnamneseToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.PacienteEAnamneseToolStripMenuItem.Image = CType(resources.GetObject("PacienteEAnamneseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PacienteEAnamneseToolStripMenuItem.Name = "PacienteEAnamneseToolStripMenuItem"
        Me.PacienteEAnamneseToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.PacienteEAnamneseToolStripMenuItem.Text = "Cliente, anamnese"
        '
        'AgendaDeCompromissosToolStripMenuItem
        '
        Me.AgendaDeCompromissosToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.AgendaDeCompromissosToolStripMenuItem.Image = CType(resources.GetObject("AgendaDeCompromissosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AgendaDeCompromissosToolStripMenuItem.Name = "AgendaDeCompromissosToolStripMenuItem"
        Me.AgendaDeCompromissosToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AgendaDeCompromissosToolStripMenuItem.Text = "Agenda de compromissos"
        '
        'ToolStripMenuItem166
        '
        Me.ToolStripMenuItem166.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem167, Me.ToolStripMenuItem168, Me.ToolStripMenuItem169, Me.CadastroPessoalToolStripMenuItem})
        Me.ToolStripMenuItem166.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem166.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem166.Image = CType(resources.GetObject("ToolStripMenuItem166.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem166.Name = "ToolStripMenuItem166"
        Me.ToolStripMenuItem166.Size = New System.Drawing.Size(206, 28)
        Me.ToolStripMenuItem166.Text = "  SOBRE O FENLALOR / PESSOAL"
        '
        'ToolStripMenuItem167
        '
        Me.ToolStripMenuItem167.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem167.Image = CType(resources.GetObject("ToolStripMenuItem167.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem167.Name = "ToolStripMenuItem167"
        Me.ToolStripMenuItem167.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem167.Text = "&Ajuda"
        Me.ToolStripMenuItem167.Visible = False
        '
        'ToolStripMenuItem168
        '
        Me.ToolStripMenuItem168.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem168.Image = CType(resources.GetObject("ToolStripMenuItem168.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem168.Name = "ToolStripMenuItem168"
        Me.ToolStripMenuItem168.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem168.Text = "&Bibliografia"
        '
        'ToolStripMenuItem169
        '
        Me.ToolStripMenuItem169.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ToolStripMenuItem169.Image = CType(resources.GetObject("ToolStripMenuItem169.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem169.Name = "ToolStripMenuItem169"
        Me.ToolStripMenuItem169.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem169.Text = "&Sobre o FENLALOR"
        '
        'CadastroPessoalToolStripMenuItem
        '
        Me.CadastroPessoalToolStripMenuItem.ForeColor = System.Drawing.Color.MidnightBlue
        Me.CadastroPessoalToolStripMenuItem.Image = CType(resources.GetObject("CadastroPessoalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CadastroPessoalToolStripMenuItem.Name = "CadastroPessoalToolStripMenuItem"
        Me.CadastroPessoalToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.CadastroPessoalToolStripMenuItem.Text = "Cadastro pessoal"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(577, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(342, 18)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "[Esc] Abre/fecha menu de acesso rápido"
        '
        'pinel
        '
        Me.pinel.GroupBackStyle = CType(25, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pinel.HeaderPositionPrimary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.pinel.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.pinel.HeaderStylePrimary = CType(2, ComponentFactory.Krypton.Toolkit.HeaderStyle)
        Me.pinel.HeaderStyleSecondary = CType(2, ComponentFactory.Krypton.Toolkit.HeaderStyle)
        Me.pinel.Location = New System.Drawing.Point(32, 191)
        Me.pinel.Name = "pinel"
        Me.pinel.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        '
        'pinel.Panel
        '
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton5)
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton8)
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton6)
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton2)
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton7)
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton1)
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton3)
        Me.pinel.Panel.Controls.Add(Me.CloudStartMenuButton4)
        Me.pinel.Size = New System.Drawing.Size(953, 305)
        Me.pinel.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.pinel.StateCommon.HeaderPrimary.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pinel.StateCommon.HeaderPrimary.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pinel.StateCommon.HeaderPrimary.Content.ShortText.Color1 = System.Drawing.Color.Black
        Me.pinel.StateCommon.HeaderPrimary.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pinel.TabIndex = 383
        Me.pinel.Text = "MENU  DE  ACESSO  RÁPIDO"
        Me.pinel.ValuesPrimary.Description = ""
        Me.pinel.ValuesPrimary.Heading = "MENU  DE  ACESSO  RÁPIDO"
        Me.pinel.ValuesPrimary.Image = CType(resources.GetObject("pinel.ValuesPrimary.Image"), System.Drawing.Image)
        Me.pinel.ValuesSecondary.Description = ""
        Me.pinel.ValuesSecondary.Heading = ""
        Me.pinel.ValuesSecondary.Image = Nothing
        Me.pinel.ValuesSecondary.ImageTransparentColor = System.Drawing.Color.White
        '
        'QRibbonCaption1
        '
        Me.QRibbonCaption1.BackgroundImage = CType(resources.GetObject("QRibbonCaption1.BackgroundImage"), System.Drawing.Image)
        Me.QRibbonCaption1.BackgroundImageAlign = CType(6, Qios.DevSuite.Components.QImageAlign)
        Me.QRibbonCaption1.CaptionFont = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.ColorScheme.CurrentTheme = "LunaBlue"
        Me.QRibbonCaption1.ColorScheme.InheritCurrentThemeFromGlobal = False
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground1.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer)), False)
        Me.QRibbonCaption1.ColorScheme.RibbonCaptionBackground2.SetColor("LunaBlue", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer)), False)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeText1)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeText2)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeText3)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeText4)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeText5)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeText6)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeMarkupText1)
        Me.QRibbonCaption1.Items.Add(Me.Qminimize)
        Me.QRibbonCaption1.Items.Add(Me.QSair)
        Me.QRibbonCaption1.Items.Add(Me.QCompositeImage1)
        Me.QRibbonCaption1.LocalFont = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QRibbonCaption1.Location = New System.Drawing.Point(0, 0)
        Me.QRibbonCaption1.Name = "QRibbonCaption1"
        Me.QRibbonCaption1.Size = New System.Drawing.Size(1016, 28)
        Me.QRibbonCaption1.TabIndex = 32
        Me.QRibbonCaption1.Text = "FENLALOR - Acupuntura Integrada às Ciências Biomédicas"
        '
        'QCompositeText1
        '
        Me.QCompositeText1.ColorScheme.CompositeText.SetColor("Default", System.Drawing.Color.Red, False)
        Me.QCompositeText1.ColorScheme.CompositeText.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QCompositeText1.ColorScheme.CompositeText.SetColor("HighContrast", System.Drawing.Color.Red, False)
        Me.QCompositeText1.ColorScheme.CompositeTextDisabled.SetColor("LunaBlue", System.Drawing.Color.Red, False)
        Me.QCompositeText1.Configuration.AlignmentVertical = CType(1, Qios.DevSuite.Components.QPartAlignment)
        Me.QCompositeText1.Configuration.FontDefinition = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, True, False, True, 13.0!)
        Me.QCompositeText1.Configuration.FontDefinitionExpanded = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.QCompositeText1.Configuration.FontDefinitionHot = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.QCompositeText1.Configuration.FontDefinitionPressed = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.QCompositeText1.Title = "[Esc] abre / fecha menu de acesso rápido"
        '
        'QCompositeText2
        '
        Me.QCompositeText2.Title = "                         "
        '
        'QCompositeText3
        '
        Me.QCompositeText3.Title = "        "
        '
        'QCompositeText4
        '
        Me.QCompositeText4.Title = "      "
        '
        'QCompositeText5
        '
        Me.QCompositeText5.Title = "        "
        '
        'QCompositeText6
        '
        Me.QCompositeText6.Title = "     "
        '
        'QCompositeMarkupText1
        '
        Me.QCompositeMarkupText1.ItemName = ""
        Me.QCompositeMarkupText1.MarkupText = " "
        '
        'Qminimize
        '
        Me.Qminimize.ColorScheme.CompositeButtonBackground1.SetColor("LunaBlue", System.Drawing.Color.Transparent, False)
        Me.Qminimize.ColorScheme.CompositeButtonBackground2.SetColor("LunaBlue", System.Drawing.Color.Transparent, False)
        Me.Qminimize.ColorScheme.CompositeButtonBorder.SetColor("Default", System.Drawing.Color.Blue, False)
        Me.Qminimize.ColorScheme.CompositeButtonBorder.SetColor("LunaBlue", System.Drawing.Color.Black, False)
        Me.Qminimize.ColorScheme.CompositeButtonBorder.SetColor("LunaOlive", System.Drawing.Color.Blue, False)
        Me.Qminimize.ColorScheme.CompositeButtonBorder.SetColor("LunaSilver", System.Drawing.Color.Blue, False)
        Me.Qminimize.ColorScheme.CompositeButtonBorder.SetColor("VistaBlack", System.Drawing.Color.Blue, False)
        Me.Qminimize.Configuration.ShortcutConfiguration.FontDefinition = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.Qminimize.Configuration.ShortcutConfiguration.FontDefinitionExpanded = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.Qminimize.Configuration.ShortcutConfiguration.FontDefinitionHot = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.Qminimize.Configuration.ShortcutConfiguration.FontDefinitionPressed = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.Qminimize.Configuration.TitleConfiguration.FontDefinition = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.Qminimize.HotkeyText = ""
        Me.Qminimize.Icon = CType(resources.GetObject("Qminimize.Icon"), System.Drawing.Icon)
        Me.Qminimize.Title = ""
        Me.Qminimize.ToolTipText = "Minimizar"
        '
        'QSair
        '
        Me.QSair.ColorScheme.CompositeButtonBackground1.SetColor("LunaBlue", System.Drawing.Color.Transparent, False)
        Me.QSair.ColorScheme.CompositeButtonBackground2.SetColor("LunaBlue", System.Drawing.Color.Transparent, False)
        Me.QSair.ColorScheme.CompositeButtonBorder.SetColor("LunaBlue", System.Drawing.Color.Black, False)
        Me.QSair.Configuration.ShortcutConfiguration.FontDefinition = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.QSair.Configuration.ShortcutConfiguration.FontDefinitionExpanded = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.QSair.Configuration.ShortcutConfiguration.FontDefinitionHot = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.QSair.Configuration.ShortcutConfiguration.FontDefinitionPressed = New Qios.DevSuite.Components.QFontDefinition(Nothing, True, False, False, False, -1.0!)
        Me.QSair.Icon = CType(resources.GetObject("QSair.Icon"), System.Drawing.Icon)
        Me.QSair.Title = ""
        Me.QSair.ToolTipText = "Sair"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.LOGOaicb
        Me.PictureBox1.Location = New System.Drawing.Point(154, 49)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(684, 633)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'thetaSparkle
        '
        Me.thetaSparkle.Location = New System.Drawing.Point(32, 572)
        Me.thetaSparkle.Name = "thetaSparkle"
        Me.thetaSparkle.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.thetaSparkle.Size = New System.Drawing.Size(108, 110)
        Me.thetaSparkle.TabIndex = 384
        Me.thetaSparkle.Text = "Teste de controles"
        Me.thetaSparkle.Values.ExtraText = ""
        Me.thetaSparkle.Values.Image = Nothing
        Me.thetaSparkle.Values.Text = "Teste de controles"
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(281, 583)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(108, 110)
        Me.KryptonCheckButton1.TabIndex = 385
        Me.KryptonCheckButton1.Text = "anamnese"
        Me.KryptonCheckButton1.Values.ExtraText = ""
        Me.KryptonCheckButton1.Values.Image = Nothing
        Me.KryptonCheckButton1.Values.Text = "anamnese"
        '
        'KryptonCheckButton2
        '
        Me.KryptonCheckButton2.Location = New System.Drawing.Point(449, 583)
        Me.KryptonCheckButton2.Name = "KryptonCheckButton2"
        Me.KryptonCheckButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.KryptonCheckButton2.Size = New System.Drawing.Size(108, 110)
        Me.KryptonCheckButton2.TabIndex = 386
        Me.KryptonCheckButton2.Text = "Teste de controles"
        Me.KryptonCheckButton2.Values.ExtraText = ""
        Me.KryptonCheckButton2.Values.Image = Nothing
        Me.KryptonCheckButton2.Values.Text = "Teste de controles"
        '
        'MENU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 720)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonCheckButton2)
        Me.Controls.Add(Me.KryptonCheckButton1)
        Me.Controls.Add(Me.thetaSparkle)
        Me.Controls.Add(Me.pinel)
        Me.Controls.Add(Me.QRibbonCaption1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1022, 726)
        Me.MinimumSize = New System.Drawing.Size(1022, 724)
        Me.Name = "MENU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pinel.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pinel.Panel.ResumeLayout(False)
        CType(Me.pinel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pinel.ResumeLayout(False)
        CType(Me.QRibbonCaption1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
