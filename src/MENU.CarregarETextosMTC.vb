' Handles the MENU form's Escape-key panel toggle, its startup state and the menu clicks that open
' reading material. Most handlers follow one path: create a fresh textoRtf dialog, load an RTF
' file from the shared folder dir plus a relative path under \materias, colour and title its faixa
' band, show it modally, then dispose it. Other handlers play Flash movies through anatomia or
' animagr, show an HTML page through texto, fill two RTF panes through lingua, or open data-entry
' forms. The shared string rapidinho is "S" while the pinel panel is shown and "N" while it is
' hidden. Form1_Load sets it to "N" before the first Escape press can read it.
Imports mRibbon
Imports System.Drawing.Drawing2D
Imports System.IO
Imports CloudToolkitN6


Partial Public Class MENU
    Inherits System.Windows.Forms.Form

    Friend WithEvents AgendaDeCompromissosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroPessoalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents QRibbonCaption1 As Qios.DevSuite.Components.Ribbon.QRibbonCaption
    Friend WithEvents QCompositeText2 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents QCompositeText3 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents QCompositeText4 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents QCompositeText5 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents QCompositeText6 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents QCompositeMarkupText1 As Qios.DevSuite.Components.QCompositeMarkupText
    Friend WithEvents Qminimize As Qios.DevSuite.Components.QCompositeButton
    Friend WithEvents QSair As Qios.DevSuite.Components.QCompositeButton
    Friend WithEvents QCompositeImage1 As Qios.DevSuite.Components.QCompositeImage
    Friend WithEvents CloudStartMenuButton2 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton3 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton1 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton5 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton6 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton7 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton8 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents CloudStartMenuButton4 As CloudToolkitN6.Windows.Vista.CloudStartMenuButton
    Friend WithEvents QCompositeText1 As Qios.DevSuite.Components.QCompositeText
    ''' <summary>
    ''' Header group whose visibility the Escape key toggles; Form1_Load hides it at startup.
    ''' </summary>
    Friend WithEvents pinel As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Private WithEvents thetaSparkle As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Private WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Private WithEvents KryptonCheckButton2 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton


    ''' <summary>
    ''' Convert.ToChar(Keys.Escape) gives character 27, the character KeyPress delivers for Escape;
    ''' every other key falls through untouched.
    ''' </summary>
    Private Sub MENU_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Escape) Then
            ' rapidinho chooses the direction, so it must stay in step with pinel.Visible. "N"
            ' shows the panel and flips the flag to "S". Any other value, Nothing included, takes
            ' the hide branch and flips the flag back to "N".
            If rapidinho = "N" Then
                pinel.Visible = True
                pinel.Visible = True
                rapidinho = "S"
            Else
                pinel.Visible = False
                rapidinho = "N"
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs once before the form is first shown and puts the panel and its flag into the hidden
    ''' state that the Escape toggle expects.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        usuario.Hide()
        rapidinho = "N"
        ' Balao gets white text on medium blue from here on; usuario starts hidden.
        Balao.BackColor = Color.MediumBlue
        Balao.ForeColor = Color.White
        pinel.Visible = False
        rapidinho = "N"

    End Sub


    ''' <summary>
    ''' Environment.Exit ends the whole process at once with exit code 0, rather than closing this
    ''' form through the normal form-closing sequence.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Environment.Exit(0)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' ShowDialog returns only when selecao closes. A form shown this way is hidden rather than
        ' disposed on close, which is why Dispose follows.
        Dim selection As New selecao

        selection.ShowDialog()
        selection.Dispose()

    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click

    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Dim ClasseRtf As New textoRtf

        ' The abrindo window is visible only while the RTF loads. The Finally closes it whether
        ' LoadFile succeeds or throws, so it never stays open after a failed load.
        abrindo.Show()
        Try
            ' Each path is dir joined to a relative path that starts with a backslash. With dir =
            ' "C:\FENLALOR" this gives "C:\FENLALOR\materias\Constitucional.rtf". LoadFile with RichText
            ' throws if the file is missing or is not RTF, and nothing in these handlers catches it.
            ClasseRtf.textor.LoadFile(dir & "\materias\Constitucional.rtf", RichTextBoxStreamType.RichText)
            ClasseRtf.faixa.BackColor = Color.Tomato
            ClasseRtf.faixa.Text = "Acupuntura Constitucional"
        Finally
            abrindo.Close()
        End Try
        ' The reader opens only after abrindo has been closed, so the two windows are never on
        ' screen together.
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    ''' <summary>
    ''' Same steps as the other textoRtf handlers, without the abrindo window. A new instance per
    ''' click means text and band settings from an earlier opening never carry over.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click

        Dim ClasseRtf As New textoRtf

        ' Loading happens before ShowDialog, so the text is already in place when the dialog
        ' appears.
        ClasseRtf.textor.LoadFile(dir & "\materias\teoria cinco elementos.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Cinco Elementos"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()


    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click

        Dim ClasseRtf As New textoRtf

        ' Accented names such as "moxabustão" must match the file on disk character for character.
        ' Windows ignores letter case in file names, but it does not ignore accents.
        ClasseRtf.textor.LoadFile(dir & "\materias\teoria moxabustão.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Moxabustão"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click

        Dim ClasseRtf As New textoRtf


        ' The title in faixa is set on its own and is not taken from the file name, so renaming
        ' the file leaves the band text unchanged.
        ClasseRtf.textor.LoadFile(dir & "\materias\teoria ventosaterapia.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Ventosaterapia"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()


    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        Dim ClasseRtf As New textoRtf


        ClasseRtf.textor.LoadFile(dir & "\materias\Pulsologia.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Pulsologia"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Dim ClasseRtf As New textoRtf


        ' The hyphen in "Zang-fu.rtf" belongs to the file name. The band shows "Zang Fu" without
        ' it.
        ClasseRtf.textor.LoadFile(dir & "\materias\Zang-fu.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Zang Fu"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        Dim ClasseRtf As New textoRtf


        ' With dir = "D:\Apostilas" the path is "D:\Apostilas\materias\teoria yin e yang.rtf".
        ' Spaces in the name need no quoting because the string goes straight to LoadFile.
        ClasseRtf.textor.LoadFile(dir & "\materias\teoria yin e yang.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Teoria Yin Yang"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Dim ClasseRtf As New textoRtf


        ' Both "ó" characters in "relógio cósmico" must be present in the file name on disk for
        ' the load to find it.
        ClasseRtf.textor.LoadFile(dir & "\materias\teoria relógio cósmico.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Relógio Cósmico"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click

        Dim ClasseRtf As New textoRtf


        ClasseRtf.textor.LoadFile(dir & "\materias\Fisiognomonia.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Fisiognomonia"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click

        Dim ClasseRtf As New textoRtf


        ' "noções" carries two accented letters, and the file name must match them exactly.
        ClasseRtf.textor.LoadFile(dir & "\materias\noções gerais de acupuntura.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Noções Gerais de Acupuntura"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Dim ClasseRtf As New textoRtf


        ' The file name is spelled with "f u" separated by a space, and LoadFile looks for exactly
        ' that spelling. The band title writes "Fu" separately.
        ClasseRtf.textor.LoadFile(dir & "\materias\inter relações entre zang e f u.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Inter Relações entre Zang e Fu"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Dim ClasseRtf As New textoRtf


        ' The name has two spaces between EXCESSO and E. The path is used literally, so both
        ' spaces must be in the name on disk.
        ClasseRtf.textor.LoadFile(dir & "\materias\SINTOMAS DE EXCESSO  E DEFICIÊNCIA ZANG FU.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Sintomas de Excesso e Deficiência dos Zang Fu"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()


    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Dim ClasseRtf As New textoRtf


        ClasseRtf.textor.LoadFile(dir & "\materias\Relações entre Zang e Fu.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Relações entre Zang e Fu"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click

        ' Here textoRtf is reached through its class name rather than a new instance, so the
        ' form's default instance is shown. faixa keeps whatever colour it already had, and the
        ' form is not disposed afterwards. A later click therefore reuses the same window and
        ' loads the new text over the old.
        textoRtf.textor.LoadFile(dir & "\materias\Qi, Xue e Jinye.rtf", RichTextBoxStreamType.RichText)
        textoRtf.faixa.Text = "Qi, Xue e Jinye"
        textoRtf.ShowDialog()


    End Sub

    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Dim ClasseRtf As New textoRtf


        ' Loads the meridian text with the same Tomato band used by every textoRtf handler that
        ' sets a colour.
        ClasseRtf.textor.LoadFile(dir & "\materias\sobre os meridianos.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Sobre os Meridianos"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()


    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click

    End Sub

    Private Sub SistemasToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemasToolStripMenuItem.Click
        Dim ClasseRtf As New textoRtf


        ' This handler opens "Apostila Iridologica.rtf" and titles the band "Iridologia".
        ClasseRtf.textor.LoadFile(dir & "\materias\Apostila Iridologica.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Iridologia"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click

    End Sub

    Private Sub SistemaDigestórioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaDigestórioToolStripMenuItem.Click
        Dim ClasseRtf As New textoRtf


        ClasseRtf.textor.LoadFile(dir & "\materias\Aparelho digestivo ou sistema digestório.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Sistema Digestório"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub SistemaImunológicoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaImunológicoToolStripMenuItem.Click
        Dim ClasseRtf As New textoRtf


        ClasseRtf.textor.LoadFile(dir & "\materias\Sistema imunológico.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Sistema Imunológico"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub SistemaNervosoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SistemaNervosoToolStripMenuItem.Click
        Dim ClasseRtf As New textoRtf


        ' The upper-case file name still matches a lower-case one on disk, because Windows
        ' compares file names without regard to case.
        ClasseRtf.textor.LoadFile(dir & "\materias\SISTEMA NERVOSO.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Sistema Nervoso"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub MedulaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedulaToolStripMenuItem.Click
        Dim ClasseRtf As New textoRtf


        ClasseRtf.textor.LoadFile(dir & "\materias\MEDULA.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Medula"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub MiologiaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiologiaToolStripMenuItem.Click
        Dim ClasseRtf As New textoRtf


        ' The spaced hyphen in "Miologia - texto prática" is part of the file name, and only
        ' "Miologia" reaches the band.
        ClasseRtf.textor.LoadFile(dir & "\materias\Miologia - texto prática.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Miologia"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroduçãoAoEstudoDaAnatomiaDescritivaToolStripMenuItem.Click

    End Sub

    Private Sub DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagramaDoEstimuloDaAcupunturaAuriculoacupunturaEMoxaToolStripMenuItem.Click
        Dim qdserv As New texto
        ' textos in texto is pointed at a local HTML file through Navigate. The title goes into
        ' the form's own caption, not into a faixa band.
        qdserv.textos.Navigate(dir & "\materias\diagrama.htm")
        qdserv.Text = "Diagrama do Estimulo da Acupuntura, Auriculoacupuntura e Moxa"
        qdserv.ShowDialog()
        qdserv.Dispose()
    End Sub


    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Dim ClasseRtf As New lingua


        ' lingua fills two separate rich text boxes from the \lingua folder rather than \materias.
        ' Both loads finish before the dialog opens, so if either throws, the dialog is never
        ' shown.
        ClasseRtf.introducao.LoadFile(dir & "\lingua\Língua Introdução.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.hipoglossoR.LoadFile(dir & "\lingua\A Região do Hipoglosso.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        Dim telo As New anatomia

        ' The Shockwave Flash control in anatomia takes the full path of the .swf under \materias
        ' through Movie. Label1 carries the caption.
        telo.AxShockwaveFlash1.Movie = dir & "\materias\mus_sup_fr.swf"
        telo.Label1.Text = "FENLALOR - Imagem de Anatomia Muscular, Vista Frontal Superficial"
        telo.ShowDialog()
        telo.Dispose()


    End Sub

    Private Sub CincoElementosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CincoElementosToolStripMenuItem.Click
        Dim tela As New animagr

        ' animagr plays dermafr.swf through the same Movie property, and its label names a frontal
        ' dermatome image.
        tela.AxShockwaveFlash1.Movie = dir & "\materias\dermafr.swf"
        tela.Label1.Text = "FENLALOR - Dermátomo da Região Frontal"
        tela.ShowDialog()
        tela.Dispose()


    End Sub

    Private Sub SobreOAICBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tela As New sobre

        tela.ShowDialog()
        tela.Dispose()

    End Sub

    ''' <summary>
    ''' Opens the student manual in the criandoED editor only when dir holds arqaula.aul. Without
    ''' that file the click does nothing and shows no message.
    ''' </summary>
    Private Sub ManualDoAlunoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualDoAlunoToolStripMenuItem.Click
        ' arquivo is shared state, so it keeps this relative path after the handler ends, until
        ' another assignment replaces it.
        arquivo = "\materias\MANUAL DO ALUNO.rtf"
        Dim aulactua As String

        aulactua = dir & "\arqaula.aul"
        ' Only arqaula.aul is checked here. The manual RTF's own presence is left to LoadFile.
        If File.Exists(aulactua) = True Then
            Dim Classerft As New criandoED

            ' editando gets the full path before the dialog opens. With dir = "C:\FENLALOR" it is
            ' "C:\FENLALOR\materias\MANUAL DO ALUNO.rtf".
            editando = dir & arquivo

            ' ToString on a string literal returns the same text. quitovendo and editando are both
            ' set before ShowDialog, so code running while the dialog is open sees this manual's
            ' title and path.
            quitovendo = "Manual do Aluno".ToString

            ' Ed receives the same full path that was just stored in editando, built from dir and
            ' arquivo.
            Classerft.Ed.LoadFile(dir & arquivo, RichTextBoxStreamType.RichText)
            Classerft.ShowDialog()
            Classerft.Dispose()
        End If
    End Sub

    Private Sub CriarAulaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CriarAulaToolStripMenuItem1.Click
        ' CadastroAula and procuraAula follow the modal show-then-dispose pattern, and nothing is
        ' passed in or read back here.
        Dim aula As New CadastroAula
        aula.ShowDialog()
        aula.Dispose()
    End Sub

    Private Sub VerAulaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerAulaToolStripMenuItem1.Click
        Dim aula As New procuraAula
        aula.ShowDialog()
        aula.Dispose()
    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click

        Dim ClasseRtf As New textoRtf


        ' Loads the Bach flower text; the band title "Terapia Floral de Bach" is longer than the
        ' file name.
        ClasseRtf.textor.LoadFile(dir & "\materias\Florais de Bach.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Terapia Floral de Bach"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()


    End Sub

    Private Sub BibliografiaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BibliografiaToolStripMenuItem.Click
        ' Nothing is loaded into biblio here. It is shown modally and then disposed.
        Dim abibliografia As New biblio

        abibliografia.ShowDialog()
        abibliografia.Dispose()
    End Sub

    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        ' CadastroMateria is shown modally and disposed, and no values pass between it and this
        ' form.
        Dim cadastramateria As New CadastroMateria
        cadastramateria.ShowDialog()
        cadastramateria.Dispose()

    End Sub

    Private Sub ClassificaçãoFuncionalDoCórtexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassificaçãoFuncionalDoCórtexToolStripMenuItem.Click
        Dim ClasseRtf As New textoRtf


        ' The "6.8" belongs to the file name, and only the final ".rtf" is the extension. The band
        ' title is written in capitals.
        ClasseRtf.textor.LoadFile(dir & "\materias\MEDULA ESPINHAL 6.8 CLASSIFICAÇÃO FUNCIONAL DO CÓRTEX.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "CLASSIFICAÇÃO FUNCIONAL DO CÓRTEX"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()
    End Sub

    Private Sub FisiologiaDeMembranasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FisiologiaDeMembranasToolStripMenuItem.Click
        ' The last textoRtf handler has the usual shape: new dialog, load, Tomato band, modal
        ' show, dispose.
        Dim ClasseRtf As New textoRtf


        ClasseRtf.textor.LoadFile(dir & "\materias\Fisiologia de Membranas.rtf", RichTextBoxStreamType.RichText)
        ClasseRtf.faixa.BackColor = Color.Tomato
        ClasseRtf.faixa.Text = "Fisiologia de Membranas"
        ClasseRtf.ShowDialog()
        ClasseRtf.Dispose()
    End Sub
End Class
