' Presents a menu of study texts and records which one the user picked. Each text's Click handler
' joins dir with "\materias\" and one fixed .rtf file name, stores the result in file_name1, and
' then closes the form. The choice leaves the form only through file_name1: every handler writes
' it, and none reads it, returns it or opens the file. No handler depends on another having run
' first, but dir is read at the moment of the click, so it must already hold the base folder by
' then. Leaving through the close-only item keeps file_name1 at whatever value it had before the
' form was shown.
Partial Public Class escolher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Load handler does no setup and does not clear file_name1, so the menu is usable as soon
    ''' as the form appears, and a previous selection survives into each new opening of the form.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closes without assigning file_name1, so the path stored before this form opened stays in
    ''' place. Code that reacts to the close can tell this exit from a real choice only if it
    ''' cleared or marked file_name1 before showing the form.
    ''' </summary>
    Private Sub SOBREToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SOBREToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Worked example: with dir = "C:\Apostilas" the stored value is
    ''' "C:\Apostilas\materias\ANATOMIA Resumo.rtf". The literal supplies the backslash in front of
    ''' "materias", so a dir that already ends in a backslash produces two in a row at that point.
    ''' </summary>
    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        file_name1 = dir & "\materias\ANATOMIA Resumo.rtf"
        ' The path is assigned before Close. For a form shown without ShowDialog, Close raises
        ' FormClosing and FormClosed before it returns, so handlers of those events already see
        ' the new file_name1. Swapping these two lines would let them see the previous path
        ' instead.
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem38_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        ' The handler only joins strings. It does not test whether the file exists or can be read,
        ' so a wrong or renamed file name raises no error on this form.
        file_name1 = dir & "\materias\Divisão Anatômica do Sistema Nervoso.rtf"
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        ' The literal must match the name on disk exactly. Windows file systems normally ignore
        ' letter case, but spelling, accents and spaces all count. This string is the only link
        ' between the menu item and its file.
        file_name1 = dir & "\materias\DOENÇAS DO SITEMA NERVOSO.rtf"
        Me.Close()
    End Sub


    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        file_name1 = dir & "\materias\Histologia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem44.Click
        file_name1 = dir & "\materias\BIOFÍSICA E FISIOLOGIA DO EDEMA.rtf"
        Me.Close()

    End Sub

    ''' <summary>
    ''' The Handles clause attaches this method to the item's Click event. It compiles only while a
    ''' WithEvents member with exactly this name exists on the form, so the item name and this
    ''' clause have to stay in step.
    ''' </summary>
    Private Sub FisiologiaDeMembranasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDeMembranasToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia de Membranas.rtf"
        Me.Close()

    End Sub

    Private Sub FisiologiaCirculatóriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaCirculatóriaToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia Circulatória.rtf"
        Me.Close()

    End Sub

    Private Sub FisiologiaCardíacaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaCardíacaToolStripMenuItem.Click
        ' A handler's name and the file it selects need not agree: this Cardíaca item stores the
        ' path of "FISIOLOGIA CARDIOVASCULAR.rtf". To find which file a menu item chooses, read
        ' the literal, not the method name.
        file_name1 = dir & "\materias\FISIOLOGIA CARDIOVASCULAR.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        file_name1 = dir & "\materias\FISIOLOGIA RENAL.rtf"
        Me.Close()

    End Sub

    Private Sub FisiologiaRespiratóriaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaRespiratóriaToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia Respiratória.rtf"
        Me.Close()

    End Sub

    Private Sub FisiologiaDoTratoGastrintestinalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDoTratoGastrintestinalToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia do Trato Gastrintestinal.rtf"
        Me.Close()

    End Sub

    Private Sub OsRinsEOsLíquidosCorporaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OsRinsEOsLíquidosCorporaisToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia Os Rins e os Líquidos Corporais.rtf"
        Me.Close()

    End Sub

    Private Sub MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MetabolismoERegulaçãoDaTemperaturaToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia Metabolismo e Regulação da Temperatura.rtf"
        Me.Close()

    End Sub

    Private Sub CélulasDoSangueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CélulasDoSangueToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia Células do Sangue.rtf"
        Me.Close()

    End Sub

    Private Sub EndocrinologiaEReproduçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndocrinologiaEReproduçãoToolStripMenuItem.Click
        file_name1 = dir & "\materias\Fisiologia Endocrinologia e Reprodução.rtf"
        Me.Close()

    End Sub

    Private Sub FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDoExercícioETreinamentoResistivoToolStripMenuItem.Click

        ' The method name ends in Resistivo, while the file name ends in RESISTIDO. Searching the
        ' file names for the handler's wording will not find this entry.
        file_name1 = dir & "\materias\FISIOLOGIA DO EXERCÍCIO E TREINAMENTO RESISTIDO.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        file_name1 = dir & "\materias\FUNGOS.rtf"
        Me.Close()

    End Sub

    Private Sub GeneralidadesFormaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralidadesFormaToolStripMenuItem.Click
        ' The order of the MEDULA ESPINHAL texts (1 to 5, then 6.x) lives only inside the file
        ' names. Nothing here sorts or numbers them, so a new text in the series needs its own
        ' handler with its full literal.
        file_name1 = dir & "\materias\MEDULA ESPINHAL 1 generalidades forma estrutura geral.rtf"
        Me.Close()

    End Sub

    Private Sub ConecçãoComOsNervosEspinhaisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConecçãoComOsNervosEspinhaisToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 2 CONEXÕES COM OS NERVOS ESPINHAIS topografia envoltorios.rtf"
        Me.Close()

    End Sub

    Private Sub AnestesiasNosEspaçosMeníngeosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnestesiasNosEspaçosMeníngeosToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 3 ANESTESIAS NOS ESPAÇOS MENÍNGEOS.rtf"
        Me.Close()

    End Sub

    Private Sub EstruturaDoSistemaNervosoCentralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstruturaDoSistemaNervosoCentralToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 4 ESTRUTURA DO SISTEMA NERVOSO CENTRAL.rtf"
        Me.Close()

    End Sub

    Private Sub IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdentificaçãoDeTractosEFascículosEViasToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 5 IDENTIFICAÇÃO DE TRACTOS E FASCÍCULOS VIAS.rtf"
        Me.Close()

    End Sub

    Private Sub TroncoEncefálicoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TroncoEncefálicoToolStripMenuItem.Click
        ' "6.1" is plain text within the file name, not a number the code parses or compares. The
        ' dot and the space after it must appear on disk exactly as written here.
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.1 TRONCO ENCEFÁLICO.rtf"
        Me.Close()

    End Sub

    Private Sub SubstânciaCinzentaDoBulboToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubstânciaCinzentaDoBulboToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.2 SUBSTÂNCIA CINZENTA DO BULBO.rtf"
        Me.Close()

    End Sub

    Private Sub SubastânciaBrancaDoBulboToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubastânciaBrancaDoBulboToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.3 SUBSTÂNCIA BRANCA DO BULBO.rtf"
        Me.Close()

    End Sub

    Private Sub FormaçãoReticularDoBulboEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormaçãoReticularDoBulboEToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.4 FORMAÇÃO RETICULAR DO BULBO e CORRELAÇÕES ANATOMOCLÍNICAS.rtf"
        Me.Close()

    End Sub

    Private Sub TálamoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TálamoToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.5 TÁLAMO.rtf"
        Me.Close()

    End Sub

    Private Sub RelaçõesTálamoCorticaisEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelaçõesTálamoCorticaisEToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.6 RELAÇÕES TÁLAMO CORTICAIS e CONSIDERAÇÕES FUNCIONAIS SOBRE O TÁLAMO.rtf"
        Me.Close()

    End Sub

    Private Sub CórtexCerebralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CórtexCerebralToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.7 CÓRTEX CEREBRAL.rtf"
        Me.Close()

    End Sub

    Private Sub ClassificaçãoFuncionalDoCórtexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.8 CLASSIFICAÇÃO FUNCIONAL DO CÓRTEX.rtf"
        Me.Close()

    End Sub

    Private Sub ÁreasSensitivasDoCórtexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÁreasSensitivasDoCórtexToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.9 ÁREAS SENSITIVAS DO CÓRTEX.rtf"
        Me.Close()

    End Sub

    Private Sub FormaçãoReticularToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormaçãoReticularToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.10 FORMAÇÃO RETICULAR.rtf"
        Me.Close()

    End Sub

    Private Sub ConexõesDaFormaçãoReticularEControlesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConexõesDaFormaçãoReticularEControlesToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.11 CONEXÕES DA FORMAÇÃO RETICULAR e CONTROLES.rtf"
        Me.Close()

    End Sub

    Private Sub NeurôniosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeurôniosToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.13 NEURONIOS.rtf"
        Me.Close()

    End Sub

    Private Sub HipotálamoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HipotálamoToolStripMenuItem.Click
        file_name1 = dir & "\materias\MEDULA ESPINHAL 6.14 HIPOTÁLAMO.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        file_name1 = dir & "\materias\noções gerais de acupuntura.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        file_name1 = dir & "\materias\Constitucional.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        ' The digits in the handler names (14, 15, 16, then 29 to 32) do not follow the
        ' auriculoterapia sequence. The 1-to-7 order of these texts comes only from the digit
        ' written after "auriculoterapia" in each literal.
        file_name1 = dir & "\materias\auriculoterapia 1 definicao e historia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        file_name1 = dir & "\materias\auriculoterapia 2 anatomia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        file_name1 = dir & "\materias\auriculoterapia 3 Teoria Neuro humoral e diagnostico.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        file_name1 = dir & "\materias\auriculoterapia 4 PAVILHÃO AURICULAR CHINES.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        file_name1 = dir & "\materias\auriculoterapia 5 Escola Francesa.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        file_name1 = dir & "\materias\auriculoterapia 6 RELAÇAO DAS DOENÇAS NA MEDICINA OCIDENTAL COM AURICULOTERAPIA.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        file_name1 = dir & "\materias\auriculoterapia 7 sistemas e tratamentos.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        file_name1 = dir & "\materias\Emoções Orgânica na MTC.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem37.Click
        file_name1 = dir & "\materias\Diagnóstico da dor segundo a Medicina Tradicional Chinesa.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        file_name1 = dir & "\materias\fitoterapia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        file_name1 = dir & "\materias\Fisiognomonia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem36.Click
        file_name1 = dir & "\materias\HISTÓRIA DA ACUPUNTURA.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        file_name1 = dir & "\materias\inter relações entre zang e f u.rtf"
        Me.Close()

    End Sub

    Private Sub SistemasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemasToolStripMenuItem.Click
        ' The generic item name Sistemas says nothing about the target. The literal selects
        ' "Apostila Iridologica.rtf", and that string alone decides the path.
        file_name1 = dir & "\materias\Apostila Iridologica.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem39.Click
        file_name1 = dir & "\materias\Manual de Biossegurança em Acupuntura.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        file_name1 = dir & "\materias\Pontos Extrameridianos.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        file_name1 = dir & "\materias\Pulsologia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        ' Commas are legal in Windows file names, and the concatenation passes "Qi, Xue e Jinye"
        ' through unchanged, without quoting or escaping.
        file_name1 = dir & "\materias\Qi, Xue e Jinye.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem41.Click
        file_name1 = dir & "\materias\Quiropraxia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        ' This file and the "inter relações entre zang e f u.rtf" chosen by ToolStripMenuItem18
        ' are separate names. Ignoring case does not merge them, because the leading "inter" and
        ' the split "f u" differ, so the two items never store the same path.
        file_name1 = dir & "\materias\Relações entre Zang e Fu.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        ' The literal has two consecutive spaces between EXCESSO and E. They are part of the file
        ' name, and collapsing them to one would produce a path to a differently named file.
        file_name1 = dir & "\materias\SINTOMAS DE EXCESSO  E DEFICIÊNCIA ZANG FU.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        file_name1 = dir & "\materias\sobre os meridianos.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        file_name1 = dir & "\materias\teoria ventosaterapia.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        file_name1 = dir & "\materias\teoria moxabustão.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        file_name1 = dir & "\materias\teoria relógio cósmico.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        file_name1 = dir & "\materias\teoria cinco elementos.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        file_name1 = dir & "\materias\teoria yin e yang.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        file_name1 = dir & "\materias\Florais de Bach.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        file_name1 = dir & "\materias\Zang-fu.rtf"
        Me.Close()

    End Sub

    Private Sub IntroduçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroduçãoToolStripMenuItem.Click
        file_name1 = dir & "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 1 introducao.rtf"
        Me.Close()


    End Sub

    Private Sub SistemaLocomotorCranioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaLocomotorCranioToolStripMenuItem.Click
        file_name1 = dir & "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 2 sistema locomotor crânio.rtf"
        Me.Close()

    End Sub

    Private Sub SistemaLocomotorColunaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaLocomotorColunaToolStripMenuItem.Click
        file_name1 = dir & "\materias\INTRODUÇÃO AO ESTUDO DA ANATOMIA DESCRITIVA 3 sistema locomotor coluna.rtf"
        Me.Close()

    End Sub

    Private Sub MiologiaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiologiaToolStripMenuItem.Click
        file_name1 = dir & "\materias\Miologia - texto prática.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        file_name1 = dir & "\materias\salmonelas.rtf"
        Me.Close()

    End Sub

    Private Sub SistemaDigestórioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaDigestórioToolStripMenuItem.Click
        file_name1 = dir & "\materias\Aparelho digestivo ou sistema digestório.rtf"
        Me.Close()

    End Sub

    Private Sub SistemaImunológicoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaImunológicoToolStripMenuItem.Click
        file_name1 = dir & "\materias\Sistema imunológico.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem43.Click
        file_name1 = dir & "\materias\sistema muscular.rtf"
        Me.Close()

    End Sub

    Private Sub FisiologiaDoSistemaNervosoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDoSistemaNervosoToolStripMenuItem.Click
        ' "Sistema_Nervoso.rtf" here and "SISTEMA NERVOSO.rtf" in the next handler differ in
        ' letter case and in underscore versus space. Case alone would not separate them on
        ' Windows, but the underscore does, so these are two distinct files.
        file_name1 = dir & "\materias\Sistema_Nervoso.rtf"
        Me.Close()

    End Sub

    Private Sub SistemaNervosoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaNervosoToolStripMenuItem.Click
        file_name1 = dir & "\materias\SISTEMA NERVOSO.rtf"
        Me.Close()


    End Sub

    Private Sub OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrganizaçãoMofofuncionalDoSistemaNervosoAutônomoToolStripMenuItem.Click
        ' The file name writes AUTONOMO without an accent at the start and AUTÔNOMO with one at
        ' the end. Both spellings must stay exactly as written for the path to match the file.
        file_name1 = dir & "\materias\AUTONOMO 1 ORGANIZAÇÃO MORFOFUNCIONAL DO SISTEMA NERVOSO AUTÔNOMO.rtf"
        Me.Close()


    End Sub

    Private Sub OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OrganizaçãoMorfológicaEDiferençasAnatômicasToolStripMenuItem.Click
        file_name1 = dir & "\materias\AUTONOMO 2 ORGANIZAÇÃO MORFOLÓGICA E DIFERENÇAS ANATÔMICAS.rtf"
        Me.Close()


    End Sub

    Private Sub AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AspectosFuncionaisDoSistemaNervosoAutônomoToolStripMenuItem.Click
        file_name1 = dir & "\materias\AUTONOMO 3 ASPECTOS FUNCIONAIS DO SISTEMA NERVOSO AUTÔNOMO.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        file_name1 = dir & "\materias\Vermes e Bactérias - Doenças Infecciosas.rtf"
        Me.Close()
    End Sub

    Private Sub VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VÍRUSCaracterísticasGeraisEClassificaçãoToolStripMenuItem.Click
        file_name1 = dir & "\materias\VÍRUS Características Gerais e Classificação.rtf"
        Me.Close()


    End Sub

    Private Sub VitaminasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VitaminasToolStripMenuItem.Click
        file_name1 = dir & "\materias\vitaminas.rtf"
        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
        file_name1 = dir & "\materias\Lian gong.rtf"
        Me.Close()

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Adding another text follows the same pattern: a menu item on the form, a handler whose
        ' Handles clause names that item, and a literal under "\materias\" assigned to file_name1
        ' before Me.Close().
        file_name1 = dir & "\materias\Tai Chi Chuan.rtf"
        Me.Close()

    End Sub
End Class
