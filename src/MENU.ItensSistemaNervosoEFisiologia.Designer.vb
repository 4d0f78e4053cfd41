Partial Class MENU
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralidadesFormaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConecçãoComOsNervosEspinhaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnestesiasNosEspaçosMeníngeosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstruturaDoSistemaNervosoCentralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TroncoEncefálicoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubstânciaCinzentaDoBulboToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubastânciaBrancaDoBulboToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormaçãoReticularDoBulboEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TálamoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelaçõesTálamoCorticaisEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CórtexCerebralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassificaçãoFuncionalDoCórtexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÁreasSensitivasDoCórtexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormaçãoReticularToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConexõesDaFormaçãoReticularEControlesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeurôniosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HipotálamoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FisiologiaDeMembranasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FisiologiaCirculatóriaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FisiologiaCardíacaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FisiologiaRespiratóriaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FisiologiaDoTratoGastrintestinalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OsRinsEOsLíquidosCorporaisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CélulasDoSangueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndocrinologiaEReproduçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
